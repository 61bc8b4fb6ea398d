' Seven plain data classes that carry form-related values across an XML boundary and do nothing
' beyond storing what is set on them. XmlSerializer builds each class through its implicit
' parameterless constructor, assigns each property from the matching child element, and the caller
' then reads the properties; serializing runs the same path in reverse. Each property forwards to
' exactly one private field, so an object's whole state is those fields and no other code in the
' file reads or changes them. All seven classes carry an Integer IStatus, while date-named values,
' flag-like answers and most numbers travel as Strings that are neither parsed nor checked here.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BELLERA
    
    ''' <summary>
    ''' Serializable lets runtime serializers copy the private fields, and DebuggerStepThrough makes
    ''' the debugger step over these accessors. The XmlType namespace puts this type's elements in
    ''' the same XML namespace as Form23CCRA2SRNDetailsDDto and DirectorsAssociatedWithCINSCDDto,
    ''' and in a different one from the four LLP classes. Changing it would stop documents written
    ''' for this type from matching.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.dca21.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class DtlsOfAOC4NonXbrlReturnDDto
        
        ''' <summary>
        ''' Kept as text rather than DateTime, so whatever format the other side sends is stored
        ''' unchanged and no parsing or range check runs here. Callers that compare dates must parse
        ''' the value themselves, and a malformed value only fails at that point.
        ''' </summary>
        Private dFinancialStmtFromDateField As String
        
        ''' <summary>
        ''' Paired with the from-date above, but nothing here requires it to fall after that date,
        ''' so a reversed period survives a round trip untouched.
        ''' </summary>
        Private dFinancialStmtToDateField As String
        
        ''' <summary>
        ''' Free text, like strNatOfRev below. Any list of allowed values lives outside this class,
        ''' so an unknown value is stored exactly as given.
        ''' </summary>
        Private strNatureOfFinStmtField As String
        
        Private strNatOfRevField As String
        
        ''' <summary>
        ''' This field and the other Whthr/Whtr fields are Strings, not Booleans, so Nothing, empty
        ''' text and any spelling all round-trip as they are. A caller testing them must match the
        ''' exact text the service uses, including its case.
        ''' </summary>
        Private strWhthrProFinStFiledEarField As String
        
        Private strWhthrAdoptedInAdjAGMField As String
        
        ''' <summary>
        ''' Independent of strWhthrAdoptedInAdjAGM: setting one never clears or fills the other, so
        ''' keeping the two consistent is up to the caller.
        ''' </summary>
        Private dDateOfAdjAGMField As String
        
        ''' <summary>
        ''' Stored exactly as received; neither its length nor its format is checked anywhere in
        ''' this class.
        ''' </summary>
        Private strSRNOfFormINC28Field As String
        
        ''' <summary>
        ''' Like the other date-named fields, this holds text, and it may be Nothing even when
        ''' related fields are filled.
        ''' </summary>
        Private dDateOfOrdrOfComptntAuthField As String
        
        Private strWhthrAuditedByAuditorsField As String
        
        Private dDateOfAGMField As String
        
        ''' <summary>
        ''' Any comparison among dDateOfAGM, dDueDateOfAGM and dDueDateOfAGMaftrExtn must parse the
        ''' strings first, because string order matches date order only for formats like yyyy-MM-dd.
        ''' For example, 2019-09-30 sorts before 2019-10-01 correctly, but 30/09/2019 sorts after
        ''' 01/10/2019 because 3 is greater than 0.
        ''' </summary>
        Private dDueDateOfAGMField As String
        
        Private strWhtrExtnofAGMGrntdField As String
        
        Private dDueDateOfAGMaftrExtnField As String
        
        ''' <summary>
        ''' Integer is a value type, so this starts at 0 and can never be Nothing. A status the
        ''' service did not send cannot be told apart from a real 0.
        ''' </summary>
        Private iStatusField As Integer
        
        ''' <summary>
        ''' IsNullable:=true makes XmlSerializer write a Nothing value as an empty element with
        ''' xsi:nil set to true, rather than leaving the element out, and read such an element back
        ''' as Nothing. Every String property in this file uses the same setting.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dFinancialStmtFromDate() As String
            Get
                ' Returns the stored string as is, with no trimming or defaulting, so surrounding
                ' whitespace sent by the service is preserved and a missing value comes back as
                ' Nothing.
                Return Me.dFinancialStmtFromDateField
            End Get
            Set
                ' Accepts any value, including Nothing and empty text, without checks. During
                ' deserialization the serializer calls setters like this one as it reaches each
                ' element.
                Me.dFinancialStmtFromDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dFinancialStmtToDate() As String
            Get
                Return Me.dFinancialStmtToDateField
            End Get
            Set
                Me.dFinancialStmtToDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strNatureOfFinStmt() As String
            Get
                Return Me.strNatureOfFinStmtField
            End Get
            Set
                Me.strNatureOfFinStmtField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strNatOfRev() As String
            Get
                Return Me.strNatOfRevField
            End Get
            Set
                Me.strNatOfRevField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strWhthrProFinStFiledEar() As String
            Get
                Return Me.strWhthrProFinStFiledEarField
            End Get
            Set
                Me.strWhthrProFinStFiledEarField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strWhthrAdoptedInAdjAGM() As String
            Get
                Return Me.strWhthrAdoptedInAdjAGMField
            End Get
            Set
                Me.strWhthrAdoptedInAdjAGMField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dDateOfAdjAGM() As String
            Get
                Return Me.dDateOfAdjAGMField
            End Get
            Set
                Me.dDateOfAdjAGMField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strSRNOfFormINC28() As String
            Get
                Return Me.strSRNOfFormINC28Field
            End Get
            Set
                Me.strSRNOfFormINC28Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dDateOfOrdrOfComptntAuth() As String
            Get
                Return Me.dDateOfOrdrOfComptntAuthField
            End Get
            Set
                Me.dDateOfOrdrOfComptntAuthField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strWhthrAuditedByAuditors() As String
            Get
                Return Me.strWhthrAuditedByAuditorsField
            End Get
            Set
                Me.strWhthrAuditedByAuditorsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dDateOfAGM() As String
            Get
                Return Me.dDateOfAGMField
            End Get
            Set
                Me.dDateOfAGMField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dDueDateOfAGM() As String
            Get
                Return Me.dDueDateOfAGMField
            End Get
            Set
                Me.dDueDateOfAGMField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strWhtrExtnofAGMGrntd() As String
            Get
                Return Me.strWhtrExtnofAGMGrntdField
            End Get
            Set
                Me.strWhtrExtnofAGMGrntdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dDueDateOfAGMaftrExtn() As String
            Get
                Return Me.dDueDateOfAGMaftrExtnField
            End Get
            Set
                Me.dDueDateOfAGMaftrExtnField = value
            End Set
        End Property
        
        ''' <summary>
        ''' There is no XmlElement attribute, so the element name comes from the property name,
        ''' IStatus with a capital I, and not from the field. Because Integer cannot be Nothing, the
        ''' element is always written; a fresh instance emits IStatus with value 0.
        ''' </summary>
        Public Property IStatus() As Integer
            Get
                ' When deserializing, a missing IStatus element leaves this at 0. Text that is not
                ' a valid integer makes XmlSerializer throw an InvalidOperationException for the
                ' whole document instead of storing a partial object.
                Return Me.iStatusField
            End Get
            Set
                Me.iStatusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a body-corporate record and a set of person fields in one flat object. The class has
    ''' no rule tying the two groups together, so either group may be filled while the other stays
    ''' Nothing. Its XML namespace is the one shared by the other LLP classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.llp.dca21.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BodyCorporateLLPForm11ReturnDDto
        
        ''' <summary>
        ''' General-purpose text slots with no fixed meaning in this class. temp1 and temp2 are
        ''' serialized like every other string, so whatever a caller puts here reaches the other
        ''' side.
        ''' </summary>
        Private temp1Field As String
        
        Private temp2Field As String
        
        ''' <summary>
        ''' Renaming a private field like this one affects only runtime serialization through
        ''' Serializable. XmlSerializer reads and writes through the properties, so their names
        ''' alone decide the XML.
        ''' </summary>
        Private iStatusField As Integer
        
        Private typeOfBodyCorporateField As String
        
        Private nameOfBodyCorporateField As String
        
        Private fullAddressRegisteredOfficeField As String
        
        Private countryWhereRegisteredField As String
        
        Private obligationOfContributionField As String
        
        Private categoryField As String
        
        ''' <summary>
        ''' One string for whichever identifier is supplied. Nothing in this class records which
        ''' kind of identifier it holds, so a reader cannot tell that from this object alone.
        ''' </summary>
        Private dPIN_PassPortNo_PANField As String
        
        ''' <summary>
        ''' A single full-name string, unlike LLPForm1ApplicantDetailsReturnDDto, which also carries
        ''' first, middle and last parts.
        ''' </summary>
        Private nameField As String
        
        Private fatherNameField As String
        
        Private parmanentResidentialAddressField As String
        
        Private presentResidentialAddressField As String
        
        Private nationalityField As String
        
        Private prevDesignationField As String
        
        Private previousNameField As String
        
        ''' <summary>
        ''' A String rather than a Boolean, so values such as Y, Yes or true are all kept as
        ''' distinct texts; comparisons must use the exact form the service sends.
        ''' </summary>
        Private whetherResidentIndiaField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property temp1() As String
            Get
                Return Me.temp1Field
            End Get
            Set
                Me.temp1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property temp2() As String
            Get
                Return Me.temp2Field
            End Get
            Set
                Me.temp2Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' This class declares IStatus between temp2 and typeOfBodyCorporate. Its meaning is not
        ''' defined here and depends on whoever fills it.
        ''' </summary>
        Public Property IStatus() As Integer
            Get
                Return Me.iStatusField
            End Get
            Set
                Me.iStatusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property typeOfBodyCorporate() As String
            Get
                Return Me.typeOfBodyCorporateField
            End Get
            Set
                Me.typeOfBodyCorporateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nameOfBodyCorporate() As String
            Get
                Return Me.nameOfBodyCorporateField
            End Get
            Set
                Me.nameOfBodyCorporateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fullAddressRegisteredOffice() As String
            Get
                Return Me.fullAddressRegisteredOfficeField
            End Get
            Set
                Me.fullAddressRegisteredOfficeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property countryWhereRegistered() As String
            Get
                Return Me.countryWhereRegisteredField
            End Get
            Set
                Me.countryWhereRegisteredField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property obligationOfContribution() As String
            Get
                Return Me.obligationOfContributionField
            End Get
            Set
                Me.obligationOfContributionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property category() As String
            Get
                Return Me.categoryField
            End Get
            Set
                Me.categoryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The property begins with a capital D while its field begins with a lowercase d. The XML
        ''' element takes the property's spelling, DPIN_PassPortNo_PAN, exactly.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DPIN_PassPortNo_PAN() As String
            Get
                Return Me.dPIN_PassPortNo_PANField
            End Get
            Set
                Me.dPIN_PassPortNo_PANField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The lowercase property name becomes the element name, so renaming it to Name would
        ''' change the XML and stop matching documents that use name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property fatherName() As String
            Get
                Return Me.fatherNameField
            End Get
            Set
                Me.fatherNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The spelling parmanent is part of the XML contract through this property name.
        ''' Correcting it would rename the element and break matching with existing documents.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property parmanentResidentialAddress() As String
            Get
                Return Me.parmanentResidentialAddressField
            End Get
            Set
                Me.parmanentResidentialAddressField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property presentResidentialAddress() As String
            Get
                Return Me.presentResidentialAddressField
            End Get
            Set
                Me.presentResidentialAddressField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property nationality() As String
            Get
                Return Me.nationalityField
            End Get
            Set
                Me.nationalityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property prevDesignation() As String
            Get
                Return Me.prevDesignationField
            End Get
            Set
                Me.prevDesignationField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property previousName() As String
            Get
                Return Me.previousNameField
            End Get
            Set
                Me.previousNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other flag-like fields, this is free text; an absent answer is written as a nil
        ''' element, not as false.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property whetherResidentIndia() As String
            Get
                Return Me.whetherResidentIndiaField
            End Get
            Set
                Me.whetherResidentIndiaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries one applicant's personal details in two shapes: split parts (first, middle and last
    ''' names, address lines, city, state and so on) and combined strings (strName, strFatherName,
    ''' strPermAddress, strPrestAddress). Nothing here builds one shape from the other, so updating
    ''' one leaves the other unchanged.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.llp.dca21.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053")>  _
    Public Class LLPForm1ApplicantDetailsReturnDDto
        
        ''' <summary>
        ''' Typed Object, unlike the String dates elsewhere. XmlSerializer therefore writes an
        ''' xsi:type attribute naming the runtime type and uses that attribute to choose the type
        ''' when reading. Callers must check the type before casting, and assigning a type the
        ''' serializer was not told about makes Serialize throw an InvalidOperationException.
        ''' </summary>
        Private dobField As Object
        
        ''' <summary>
        ''' A text status carried beside the Integer IStatus. The two are separate fields with
        ''' nothing linking them, so neither value implies the other.
        ''' </summary>
        Private errStatusField As String
        
        Private iStatusField As Integer
        
        ''' <summary>
        ''' The father-name parts are kept apart from strFatherName further down; filling these does
        ''' not compose that combined string.
        ''' </summary>
        Private strFathrFirstNameField As String
        
        Private strFathrLastNameField As String
        
        Private strFathrMiddleNameField As String
        
        Private strFirstNameField As String
        
        Private strInTaxPANField As String
        
        Private strLastNameField As String
        
        Private strMiddleNameField As String
        
        Private strNationalityField As String
        
        Private strPassportNoField As String
        
        Private strPermAddressLine1Field As String
        
        Private strPermAddressLine2Field As String
        
        Private strPermCityField As String
        
        Private strPermCountryField As String
        
        Private strPermDistrictField As String
        
        ''' <summary>
        ''' Email text is stored without any format check, and the same holds for strPrestEmail.
        ''' </summary>
        Private strPermEmailField As String
        
        Private strPermFaxField As String
        
        Private strPermMobileField As String
        
        Private strPermPhoneField As String
        
        ''' <summary>
        ''' Codes and numbers such as this one and the phone, mobile and fax fields are Strings, so
        ''' leading zeros survive. As an Integer, the text 012345 would become 12345.
        ''' </summary>
        Private strPermPincodeField As String
        
        Private strPermStateField As String
        
        Private strPrestAddressLine1Field As String
        
        Private strPrestAddressLine2Field As String
        
        Private strPrestCityField As String
        
        Private strPrestCountryField As String
        
        Private strPrestDistrictField As String
        
        Private strPrestEmailField As String
        
        Private strPrestFaxField As String
        
        Private strPrestMobileField As String
        
        Private strPrestPhoneField As String
        
        Private strPrestPincodeField As String
        
        Private strPrestStateField As String
        
        Private strVoterIdCardNoField As String
        
        ''' <summary>
        ''' Stored without limiting it to any set of values. The strFathr* fields are kept whatever
        ''' this holds.
        ''' </summary>
        Private strWthrFathrOrHsbndField As String
        
        ''' <summary>
        ''' Both the present and the permanent address fields are always kept, whatever this holds.
        ''' Setting it copies nothing, so strPrestCity stays as it was after strWthrPrestOrPerm
        ''' changes.
        ''' </summary>
        Private strWthrPrestOrPermField As String
        
        Private strFatherNameField As String
        
        Private strNameField As String
        
        Private strPermAddressField As String
        
        Private strPrestAddressField As String
        
        ''' <summary>
        ''' tempVariable1 and tempVariable2 are unnamed-purpose text slots that serialize like any
        ''' other nullable string.
        ''' </summary>
        Private tempVariable1Field As String
        
        Private tempVariable2Field As String
        
        ''' <summary>
        ''' On an Object property, IsNullable:=true still writes Nothing as a nil element. A nil
        ''' element reads back as Nothing, so it does not become a default date.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dob() As Object
            Get
                ' Returns whatever object was stored, with no conversion. A DateTime, a String or
                ' another type may come out depending on the setter or the xsi:type that was read.
                Return Me.dobField
            End Get
            Set
                ' No type check runs here, so any object can be stored. Serialization is where an
                ' unsupported type first fails.
                Me.dobField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property errStatus() As String
            Get
                Return Me.errStatusField
            End Get
            Set
                Me.errStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same pattern as the other classes. The Integer is always written, so 0 is emitted even
        ''' when no status was set.
        ''' </summary>
        Public Property IStatus() As Integer
            Get
                Return Me.iStatusField
            End Get
            Set
                Me.iStatusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFathrFirstName() As String
            Get
                Return Me.strFathrFirstNameField
            End Get
            Set
                Me.strFathrFirstNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFathrLastName() As String
            Get
                Return Me.strFathrLastNameField
            End Get
            Set
                Me.strFathrLastNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFathrMiddleName() As String
            Get
                Return Me.strFathrMiddleNameField
            End Get
            Set
                Me.strFathrMiddleNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFirstName() As String
            Get
                Return Me.strFirstNameField
            End Get
            Set
                Me.strFirstNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strInTaxPAN() As String
            Get
                Return Me.strInTaxPANField
            End Get
            Set
                Me.strInTaxPANField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strLastName() As String
            Get
                Return Me.strLastNameField
            End Get
            Set
                Me.strLastNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strMiddleName() As String
            Get
                Return Me.strMiddleNameField
            End Get
            Set
                Me.strMiddleNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strNationality() As String
            Get
                Return Me.strNationalityField
            End Get
            Set
                Me.strNationalityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPassportNo() As String
            Get
                Return Me.strPassportNoField
            End Get
            Set
                Me.strPassportNoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPermAddressLine1() As String
            Get
                Return Me.strPermAddressLine1Field
            End Get
            Set
                Me.strPermAddressLine1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPermAddressLine2() As String
            Get
                Return Me.strPermAddressLine2Field
            End Get
            Set
                Me.strPermAddressLine2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPermCity() As String
            Get
                Return Me.strPermCityField
            End Get
            Set
                Me.strPermCityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPermCountry() As String
            Get
                Return Me.strPermCountryField
            End Get
            Set
                Me.strPermCountryField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPermDistrict() As String
            Get
                Return Me.strPermDistrictField
            End Get
            Set
                Me.strPermDistrictField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPermEmail() As String
            Get
                Return Me.strPermEmailField
            End Get
            Set
                Me.strPermEmailField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPermFax() As String
            Get
                Return Me.strPermFaxField
            End Get
            Set
                Me.strPermFaxField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPermMobile() As String
            Get
                Return Me.strPermMobileField
            End Get
            Set
                Me.strPermMobileField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPermPhone() As String
            Get
                Return Me.strPermPhoneField
            End Get
            Set
                Me.strPermPhoneField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPermPincode() As String
            Get
                Return Me.strPermPincodeField
            End Get
            Set
                Me.strPermPincodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPermState() As String
            Get
                Return Me.strPermStateField
            End Get
            Set
                Me.strPermStateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPrestAddressLine1() As String
            Get
                Return Me.strPrestAddressLine1Field
            End Get
            Set
                Me.strPrestAddressLine1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPrestAddressLine2() As String
            Get
                Return Me.strPrestAddressLine2Field
            End Get
            Set
                Me.strPrestAddressLine2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPrestCity() As String
            Get
                Return Me.strPrestCityField
            End Get
            Set
                Me.strPrestCityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPrestCountry() As String
            Get
                Return Me.strPrestCountryField
            End Get
            Set
                Me.strPrestCountryField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPrestDistrict() As String
            Get
                Return Me.strPrestDistrictField
            End Get
            Set
                Me.strPrestDistrictField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPrestEmail() As String
            Get
                Return Me.strPrestEmailField
            End Get
            Set
                Me.strPrestEmailField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPrestFax() As String
            Get
                Return Me.strPrestFaxField
            End Get
            Set
                Me.strPrestFaxField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPrestMobile() As String
            Get
                Return Me.strPrestMobileField
            End Get
            Set
                Me.strPrestMobileField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPrestPhone() As String
            Get
                Return Me.strPrestPhoneField
            End Get
            Set
                Me.strPrestPhoneField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPrestPincode() As String
            Get
                Return Me.strPrestPincodeField
            End Get
            Set
                Me.strPrestPincodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPrestState() As String
            Get
                Return Me.strPrestStateField
            End Get
            Set
                Me.strPrestStateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strVoterIdCardNo() As String
            Get
                Return Me.strVoterIdCardNoField
            End Get
            Set
                Me.strVoterIdCardNoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strWthrFathrOrHsbnd() As String
            Get
                Return Me.strWthrFathrOrHsbndField
            End Get
            Set
                Me.strWthrFathrOrHsbndField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strWthrPrestOrPerm() As String
            Get
                Return Me.strWthrPrestOrPermField
            End Get
            Set
                Me.strWthrPrestOrPermField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFatherName() As String
            Get
                Return Me.strFatherNameField
            End Get
            Set
                Me.strFatherNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strName() As String
            Get
                Return Me.strNameField
            End Get
            Set
                Me.strNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPermAddress() As String
            Get
                Return Me.strPermAddressField
            End Get
            Set
                Me.strPermAddressField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPrestAddress() As String
            Get
                Return Me.strPrestAddressField
            End Get
            Set
                Me.strPrestAddressField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tempVariable1() As String
            Get
                Return Me.tempVariable1Field
            End Get
            Set
                Me.tempVariable1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tempVariable2() As String
            Get
                Return Me.tempVariable2Field
            End Get
            Set
                Me.tempVariable2Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries a contribution amount both as a Double (monetaryValue) and as text
    ''' (strMonetaryValue), plus scratch fields and a text status. Nothing keeps the two forms of
    ''' the amount in step.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.llp.dca21.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LLPForm8ContriDetailsReturnDDto
        
        ''' <summary>
        ''' Double defaults to 0.0 and has no XmlElement attribute, so it is always written, even
        ''' when no caller uses it.
        ''' </summary>
        Private doubleTempField As Double
        
        Private errStatusField As String
        
        Private iStatusField As Integer
        
        ''' <summary>
        ''' Binary floating point, so decimal amounts may not add exactly: 0.1 + 0.2 gives
        ''' 0.30000000000000004. The text form keeps the digits as they were sent.
        ''' </summary>
        Private monetaryValueField As Double
        
        Private tempVariable1Field As String
        
        Private tempVariable2Field As String
        
        Private tempVariable3Field As String
        
        ''' <summary>
        ''' Nothing here converts this from or to monetaryValue. If both are filled with different
        ''' amounts, the caller decides which one counts.
        ''' </summary>
        Private strMonetaryValueField As String
        
        ''' <summary>
        ''' The element is named doubleTemp after the property. As a value type, it is never omitted
        ''' and never nil.
        ''' </summary>
        Public Property doubleTemp() As Double
            Get
                Return Me.doubleTempField
            End Get
            Set
                Me.doubleTempField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property errStatus() As String
            Get
                Return Me.errStatusField
            End Get
            Set
                Me.errStatusField = value
            End Set
        End Property
        
        Public Property IStatus() As Integer
            Get
                Return Me.iStatusField
            End Get
            Set
                Me.iStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlSerializer writes a Double in invariant culture, so 1500.5 is written as 1500.5 even
        ''' on a machine whose locale uses a decimal comma. NaN is written as NaN and positive
        ''' infinity as INF.
        ''' </summary>
        Public Property monetaryValue() As Double
            Get
                Return Me.monetaryValueField
            End Get
            Set
                ' No range check runs, so negative amounts, NaN and infinity are all stored and
                ' serialized as given.
                Me.monetaryValueField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tempVariable1() As String
            Get
                Return Me.tempVariable1Field
            End Get
            Set
                Me.tempVariable1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tempVariable2() As String
            Get
                Return Me.tempVariable2Field
            End Get
            Set
                Me.tempVariable2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tempVariable3() As String
            Get
                Return Me.tempVariable3Field
            End Get
            Set
                Me.tempVariable3Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' May hold formatting such as separators that monetaryValue cannot. A caller parsing it
        ''' must pick a culture explicitly to get the same result on every machine.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strMonetaryValue() As String
            Get
                Return Me.strMonetaryValueField
            End Get
            Set
                Me.strMonetaryValueField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' An LLP summary: name, an address both as one string and as separate parts, business
    ''' activities, email, partner counts and a total value. The counts and total are value types,
    ''' so they read 0 when the service leaves them out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.llp.dca21.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LLPForm3DetailsReturnDDto
        
        ''' <summary>
        ''' Several identifiers held in one String. No splitting or counting happens here, so any
        ''' delimiter is agreed between producer and consumer. Nothing compares the number of
        ''' entries with totPartners or totDesignPartners.
        ''' </summary>
        Private dpinListField As String
        
        ''' <summary>
        ''' The property is called strExtraField, which gives this backing field the doubled name
        ''' strExtraFieldField. The XML element is strExtraField.
        ''' </summary>
        Private strExtraFieldField As String
        
        Private iStatusField As Integer
        
        ''' <summary>
        ''' The combined address is independent of the strLLPAddressLine fields. Setting the lines
        ''' never updates it, and setting it never fills the lines.
        ''' </summary>
        Private strAddressOfLLPField As String
        
        Private strBusinessActivitiesOfLLPField As String
        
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
        ''' An Integer count. This class does not check that it is non-negative or compare it with
        ''' totPartners.
        ''' </summary>
        Private totDesignPartnersField As Integer
        
        ''' <summary>
        ''' A total that this class stores but does not compute. It is not summed from any
        ''' contribution objects, so it reflects only what the producer set.
        ''' </summary>
        Private totMonetaryValueOfLLPField As Double
        
        Private totPartnersField As Integer
        
        ''' <summary>
        ''' Can be Nothing independently of the first two lines. In that case it is written as a nil
        ''' element rather than omitted.
        ''' </summary>
        Private strLLPAddressLine3Field As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dpinList() As String
            Get
                Return Me.dpinListField
            End Get
            Set
                Me.dpinListField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strExtraField() As String
            Get
                Return Me.strExtraFieldField
            End Get
            Set
                Me.strExtraFieldField = value
            End Set
        End Property
        
        Public Property IStatus() As Integer
            Get
                Return Me.iStatusField
            End Get
            Set
                Me.iStatusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strAddressOfLLP() As String
            Get
                Return Me.strAddressOfLLPField
            End Get
            Set
                Me.strAddressOfLLPField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strBusinessActivitiesOfLLP() As String
            Get
                Return Me.strBusinessActivitiesOfLLPField
            End Get
            Set
                Me.strBusinessActivitiesOfLLPField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strEmailId() As String
            Get
                Return Me.strEmailIdField
            End Get
            Set
                Me.strEmailIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strLLPAddressLine1() As String
            Get
                Return Me.strLLPAddressLine1Field
            End Get
            Set
                Me.strLLPAddressLine1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strLLPAddressLine2() As String
            Get
                Return Me.strLLPAddressLine2Field
            End Get
            Set
                Me.strLLPAddressLine2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strLLPCity() As String
            Get
                Return Me.strLLPCityField
            End Get
            Set
                Me.strLLPCityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strLLPCountry() As String
            Get
                Return Me.strLLPCountryField
            End Get
            Set
                Me.strLLPCountryField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strLLPDistrict() As String
            Get
                Return Me.strLLPDistrictField
            End Get
            Set
                Me.strLLPDistrictField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strLLPPincode() As String
            Get
                Return Me.strLLPPincodeField
            End Get
            Set
                Me.strLLPPincodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strLLPState() As String
            Get
                Return Me.strLLPStateField
            End Get
            Set
                Me.strLLPStateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strNameOfLLP() As String
            Get
                Return Me.strNameOfLLPField
            End Get
            Set
                Me.strNameOfLLPField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Always written, even when 0. A consumer cannot tell 0 designated partners from a count
        ''' that was never supplied.
        ''' </summary>
        Public Property totDesignPartners() As Integer
            Get
                Return Me.totDesignPartnersField
            End Get
            Set
                Me.totDesignPartnersField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Double total, written in invariant culture like monetaryValue, with the same rounding
        ''' behaviour for decimal amounts.
        ''' </summary>
        Public Property totMonetaryValueOfLLP() As Double
            Get
                Return Me.totMonetaryValueOfLLPField
            End Get
            Set
                Me.totMonetaryValueOfLLPField = value
            End Set
        End Property
        
        Public Property totPartners() As Integer
            Get
                Return Me.totPartnersField
            End Get
            Set
                Me.totPartnersField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strLLPAddressLine3() As String
            Get
                Return Me.strLLPAddressLine3Field
            End Get
            Set
                Me.strLLPAddressLine3Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The smallest record here: a financial-year range and noCostAud, all held as text, plus the
    ''' usual IStatus.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.dca21.com"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Form23CCRA2SRNDetailsDDto
        
        ''' <summary>
        ''' Start and end of the year range are independent strings. Neither is parsed, and nothing
        ''' checks that the start comes before the end.
        ''' </summary>
        Private finYrStartDtField As String
        
        Private finYrEndDtField As String
        
        ''' <summary>
        ''' Kept as a String, so a numeric value such as 3 must be parsed, for example with
        ''' Integer.TryParse, before any arithmetic. Nothing or empty text makes TryParse return
        ''' False.
        ''' </summary>
        Private noCostAudField As String
        
        Private iStatusField As Integer
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property finYrStartDt() As String
            Get
                Return Me.finYrStartDtField
            End Get
            Set
                Me.finYrStartDtField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property finYrEndDt() As String
            Get
                Return Me.finYrEndDtField
            End Get
            Set
                Me.finYrEndDtField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A nil element reads back as Nothing, while an empty element reads back as empty text.
        ''' Callers that treat both as absent must test for each.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property noCostAud() As String
            Get
                Return Me.noCostAudField
            End Get
            Set
                Me.noCostAudField = value
            End Set
        End Property
        
        Public Property IStatus() As Integer
            Get
                Return Me.iStatusField
            End Get
            Set
                Me.iStatusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Two multi-value strings that callers are expected to read side by side, plus IStatus. The
    ''' class stores them without splitting or relating them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.dca21.com"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DirectorsAssociatedWithCINSCDDto
        
        ''' <summary>
        ''' Holds all DINs in one String. The class neither splits it nor checks it against
        ''' AllDINStatuses, so callers that pair entries by position must split both strings the
        ''' same way and handle unequal counts, such as three identifiers against two statuses.
        ''' </summary>
        Private allDINsField As String
        
        ''' <summary>
        ''' Stored exactly as sent. Any per-entry status codes inside it are not interpreted here.
        ''' </summary>
        Private allDINStatusesField As String
        
        Private iStatusField As Integer
        
        ''' <summary>
        ''' Capitalized property name, so the element is AllDINs, while the backing field starts in
        ''' lowercase.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property AllDINs() As String
            Get
                Return Me.allDINsField
            End Get
            Set
                Me.allDINsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property AllDINStatuses() As String
            Get
                Return Me.allDINStatusesField
            End Get
            Set
                Me.allDINStatusesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an element named IStatus with its integer value, 0 when never set, just as in
        ''' the other six classes.
        ''' </summary>
        Public Property IStatus() As Integer
            Get
                Return Me.iStatusField
            End Get
            Set
                Me.iStatusField = value
            End Set
        End Property
    End Class
End Namespace
