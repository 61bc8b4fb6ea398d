' Holds four plain record classes whose values are written to and read from XML by XmlSerializer,
' with strings, integers, doubles and loosely typed objects as fields. Each public property only
' reads or writes its own private backing field, so an object holds exactly what was last assigned
' or deserialized, with no validation, conversion or defaulting. The wire format is set by the
' property names, the XmlType namespaces and the IsNullable flags, so any edit to these changes
' what the other side receives. CompanyBlockReturnDDto lists eight further types with XmlInclude
' so the serializer accepts them where that class is expected. Apart from those XmlInclude
' references the classes do not use one another, and no call order is needed beyond setting values
' before serializing.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BELLERA
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.dca21.com"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CompanyBlockReturnWithEmailSCDDto)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CompanyBlockReturnWithEmailDDto)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CompanyBlockReturnSCDDto)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CompanyBlockReturnWithNomineeNameDDto)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CompanyBlockReturnWithNameAtIncorpDDto)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CompanyWithFrm18FlagSCReturnDDto)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CompanyDetailsForm2P6ForCINReturnDDTO)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CompanyWithFrm18FlagReturnDDto))>  _
    Partial Public Class CompanyBlockReturnDDto
        
        ''' <summary>
        ''' The XmlInclude list on this class lets XmlSerializer write or read each listed type
        ''' through a CompanyBlockReturnDDto reference by tagging the element with xsi:type; a type
        ''' not on that list fails to serialize there. The private fields back the public properties
        ''' one to one. Field-based serialization enabled by Serializable uses these field names,
        ''' while the XML uses the property names, so renaming a field and renaming a property
        ''' affect different formats.
        ''' </summary>
        Private strROCCodeField As String
        
        ''' <summary>
        ''' Typed Object rather than a date, so XmlSerializer writes the runtime type with an
        ''' xsi:type attribute, and on reading the runtime type follows the xsi:type of the incoming
        ''' element; callers must test the type before treating the value as a date.
        ''' </summary>
        Private dDateCommencementWindingUpField As Object
        
        ''' <summary>
        ''' Same Object typing as the field above; a Nothing value is written as an element with
        ''' xsi:nil="true" because its property is marked IsNullable.
        ''' </summary>
        Private dDateOfNidhiField As Object
        
        ''' <summary>
        ''' Value-type Double with no IsNullable setting, so the element is always written; when the
        ''' element is missing on reading the field keeps 0.0, which cannot be told apart from a
        ''' real zero.
        ''' </summary>
        Private fFaceValEquityShareField As Double
        
        Private strCompanyAddressDetailsField As String
        
        Private strCompanyNameField As String
        
        Private strNatureOfBusinessField As String
        
        ''' <summary>
        ''' The XML element name comes from the property, FAuthorizedCapital with a capital F, not
        ''' from this field, so renaming the property or changing the case of its first letter
        ''' changes the element and stops it matching.
        ''' </summary>
        Private fAuthorizedCapitalField As Double
        
        Private iNumberOfMembersField As Integer
        
        ''' <summary>
        ''' Integer status that defaults to 0 on a fresh object or when the element is absent;
        ''' nothing in the class links it to strStatus, which is stored separately.
        ''' </summary>
        Private iStatusField As Integer
        
        Private strCINField As String
        
        Private strSubCategoryField As String
        
        Private strStatusField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strROCCode() As String
            Get
                ' Returns the stored reference as is; Nothing means the value was never set, the
                ' element was absent, or an xsi:nil element was read.
                Return Me.strROCCodeField
            End Get
            Set
                ' Accepts any string, including Nothing or an empty string, with no trimming or
                ' length check; an empty string is written as an empty element, while Nothing is
                ' written as xsi:nil.
                Me.strROCCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DDateCommencementWindingUp() As Object
            Get
                ' Returns whatever object was stored; after deserialization it may be a DateTime
                ' or another type, depending on the xsi:type carried by the element.
                Return Me.dDateCommencementWindingUpField
            End Get
            Set
                ' Any object is accepted, so a string or a number stored here is serialized with
                ' its own xsi:type instead of as a date, and a type unknown to the serializer
                ' makes serialization throw.
                Me.dDateCommencementWindingUpField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DDateOfNidhi() As Object
            Get
                Return Me.dDateOfNidhiField
            End Get
            Set
                Me.dDateOfNidhiField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FFaceValEquityShare() As Double
            Get
                Return Me.fFaceValEquityShareField
            End Get
            Set
                ' No rounding is applied; XmlSerializer writes the Double in invariant form, so
                ' assigning 10.5 produces <FFaceValEquityShare>10.5</FFaceValEquityShare> whatever
                ' the thread culture.
                Me.fFaceValEquityShareField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCompanyAddressDetails() As String
            Get
                Return Me.strCompanyAddressDetailsField
            End Get
            Set
                Me.strCompanyAddressDetailsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCompanyName() As String
            Get
                Return Me.strCompanyNameField
            End Get
            Set
                ' Stored exactly as given; the class does not compare the company name with any
                ' other field.
                Me.strCompanyNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strNatureOfBusiness() As String
            Get
                Return Me.strNatureOfBusinessField
            End Get
            Set
                Me.strNatureOfBusinessField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FAuthorizedCapital() As Double
            Get
                Return Me.fAuthorizedCapitalField
            End Get
            Set
                ' Assigning 1000000 produces <FAuthorizedCapital>1000000</FAuthorizedCapital>;
                ' leaving it unset still emits the element, with 0.
                Me.fAuthorizedCapitalField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property INumberOfMembers() As Integer
            Get
                Return Me.iNumberOfMembersField
            End Get
            Set
                ' Negative values are accepted; the Integer range is the only bound.
                Me.iNumberOfMembersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IStatus() As Integer
            Get
                Return Me.iStatusField
            End Get
            Set
                Me.iStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCIN() As String
            Get
                ' Kept as a string, so leading zeros and letters in the identifier round-trip
                ' unchanged; no format check is applied.
                Return Me.strCINField
            End Get
            Set
                Me.strCINField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strSubCategory() As String
            Get
                Return Me.strSubCategoryField
            End Get
            Set
                Me.strSubCategoryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strStatus() As String
            Get
                Return Me.strStatusField
            End Get
            Set
                ' Setting strStatus does not update IStatus, nor the reverse; the two are written
                ' as separate elements.
                Me.strStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.llp.dca21.com")>  _
    Partial Public Class LLPForm8ApplicantDetailsReturnDDto
        
        ''' <summary>
        ''' Holds one LLP applicant record in the llp XML namespace, which differs from the
        ''' namespace given to CompanyBlockReturnDDto, so the two classes map to different schema
        ''' types. Every String property here is marked IsNullable, so an unset string appears as an
        ''' xsi:nil element rather than being left out; IStatus is the only value-type member.
        ''' tempVariable1 is serialized like the other strings.
        ''' </summary>
        Private tempVariable1Field As String
        
        Private tempVariable2Field As String
        
        ''' <summary>
        ''' Stored independently of the line, city, district, state and pincode fields; nothing here
        ''' builds it from them or splits it into them, so whoever fills the object sets each one.
        ''' </summary>
        Private strPrestAddressField As String
        
        ''' <summary>
        ''' IStatus is declared between string members; element order in the XML follows the order
        ''' XmlSerializer reads the properties, normally their declaration order, so moving it can
        ''' change that order.
        ''' </summary>
        Private iStatusField As Integer
        
        Private strPrestAddressLine1Field As String
        
        Private strPrestAddressLine2Field As String
        
        Private strPrestCityField As String
        
        Private strPrestCountryField As String
        
        Private strPrestDistrictField As String
        
        Private strPrestEmailField As String
        
        Private strPrestFaxField As String
        
        Private strPrestPhoneField As String
        
        ''' <summary>
        ''' A string, so a pincode with leading zeros keeps them and no numeric check is made.
        ''' </summary>
        Private strPrestPincodeField As String
        
        Private strPrestStateField As String
        
        Private strNameField As String
        
        ''' <summary>
        ''' Stored apart from strPrestCountry; the code and the country name are not checked against
        ''' each other.
        ''' </summary>
        Private strPrestCountryCodeField As String
        
        ''' <summary>
        ''' String error indicator kept beside the Integer IStatus; on a fresh object they are
        ''' Nothing and 0.
        ''' </summary>
        Private errStatusField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tempVariable1() As String
            Get
                Return Me.tempVariable1Field
            End Get
            Set
                ' Assigning Nothing still leaves the element in the output, written as xsi:nil, so
                ' the element set stays the same whether or not a value is present.
                Me.tempVariable1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tempVariable2() As String
            Get
                Return Me.tempVariable2Field
            End Get
            Set
                Me.tempVariable2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPrestAddress() As String
            Get
                Return Me.strPrestAddressField
            End Get
            Set
                Me.strPrestAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IStatus() As Integer
            Get
                Return Me.iStatusField
            End Get
            Set
                ' No range is enforced; any Integer is stored and written as is.
                Me.iStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPrestAddressLine1() As String
            Get
                Return Me.strPrestAddressLine1Field
            End Get
            Set
                Me.strPrestAddressLine1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPrestAddressLine2() As String
            Get
                Return Me.strPrestAddressLine2Field
            End Get
            Set
                Me.strPrestAddressLine2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPrestCity() As String
            Get
                Return Me.strPrestCityField
            End Get
            Set
                Me.strPrestCityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPrestCountry() As String
            Get
                Return Me.strPrestCountryField
            End Get
            Set
                Me.strPrestCountryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPrestDistrict() As String
            Get
                Return Me.strPrestDistrictField
            End Get
            Set
                Me.strPrestDistrictField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPrestEmail() As String
            Get
                Return Me.strPrestEmailField
            End Get
            Set
                ' The email text is not validated here; malformed or empty values are stored and
                ' serialized as given.
                Me.strPrestEmailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPrestFax() As String
            Get
                Return Me.strPrestFaxField
            End Get
            Set
                Me.strPrestFaxField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPrestPhone() As String
            Get
                Return Me.strPrestPhoneField
            End Get
            Set
                Me.strPrestPhoneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPrestPincode() As String
            Get
                Return Me.strPrestPincodeField
            End Get
            Set
                ' Example: assigning an empty string writes an empty strPrestPincode element,
                ' while Nothing writes one with xsi:nil; a reader gets back an empty string and
                ' Nothing respectively.
                Me.strPrestPincodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPrestState() As String
            Get
                Return Me.strPrestStateField
            End Get
            Set
                Me.strPrestStateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strName() As String
            Get
                Return Me.strNameField
            End Get
            Set
                Me.strNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPrestCountryCode() As String
            Get
                Return Me.strPrestCountryCodeField
            End Get
            Set
                ' Only this setter changes the field; no other member of the class reads or writes
                ' it.
                Me.strPrestCountryCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property errStatus() As String
            Get
                Return Me.errStatusField
            End Get
            Set
                ' The class never sets this itself; a value appears only when a caller assigns it
                ' or it is read from XML.
                Me.errStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.llp.dca21.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class DetailsOfBodyCorporateLLPReturnDDto
        
        ''' <summary>
        ''' Holds one body-corporate record in the same llp namespace as the applicant class. Its
        ''' error text travels in strErrorStatus, while the applicant and LLP form classes name
        ''' theirs errStatus, so the element name differs between classes even though each pairs it
        ''' with an Integer IStatus.
        ''' </summary>
        Private iStatusField As Integer
        
        Private strAddressCorporateField As String
        
        Private strCorporateNameField As String
        
        Private strCountryRegisteredField As String
        
        ''' <summary>
        ''' Free text with no format or length rule; the class does not compare the current nominee
        ''' fields with the previous-nominee ones.
        ''' </summary>
        Private strDPINNomineeField As String
        
        ''' <summary>
        ''' One string holds the value with no separation of parts; anything stored here is written
        ''' unchanged.
        ''' </summary>
        Private strDPINPANPrevNomineeField As String
        
        Private strEmailField As String
        
        Private strErrorStatusField As String
        
        Private strFaxField As String
        
        ''' <summary>
        ''' Stored independently of strCountryRegistered, so a mismatch between the code and the
        ''' country name is not detected here.
        ''' </summary>
        Private strISOCountryCodeField As String
        
        Private strNamePrevNomineeField As String
        
        Private strPhoneField As String
        
        '''<remarks/>
        Public Property IStatus() As Integer
            Get
                ' Returns 0 on a fresh object or when the IStatus element was absent from the XML.
                Return Me.iStatusField
            End Get
            Set
                Me.iStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strAddressCorporate() As String
            Get
                Return Me.strAddressCorporateField
            End Get
            Set
                Me.strAddressCorporateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCorporateName() As String
            Get
                Return Me.strCorporateNameField
            End Get
            Set
                Me.strCorporateNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCountryRegistered() As String
            Get
                Return Me.strCountryRegisteredField
            End Get
            Set
                Me.strCountryRegisteredField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDPINNominee() As String
            Get
                Return Me.strDPINNomineeField
            End Get
            Set
                ' Assigning Nothing writes an xsi:nil element for strDPINNominee rather than
                ' leaving it out.
                Me.strDPINNomineeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDPINPANPrevNominee() As String
            Get
                Return Me.strDPINPANPrevNomineeField
            End Get
            Set
                Me.strDPINPANPrevNomineeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strEmail() As String
            Get
                Return Me.strEmailField
            End Get
            Set
                Me.strEmailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strErrorStatus() As String
            Get
                Return Me.strErrorStatusField
            End Get
            Set
                ' Set by callers or by deserialization only; no member here writes an error value.
                Me.strErrorStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFax() As String
            Get
                Return Me.strFaxField
            End Get
            Set
                Me.strFaxField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strISOCountryCode() As String
            Get
                Return Me.strISOCountryCodeField
            End Get
            Set
                ' No case folding or length check, so "in" and "IN" are stored and written as
                ' different values.
                Me.strISOCountryCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strNamePrevNominee() As String
            Get
                Return Me.strNamePrevNomineeField
            End Get
            Set
                Me.strNamePrevNomineeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPhone() As String
            Get
                Return Me.strPhoneField
            End Get
            Set
                ' The last property of this class, so under declaration order its element is
                ' written last.
                Me.strPhoneField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.llp.dca21.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Partial Public Class LLPForm11ReturnDDto
        
        ''' <summary>
        ''' Holds one LLP form record: twenty-one Integer counts, seven categories times three
        ''' counts each with the Part, DPInd and DPOth suffixes, then strings, address parts, totals
        ''' and a date string. Integer and Double members carry no IsNullable setting and are always
        ''' emitted, so a category with no entries is written as 0 rather than left out.
        ''' </summary>
        Private companiesDPIndField As Integer
        
        Private companiesDPOthField As Integer
        
        Private companiesIncorporatedOutsideIndiaDPIndField As Integer
        
        Private companiesIncorporatedOutsideIndiaDPOthField As Integer
        
        Private companiesIncorporatedOutsideIndiaPartField As Integer
        
        ''' <summary>
        ''' Members are in alphabetical order, not grouped by category, so companiesPart comes after
        ''' the three companiesIncorporatedOutsideIndia counts; keep that order when editing, since
        ''' it sets the element order.
        ''' </summary>
        Private companiesPartField As Integer
        
        Private foreignCompaniesDPIndField As Integer
        
        Private foreignCompaniesDPOthField As Integer
        
        Private foreignCompaniesPartField As Integer
        
        Private foreignLLPsDPIndField As Integer
        
        Private foreignLLPsDPOthField As Integer
        
        Private foreignLLPsPartField As Integer
        
        Private individualsDPIndField As Integer
        
        Private individualsDPOthField As Integer
        
        Private individualsPartField As Integer
        
        ''' <summary>
        ''' The field begins with a lowercase l while the property LLPIncorporatedOutsideIndiaDPInd
        ''' begins with LL; the XML element takes the property spelling.
        ''' </summary>
        Private lLPIncorporatedOutsideIndiaDPIndField As Integer
        
        Private lLPIncorporatedOutsideIndiaDPOthField As Integer
        
        Private lLPIncorporatedOutsideIndiaPartField As Integer
        
        Private lLPsDPIndField As Integer
        
        Private lLPsDPOthField As Integer
        
        Private lLPsPartField As Integer
        
        ''' <summary>
        ''' Serialized like the other nullable strings, written as xsi:nil when Nothing.
        ''' </summary>
        Private temp1Field As String
        
        Private temp2Field As String
        
        Private typeOfBodyCorporateField As String
        
        ''' <summary>
        ''' A single string, not a collection; any list structure inside it is left to the sender
        ''' and receiver, and this class neither splits nor joins it.
        ''' </summary>
        Private dpinListField As String
        
        Private errStatusField As String
        
        Private iStatusField As Integer
        
        ''' <summary>
        ''' The element name is purposeOfApplcn exactly as spelled, so correcting the spelling of
        ''' the property would change the XML element.
        ''' </summary>
        Private purposeOfApplcnField As String
        
        ''' <summary>
        ''' Stored apart from the strLLPAddressLine1 to Line3, city, district, state and pincode
        ''' fields; none of them is derived from another.
        ''' </summary>
        Private strAddressOfLLPField As String
        
        Private strEmailIdField As String
        
        Private strLLPAddressLine1Field As String
        
        Private strLLPAddressLine2Field As String
        
        Private strLLPCityField As String
        
        Private strLLPCountryField As String
        
        Private strLLPDistrictField As String
        
        Private strLLPPincodeField As String
        
        Private strLLPStateField As String
        
        Private strNameOfLLPField As String
        
        ''' <summary>
        ''' Separate from the strOffice address parts that follow; setting one does not fill the
        ''' others.
        ''' </summary>
        Private strOfficeAddForSODField As String
        
        Private strOfficeAddressLine1Field As String
        
        Private strOfficeAddressLine2Field As String
        
        Private strOfficeCityField As String
        
        Private strOfficeCountryField As String
        
        Private strOfficeDistrictField As String
        
        Private strOfficePincodeField As String
        
        Private strOfficeStateField As String
        
        Private strPrincipalBusinessActivitiesField As String
        
        ''' <summary>
        ''' A Double, so fractional amounts are kept; 250000.75 is written as 250000.75, and 0 is
        ''' written when unset.
        ''' </summary>
        Private totContOfPartOfLLPField As Double
        
        ''' <summary>
        ''' Stored as given; the class does not compute totDesignPartners or totPartners from the
        ''' per-category counts, so a caller that changes a count updates the totals itself if they
        ''' must agree.
        ''' </summary>
        Private totDesignPartnersField As Integer
        
        Private totPartnersField As Integer
        
        Private strLLPAddressLine3Field As String
        
        Private strOfficeAddressLine3Field As String
        
        ''' <summary>
        ''' A plain String, unlike the Object-typed dates of CompanyBlockReturnDDto; no parsing or
        ''' format check happens here, so the text passes through exactly as set.
        ''' </summary>
        Private dateEffectiveField As String
        
        '''<remarks/>
        Public Property companiesDPInd() As Integer
            Get
                Return Me.companiesDPIndField
            End Get
            Set
                ' Any Integer is accepted, including negative numbers; no check ties this count to
                ' companiesDPOth or companiesPart.
                Me.companiesDPIndField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property companiesDPOth() As Integer
            Get
                Return Me.companiesDPOthField
            End Get
            Set
                Me.companiesDPOthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property companiesIncorporatedOutsideIndiaDPInd() As Integer
            Get
                Return Me.companiesIncorporatedOutsideIndiaDPIndField
            End Get
            Set
                Me.companiesIncorporatedOutsideIndiaDPIndField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property companiesIncorporatedOutsideIndiaDPOth() As Integer
            Get
                Return Me.companiesIncorporatedOutsideIndiaDPOthField
            End Get
            Set
                Me.companiesIncorporatedOutsideIndiaDPOthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property companiesIncorporatedOutsideIndiaPart() As Integer
            Get
                Return Me.companiesIncorporatedOutsideIndiaPartField
            End Get
            Set
                Me.companiesIncorporatedOutsideIndiaPartField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property companiesPart() As Integer
            Get
                Return Me.companiesPartField
            End Get
            Set
                Me.companiesPartField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property foreignCompaniesDPInd() As Integer
            Get
                Return Me.foreignCompaniesDPIndField
            End Get
            Set
                Me.foreignCompaniesDPIndField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property foreignCompaniesDPOth() As Integer
            Get
                Return Me.foreignCompaniesDPOthField
            End Get
            Set
                Me.foreignCompaniesDPOthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property foreignCompaniesPart() As Integer
            Get
                Return Me.foreignCompaniesPartField
            End Get
            Set
                Me.foreignCompaniesPartField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property foreignLLPsDPInd() As Integer
            Get
                Return Me.foreignLLPsDPIndField
            End Get
            Set
                Me.foreignLLPsDPIndField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property foreignLLPsDPOth() As Integer
            Get
                Return Me.foreignLLPsDPOthField
            End Get
            Set
                Me.foreignLLPsDPOthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property foreignLLPsPart() As Integer
            Get
                Return Me.foreignLLPsPartField
            End Get
            Set
                Me.foreignLLPsPartField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property individualsDPInd() As Integer
            Get
                Return Me.individualsDPIndField
            End Get
            Set
                Me.individualsDPIndField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property individualsDPOth() As Integer
            Get
                Return Me.individualsDPOthField
            End Get
            Set
                Me.individualsDPOthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property individualsPart() As Integer
            Get
                Return Me.individualsPartField
            End Get
            Set
                Me.individualsPartField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LLPIncorporatedOutsideIndiaDPInd() As Integer
            Get
                Return Me.lLPIncorporatedOutsideIndiaDPIndField
            End Get
            Set
                ' The field name is written with a lowercase l, but callers and the XML use the
                ' property spelling.
                Me.lLPIncorporatedOutsideIndiaDPIndField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LLPIncorporatedOutsideIndiaDPOth() As Integer
            Get
                Return Me.lLPIncorporatedOutsideIndiaDPOthField
            End Get
            Set
                Me.lLPIncorporatedOutsideIndiaDPOthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LLPIncorporatedOutsideIndiaPart() As Integer
            Get
                Return Me.lLPIncorporatedOutsideIndiaPartField
            End Get
            Set
                Me.lLPIncorporatedOutsideIndiaPartField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LLPsDPInd() As Integer
            Get
                Return Me.lLPsDPIndField
            End Get
            Set
                Me.lLPsDPIndField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LLPsDPOth() As Integer
            Get
                Return Me.lLPsDPOthField
            End Get
            Set
                Me.lLPsDPOthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LLPsPart() As Integer
            Get
                Return Me.lLPsPartField
            End Get
            Set
                Me.lLPsPartField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property temp1() As String
            Get
                Return Me.temp1Field
            End Get
            Set
                ' Written as xsi:nil when Nothing, like the other nullable strings of this class.
                Me.temp1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property temp2() As String
            Get
                Return Me.temp2Field
            End Get
            Set
                Me.temp2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property typeOfBodyCorporate() As String
            Get
                Return Me.typeOfBodyCorporateField
            End Get
            Set
                Me.typeOfBodyCorporateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dpinList() As String
            Get
                Return Me.dpinListField
            End Get
            Set
                ' The whole string is stored unchanged; an empty string and Nothing produce
                ' different XML, an empty element versus xsi:nil.
                Me.dpinListField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property errStatus() As String
            Get
                Return Me.errStatusField
            End Get
            Set
                Me.errStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IStatus() As Integer
            Get
                Return Me.iStatusField
            End Get
            Set
                ' Stored independently of errStatus; setting a nonzero status does not fill the
                ' error string.
                Me.iStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property purposeOfApplcn() As String
            Get
                Return Me.purposeOfApplcnField
            End Get
            Set
                ' Stored verbatim; no allowed set of values is enforced here.
                Me.purposeOfApplcnField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strAddressOfLLP() As String
            Get
                Return Me.strAddressOfLLPField
            End Get
            Set
                Me.strAddressOfLLPField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strEmailId() As String
            Get
                Return Me.strEmailIdField
            End Get
            Set
                ' No email format check; the value is stored and written as given.
                Me.strEmailIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strLLPAddressLine1() As String
            Get
                Return Me.strLLPAddressLine1Field
            End Get
            Set
                Me.strLLPAddressLine1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strLLPAddressLine2() As String
            Get
                Return Me.strLLPAddressLine2Field
            End Get
            Set
                Me.strLLPAddressLine2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strLLPCity() As String
            Get
                Return Me.strLLPCityField
            End Get
            Set
                Me.strLLPCityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strLLPCountry() As String
            Get
                Return Me.strLLPCountryField
            End Get
            Set
                Me.strLLPCountryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strLLPDistrict() As String
            Get
                Return Me.strLLPDistrictField
            End Get
            Set
                Me.strLLPDistrictField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strLLPPincode() As String
            Get
                Return Me.strLLPPincodeField
            End Get
            Set
                ' A string, so leading zeros survive and no numeric check is applied.
                Me.strLLPPincodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strLLPState() As String
            Get
                Return Me.strLLPStateField
            End Get
            Set
                Me.strLLPStateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strNameOfLLP() As String
            Get
                Return Me.strNameOfLLPField
            End Get
            Set
                Me.strNameOfLLPField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strOfficeAddForSOD() As String
            Get
                Return Me.strOfficeAddForSODField
            End Get
            Set
                ' Nothing assigned here writes an xsi:nil element rather than omitting
                ' strOfficeAddForSOD.
                Me.strOfficeAddForSODField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strOfficeAddressLine1() As String
            Get
                Return Me.strOfficeAddressLine1Field
            End Get
            Set
                Me.strOfficeAddressLine1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strOfficeAddressLine2() As String
            Get
                Return Me.strOfficeAddressLine2Field
            End Get
            Set
                Me.strOfficeAddressLine2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strOfficeCity() As String
            Get
                Return Me.strOfficeCityField
            End Get
            Set
                Me.strOfficeCityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strOfficeCountry() As String
            Get
                Return Me.strOfficeCountryField
            End Get
            Set
                Me.strOfficeCountryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strOfficeDistrict() As String
            Get
                Return Me.strOfficeDistrictField
            End Get
            Set
                Me.strOfficeDistrictField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strOfficePincode() As String
            Get
                Return Me.strOfficePincodeField
            End Get
            Set
                Me.strOfficePincodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strOfficeState() As String
            Get
                Return Me.strOfficeStateField
            End Get
            Set
                Me.strOfficeStateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPrincipalBusinessActivities() As String
            Get
                Return Me.strPrincipalBusinessActivitiesField
            End Get
            Set
                Me.strPrincipalBusinessActivitiesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property totContOfPartOfLLP() As Double
            Get
                Return Me.totContOfPartOfLLPField
            End Get
            Set
                ' Example: assigning 1500.5 stores 1500.5; reading back an XML element with
                ' 1500.50 also yields 1500.5, since the text is parsed as a Double.
                Me.totContOfPartOfLLPField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property totDesignPartners() As Integer
            Get
                Return Me.totDesignPartnersField
            End Get
            Set
                ' Not bounded by totPartners; a value larger than totPartners is stored without
                ' complaint.
                Me.totDesignPartnersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property totPartners() As Integer
            Get
                Return Me.totPartnersField
            End Get
            Set
                ' Defaults to 0 on a fresh object and is still emitted, so a receiver sees 0
                ' rather than a missing total.
                Me.totPartnersField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strLLPAddressLine3() As String
            Get
                Return Me.strLLPAddressLine3Field
            End Get
            Set
                Me.strLLPAddressLine3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strOfficeAddressLine3() As String
            Get
                Return Me.strOfficeAddressLine3Field
            End Get
            Set
                Me.strOfficeAddressLine3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dateEffective() As String
            Get
                Return Me.dateEffectiveField
            End Get
            Set
                ' Accepts any text, including an empty string or one that is not a date; the
                ' receiver of the XML decides how to interpret it.
                Me.dateEffectiveField = value
            End Set
        End Property
    End Class
    
End Namespace
