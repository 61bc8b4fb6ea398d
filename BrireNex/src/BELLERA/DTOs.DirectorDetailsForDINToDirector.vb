' Holds plain data records that System.Xml.Serialization reads from and writes to XML elements in
' one fixed XML namespace. Each record keeps private backing fields behind public read/write
' properties with no logic, and each element is named exactly after its property. String and
' Object properties marked IsNullable are written as xsi:nil elements when they hold Nothing.
' Integer properties are always written and read back as 0 when the element is absent. Two classes
' inherit from others, and their base classes carry XmlInclude so that a base-typed value can
' arrive as the derived type through xsi:type. No property calls another and instances share no
' state, so properties can be set and read in any order.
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
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.dca21.com")>  _
    Partial Public Class DirectorDetailsForDINReturnDDTO
        
        ''' <summary>
        ''' The serializer fills this record from a reply and callers read it back through the
        ''' properties, and each backing field is touched only by its own property. The birth date
        ''' is kept as text, so the sender's format passes through unparsed and a malformed date is
        ''' never rejected here. Because the class is Serializable, runtime formatters store these
        ''' private field names, so renaming a field changes that stored form even though the XML
        ''' stays the same.
        ''' </summary>
        Private dDIRDOBField As String
        
        ''' <summary>
        ''' As an Integer this field holds at most 2,147,483,647. An element whose digits exceed
        ''' that range makes deserialization throw instead of storing a value, and a missing element
        ''' leaves 0.
        ''' </summary>
        Private iDIRMobileField As Integer
        
        ''' <summary>
        ''' The status has no nil mapping, so a reply that omits it and a reply that sends 0 both
        ''' end up as 0 here. The shown code gives no meaning to any particular value.
        ''' </summary>
        Private iStatusField As Integer
        
        ''' <summary>
        ''' This single address string is stored apart from the city, state, pincode and numbered
        ''' line fields declared below. Setting one never updates the others, so each one a caller
        ''' needs must be filled on its own.
        ''' </summary>
        Private strDIRAddressField As String
        
        Private strDIRDesignationField As String
        
        Private strDIREmailField As String
        
        Private strDIRFatherNameField As String
        
        Private strDIRGenderField As String
        
        Private strDIRNameField As String
        
        Private strDIRNationalityField As String
        
        ''' <summary>
        ''' Like the other strings here, the type is free text with no enumeration behind it, so any
        ''' value the reply sends is kept exactly as received.
        ''' </summary>
        Private strDIRTypeField As String
        
        ''' <summary>
        ''' The appointment date is text, like the birth date. Its element follows strDIRType rather
        ''' than sitting next to DDIRDOB, because no Order is set and element order comes from the
        ''' serializer's member order.
        ''' </summary>
        Private dDIRAppDateField As String
        
        Private strDIRAddCityField As String
        
        Private strDIRAddCountryField As String
        
        Private strDIRAddPincodeField As String
        
        Private strDIRAddressLine1Field As String
        
        Private strDIRAddressLine2Field As String
        
        Private strDIRAddStateField As String
        
        Private strDIRAddressLine3Field As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DDIRDOB() As String
            Get
                ' Returns the stored reference unchanged. It is Nothing when the reply carried
                ' xsi:nil or left the element out.
                Return Me.dDIRDOBField
            End Get
            Set
                ' Stores without validation. With IsNullable set, Nothing is written as an element
                ' with xsi:nil="true" and an empty string as an empty element, so the two stay
                ' distinct after a round trip.
                Me.dDIRDOBField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IDIRMobile() As Integer
            Get
                ' Reads 0 both when the element was missing and when the reply sent zero
                ' explicitly.
                Return Me.iDIRMobileField
            End Get
            Set
                ' Any Integer is accepted. This element is always written because an Integer has
                ' no Nothing state to leave out.
                Me.iDIRMobileField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IStatus() As Integer
            Get
                ' A caller that needs to tell a missing status from zero cannot do so from this
                ' value alone.
                Return Me.iStatusField
            End Get
            Set
                Me.iStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDIRAddress() As String
            Get
                ' XML names are case-sensitive, so the element must match the property name
                ' exactly. Renaming the property changes which element the serializer writes and
                ' looks for.
                Return Me.strDIRAddressField
            End Get
            Set
                Me.strDIRAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDIRDesignation() As String
            Get
                Return Me.strDIRDesignationField
            End Get
            Set
                Me.strDIRDesignationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDIREmail() As String
            Get
                Return Me.strDIREmailField
            End Get
            Set
                Me.strDIREmailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDIRFatherName() As String
            Get
                Return Me.strDIRFatherNameField
            End Get
            Set
                Me.strDIRFatherNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDIRGender() As String
            Get
                Return Me.strDIRGenderField
            End Get
            Set
                Me.strDIRGenderField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDIRName() As String
            Get
                ' Returns Nothing until a value is assigned or deserialized, because the backing
                ' field has no initializer.
                Return Me.strDIRNameField
            End Get
            Set
                Me.strDIRNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDIRNationality() As String
            Get
                Return Me.strDIRNationalityField
            End Get
            Set
                Me.strDIRNationalityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDIRType() As String
            Get
                Return Me.strDIRTypeField
            End Get
            Set
                Me.strDIRTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DDIRAppDate() As String
            Get
                ' The text is returned as stored. Converting it to a date is left to the caller,
                ' who must handle whatever format arrives.
                Return Me.dDIRAppDateField
            End Get
            Set
                Me.dDIRAppDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDIRAddCity() As String
            Get
                Return Me.strDIRAddCityField
            End Get
            Set
                Me.strDIRAddCityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDIRAddCountry() As String
            Get
                Return Me.strDIRAddCountryField
            End Get
            Set
                Me.strDIRAddCountryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDIRAddPincode() As String
            Get
                ' The pincode is kept as a string, so leading zeros survive. A numeric type would
                ' drop them: 012345 would come back as 12345.
                Return Me.strDIRAddPincodeField
            End Get
            Set
                Me.strDIRAddPincodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDIRAddressLine1() As String
            Get
                Return Me.strDIRAddressLine1Field
            End Get
            Set
                Me.strDIRAddressLine1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDIRAddressLine2() As String
            Get
                Return Me.strDIRAddressLine2Field
            End Get
            Set
                Me.strDIRAddressLine2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDIRAddState() As String
            Get
                Return Me.strDIRAddStateField
            End Get
            Set
                Me.strDIRAddStateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDIRAddressLine3() As String
            Get
                Return Me.strDIRAddressLine3Field
            End Get
            Set
                Me.strDIRAddressLine3Field = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DINDtlsNewReturnDDto)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.dca21.com")>  _
    Partial Public Class Form32DINDtlsReturnDDto
        
        ''' <summary>
        ''' XmlInclude on this class lets a member typed as Form32DINDtlsReturnDDto receive a
        ''' DINDtlsNewReturnDDto, recognized through xsi:type. Without it, the serializer raises
        ''' InvalidOperationException on the derived instance. The birth date here is text with no
        ''' parsing, under the element name dob rather than DDIRDOB.
        ''' </summary>
        Private dobField As String
        
        ''' <summary>
        ''' IStatus and the status field further down are separate fields mapped to two differently
        ''' named elements. Setting one leaves the other untouched, and either can be 0 simply
        ''' because it was absent.
        ''' </summary>
        Private iStatusField As Integer
        
        ''' <summary>
        ''' Three address representations coexist: this one string and the two new-line fields
        ''' declared below. None is derived from the others.
        ''' </summary>
        Private strAddressField As String
        
        Private strFathNameField As String
        
        Private strNameField As String
        
        Private strNationalityField As String
        
        ''' <summary>
        ''' Declared between strNationality and strInTaxPAN, so its element appears there in the XML
        ''' and not next to IStatus.
        ''' </summary>
        Private statusField As Integer
        
        ''' <summary>
        ''' These identifier values are strings, so letters and leading zeros are kept exactly as
        ''' received, and no format check is applied.
        ''' </summary>
        Private strInTaxPANField As String
        
        Private strPassportNoField As String
        
        Private strVoterIdCardNoField As String
        
        ''' <summary>
        ''' The email is stored as given; nothing here checks its form.
        ''' </summary>
        Private strEmailIdField As String
        
        Private strCityField As String
        
        ''' <summary>
        ''' Being a string, the pin keeps any leading zeros; for example "001234" stays six
        ''' characters.
        ''' </summary>
        Private strPinField As String
        
        Private strStateField As String
        
        Private strCountryField As String
        
        ''' <summary>
        ''' The two new-line fields are written after strCountry, at the end of this class's
        ''' elements. In the derived class they come before its four added elements.
        ''' </summary>
        Private strAddressNewLine1Field As String
        
        Private strAddressNewLine2Field As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dob() As String
            Get
                ' Returns Nothing when the reply sent xsi:nil for dob.
                Return Me.dobField
            End Get
            Set
                ' Assigning Nothing writes dob as a nil element rather than omitting it.
                Me.dobField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IStatus() As Integer
            Get
                ' Independent of status(); reading one says nothing about the other.
                Return Me.iStatusField
            End Get
            Set
                Me.iStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strAddress() As String
            Get
                Return Me.strAddressField
            End Get
            Set
                Me.strAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFathName() As String
            Get
                Return Me.strFathNameField
            End Get
            Set
                Me.strFathNameField = value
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
        Public Property strNationality() As String
            Get
                Return Me.strNationalityField
            End Get
            Set
                Me.strNationalityField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property status() As Integer
            Get
                Return Me.statusField
            End Get
            Set
                ' Set only through this property or by the serializer. No other member here writes
                ' the field.
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strInTaxPAN() As String
            Get
                Return Me.strInTaxPANField
            End Get
            Set
                ' No trimming or normalization happens, so surrounding spaces in the reply are
                ' kept.
                Me.strInTaxPANField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPassportNo() As String
            Get
                Return Me.strPassportNoField
            End Get
            Set
                Me.strPassportNoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strVoterIdCardNo() As String
            Get
                Return Me.strVoterIdCardNoField
            End Get
            Set
                Me.strVoterIdCardNoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strEmailId() As String
            Get
                Return Me.strEmailIdField
            End Get
            Set
                Me.strEmailIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCity() As String
            Get
                Return Me.strCityField
            End Get
            Set
                Me.strCityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPin() As String
            Get
                Return Me.strPinField
            End Get
            Set
                Me.strPinField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strState() As String
            Get
                Return Me.strStateField
            End Get
            Set
                Me.strStateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCountry() As String
            Get
                Return Me.strCountryField
            End Get
            Set
                Me.strCountryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strAddressNewLine1() As String
            Get
                Return Me.strAddressNewLine1Field
            End Get
            Set
                Me.strAddressNewLine1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strAddressNewLine2() As String
            Get
                Return Me.strAddressNewLine2Field
            End Get
            Set
                Me.strAddressNewLine2Field = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.dca21.com")>  _
    Partial Public Class DINDtlsNewReturnDDto
        Inherits BrireNex.BELLERA.Form32DINDtlsReturnDDto
        
        ''' <summary>
        ''' Adds four elements to the inherited ones. The serializer writes every base-class element
        ''' first and then these, and when an instance sits in a base-typed member it is marked with
        ''' xsi:type naming this class. The appointment date is text and is not parsed.
        ''' </summary>
        Private dateAppointmentField As String
        
        ''' <summary>
        ''' A Nothing cessation date is written as xsi:nil, which a reader can tell apart from an
        ''' empty string.
        ''' </summary>
        Private dateCessationField As String
        
        ''' <summary>
        ''' Separate from any designation field in DirectorDetailsForDINReturnDDTO; the two types
        ''' share no members or conversion.
        ''' </summary>
        Private strDesignationField As String
        
        ''' <summary>
        ''' Kept as a string, so the digits are held exactly as received, including leading zeros.
        ''' </summary>
        Private strAadharNoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dateAppointment() As String
            Get
                ' Returns the text as stored; date comparisons must parse it first.
                Return Me.dateAppointmentField
            End Get
            Set
                Me.dateAppointmentField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dateCessation() As String
            Get
                Return Me.dateCessationField
            End Get
            Set
                ' Accepts any string, including one not shaped like a date.
                Me.dateCessationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDesignation() As String
            Get
                Return Me.strDesignationField
            End Get
            Set
                ' Assigning Nothing keeps the element present in the XML as xsi:nil.
                Me.strDesignationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strAadharNo() As String
            Get
                Return Me.strAadharNoField
            End Get
            Set
                ' Stored without a length or digit check.
                Me.strAadharNoField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.dca21.com")>  _
    Partial Public Class BankDetailsReturnDDto
        
        ''' <summary>
        ''' The error text is a nillable string reported beside the Integer IStatus. Neither is
        ''' derived from the other, so each must be read on its own.
        ''' </summary>
        Private errStatusField As String
        
        ''' <summary>
        ''' Always written, and 0 when absent, unlike errStatus, which is nil when absent or unset.
        ''' </summary>
        Private iStatusField As Integer
        
        ''' <summary>
        ''' The five bank detail values are fixed numbered slots rather than a list. A sixth value
        ''' has no property, and unused slots stay Nothing and are written as nil elements.
        ''' </summary>
        Private strBankDetails1Field As String
        
        Private strBankDetails2Field As String
        
        Private strBankDetails3Field As String
        
        Private strBankDetails4Field As String
        
        Private strBankDetails5Field As String
        
        ''' <summary>
        ''' The two future-change slots are plain nillable strings with no logic attached, written
        ''' after the bank detail slots.
        ''' </summary>
        Private strFutureChange1Field As String
        
        Private strFutureChange2Field As String
        
        ''' <summary>
        ''' Stored independently of the other fields; setting it does not fill or clear any bank
        ''' detail slot.
        ''' </summary>
        Private strInputField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property errStatus() As String
            Get
                ' Returns Nothing when no error text arrived or when xsi:nil was sent.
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
                Me.iStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strBankDetails1() As String
            Get
                ' Slot numbers are part of the element names, so slot 1 always maps to the
                ' strBankDetails1 element.
                Return Me.strBankDetails1Field
            End Get
            Set
                Me.strBankDetails1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strBankDetails2() As String
            Get
                Return Me.strBankDetails2Field
            End Get
            Set
                Me.strBankDetails2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strBankDetails3() As String
            Get
                Return Me.strBankDetails3Field
            End Get
            Set
                Me.strBankDetails3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strBankDetails4() As String
            Get
                Return Me.strBankDetails4Field
            End Get
            Set
                Me.strBankDetails4Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strBankDetails5() As String
            Get
                Return Me.strBankDetails5Field
            End Get
            Set
                Me.strBankDetails5Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFutureChange1() As String
            Get
                Return Me.strFutureChange1Field
            End Get
            Set
                Me.strFutureChange1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFutureChange2() As String
            Get
                Return Me.strFutureChange2Field
            End Get
            Set
                Me.strFutureChange2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strInput() As String
            Get
                Return Me.strInputField
            End Get
            Set
                ' Declared last, so its element closes the record in the XML.
                Me.strInputField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CompanyDetailsForCINSCReturnDDTO)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.dca21.com")>  _
    Partial Public Class CompanyDetailsForCINReturnDDTO
        
        ''' <summary>
        ''' XmlInclude lets a base-typed member carry CompanyDetailsForCINSCReturnDDTO through
        ''' xsi:type. The director count is an Integer that reads 0 when absent. Nothing here checks
        ''' it against any director list, so it may differ from the number of names a
        ''' DirectorListReturnDDto carries.
        ''' </summary>
        Private iNumberOfDirectorsField As Integer
        
        ''' <summary>
        ''' The company address is a single nillable string with no separate line fields in this
        ''' class.
        ''' </summary>
        Private strCompanyAddressField As String
        
        Private strCompanyEmailField As String
        
        Private strCompanyNameField As String
        
        Private strCompanyOwnershipField As String
        
        ''' <summary>
        ''' The activity code and its description are separate strings. Setting the code does not
        ''' look up or change the description.
        ''' </summary>
        Private strIndActCodeField As String
        
        Private strIndActDescField As String
        
        ''' <summary>
        ''' IStatus is declared after the activity fields, so its element sits in the middle of this
        ''' record rather than at the start or end.
        ''' </summary>
        Private iStatusField As Integer
        
        ''' <summary>
        ''' The incorporation date is text and is passed through unparsed.
        ''' </summary>
        Private dincorporationDateField As String
        
        Private strCompanyTypeField As String
        
        Private strLicenseNumField As String
        
        ''' <summary>
        ''' A separate field from strIndActCode; the property name is used as spelled, and so is the
        ''' element name.
        ''' </summary>
        Private strIndstryCodeField As String
        
        '''<remarks/>
        Public Property INumberOfDirectors() As Integer
            Get
                ' Reading 0 can mean an explicit zero or a missing element.
                Return Me.iNumberOfDirectorsField
            End Get
            Set
                Me.iNumberOfDirectorsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCompanyAddress() As String
            Get
                Return Me.strCompanyAddressField
            End Get
            Set
                Me.strCompanyAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCompanyEmail() As String
            Get
                Return Me.strCompanyEmailField
            End Get
            Set
                Me.strCompanyEmailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCompanyName() As String
            Get
                Return Me.strCompanyNameField
            End Get
            Set
                ' Returns the name exactly as received, without trimming or case changes.
                Me.strCompanyNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCompanyOwnership() As String
            Get
                Return Me.strCompanyOwnershipField
            End Get
            Set
                Me.strCompanyOwnershipField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strIndActCode() As String
            Get
                Return Me.strIndActCodeField
            End Get
            Set
                Me.strIndActCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strIndActDesc() As String
            Get
                Return Me.strIndActDescField
            End Get
            Set
                Me.strIndActDescField = value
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
        Public Property dincorporationDate() As String
            Get
                Return Me.dincorporationDateField
            End Get
            Set
                ' Any string is accepted; no date check applies.
                Me.dincorporationDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCompanyType() As String
            Get
                Return Me.strCompanyTypeField
            End Get
            Set
                Me.strCompanyTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strLicenseNum() As String
            Get
                Return Me.strLicenseNumField
            End Get
            Set
                Me.strLicenseNumField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strIndstryCode() As String
            Get
                Return Me.strIndstryCodeField
            End Get
            Set
                ' Assigning here does not affect strIndActCode.
                Me.strIndstryCodeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.dca21.com")>  _
    Partial Public Class CompanyDetailsForCINSCReturnDDTO
        Inherits BrireNex.BELLERA.CompanyDetailsForCINReturnDDTO
        
        ''' <summary>
        ''' Unlike every other string property in this file, this one has no IsNullable. When it is
        ''' Nothing the serializer leaves the element out instead of writing xsi:nil, and a missing
        ''' element leaves it Nothing. The flag is text, not Boolean, so values such as "Y" or
        ''' "true" are not interpreted here. Its element is written after all inherited ones.
        ''' </summary>
        Private isSmallCompanyField As String
        
        '''<remarks/>
        Public Property isSmallCompany() As String
            Get
                ' Returns Nothing both when the element was absent and when it was never set,
                ' since an omitted element cannot be told apart from one that was not sent.
                Return Me.isSmallCompanyField
            End Get
            Set
                ' Setting an empty string writes an empty element, while setting Nothing drops the
                ' element entirely.
                Me.isSmallCompanyField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.dca21.com")>  _
    Partial Public Class ReceiverManagerBlockReturnDDto
        
        ''' <summary>
        ''' Typed Object rather than String or Date, so the serializer writes the runtime type as
        ''' xsi:type: a Date becomes xsd:dateTime and a String xsd:string. On reading it returns the
        ''' type that xsi:type names, and an element without xsi:type comes back as an XmlNode
        ''' array.
        ''' </summary>
        Private dDateAppointmentField As Object
        
        ''' <summary>
        ''' Address details are one nillable string with no line breakdown.
        ''' </summary>
        Private strAddressDetailsField As String
        
        Private strPersonNameField As String
        
        ''' <summary>
        ''' Declared last, so the status element closes this record.
        ''' </summary>
        Private iStatusField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DDateAppointment() As Object
            Get
                ' Callers must test the runtime type before casting, because the value can be a
                ' Date, a String, an XmlNode array or Nothing.
                Return Me.dDateAppointmentField
            End Get
            Set
                ' Option Strict Off lets callers assign any value here without a cast. That
                ' value's type then decides the xsi:type written out.
                Me.dDateAppointmentField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strAddressDetails() As String
            Get
                Return Me.strAddressDetailsField
            End Get
            Set
                Me.strAddressDetailsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPersonName() As String
            Get
                Return Me.strPersonNameField
            End Get
            Set
                Me.strPersonNameField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.dca21.com")>  _
    Partial Public Class DirectorListReturnDDto
        
        ''' <summary>
        ''' Up to twelve addresses and twelve names are held in fixed numbered slots rather than a
        ''' collection, so a thirteenth entry has no place. Unused slots stay Nothing and are
        ''' written as nil elements. The fields are declared 1, 10, 11, 12, 2 through 9, so
        ''' strDirAddress10 follows strDirAddress1 in the XML.
        ''' </summary>
        Private strDirAddress1Field As String
        
        Private strDirAddress10Field As String
        
        Private strDirAddress11Field As String
        
        Private strDirAddress12Field As String
        
        Private strDirAddress2Field As String
        
        Private strDirAddress3Field As String
        
        Private strDirAddress4Field As String
        
        Private strDirAddress5Field As String
        
        Private strDirAddress6Field As String
        
        Private strDirAddress7Field As String
        
        Private strDirAddress8Field As String
        
        Private strDirAddress9Field As String
        
        ''' <summary>
        ''' The name slots repeat the address order: 1, 10, 11, 12, then 2 to 9. All twelve address
        ''' elements come before the first name element.
        ''' </summary>
        Private strDirectorName1Field As String
        
        Private strDirectorName10Field As String
        
        Private strDirectorName11Field As String
        
        Private strDirectorName12Field As String
        
        Private strDirectorName2Field As String
        
        Private strDirectorName3Field As String
        
        Private strDirectorName4Field As String
        
        Private strDirectorName5Field As String
        
        Private strDirectorName6Field As String
        
        Private strDirectorName7Field As String
        
        Private strDirectorName8Field As String
        
        Private strDirectorName9Field As String
        
        ''' <summary>
        ''' The status is declared after all twenty-four slots, so its element is last.
        ''' </summary>
        Private iStatusField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDirAddress1() As String
            Get
                ' Slot 1 is returned exactly as stored; the class does not compact or reorder
                ' slots, so an empty slot 1 with a filled slot 2 stays that way.
                Return Me.strDirAddress1Field
            End Get
            Set
                Me.strDirAddress1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDirAddress10() As String
            Get
                ' Slot numbers are fixed in the property names, so a caller that loops over slots
                ' must call each property by name.
                Return Me.strDirAddress10Field
            End Get
            Set
                Me.strDirAddress10Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDirAddress11() As String
            Get
                Return Me.strDirAddress11Field
            End Get
            Set
                Me.strDirAddress11Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDirAddress12() As String
            Get
                Return Me.strDirAddress12Field
            End Get
            Set
                ' Slot 12 is the highest numbered address slot available.
                Me.strDirAddress12Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDirAddress2() As String
            Get
                Return Me.strDirAddress2Field
            End Get
            Set
                Me.strDirAddress2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDirAddress3() As String
            Get
                Return Me.strDirAddress3Field
            End Get
            Set
                Me.strDirAddress3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDirAddress4() As String
            Get
                Return Me.strDirAddress4Field
            End Get
            Set
                Me.strDirAddress4Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDirAddress5() As String
            Get
                Return Me.strDirAddress5Field
            End Get
            Set
                Me.strDirAddress5Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDirAddress6() As String
            Get
                Return Me.strDirAddress6Field
            End Get
            Set
                Me.strDirAddress6Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDirAddress7() As String
            Get
                Return Me.strDirAddress7Field
            End Get
            Set
                Me.strDirAddress7Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDirAddress8() As String
            Get
                Return Me.strDirAddress8Field
            End Get
            Set
                Me.strDirAddress8Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDirAddress9() As String
            Get
                Return Me.strDirAddress9Field
            End Get
            Set
                Me.strDirAddress9Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDirectorName1() As String
            Get
                ' Nothing here links name slot 1 to address slot 1; callers pair them by number
                ' themselves.
                Return Me.strDirectorName1Field
            End Get
            Set
                Me.strDirectorName1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDirectorName10() As String
            Get
                Return Me.strDirectorName10Field
            End Get
            Set
                Me.strDirectorName10Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDirectorName11() As String
            Get
                Return Me.strDirectorName11Field
            End Get
            Set
                Me.strDirectorName11Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDirectorName12() As String
            Get
                Return Me.strDirectorName12Field
            End Get
            Set
                ' Assigning Nothing writes this slot as xsi:nil rather than omitting it.
                Me.strDirectorName12Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDirectorName2() As String
            Get
                Return Me.strDirectorName2Field
            End Get
            Set
                Me.strDirectorName2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDirectorName3() As String
            Get
                Return Me.strDirectorName3Field
            End Get
            Set
                Me.strDirectorName3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDirectorName4() As String
            Get
                Return Me.strDirectorName4Field
            End Get
            Set
                Me.strDirectorName4Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDirectorName5() As String
            Get
                Return Me.strDirectorName5Field
            End Get
            Set
                Me.strDirectorName5Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDirectorName6() As String
            Get
                Return Me.strDirectorName6Field
            End Get
            Set
                Me.strDirectorName6Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDirectorName7() As String
            Get
                Return Me.strDirectorName7Field
            End Get
            Set
                Me.strDirectorName7Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDirectorName8() As String
            Get
                Return Me.strDirectorName8Field
            End Get
            Set
                Me.strDirectorName8Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDirectorName9() As String
            Get
                Return Me.strDirectorName9Field
            End Get
            Set
                Me.strDirectorName9Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IStatus() As Integer
            Get
                ' Reads 0 when the reply left out the status.
                Return Me.iStatusField
            End Get
            Set
                Me.iStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.dca21.com")>  _
    Partial Public Class CompanyNameChangeBlockReturnatIncorpDto
        
        ''' <summary>
        ''' The changed name and the name at incorporation are separate nillable strings. Neither is
        ''' copied from the other, so both can be Nothing at once.
        ''' </summary>
        Private strChangedNameField As String
        
        Private strNameAtIncorpField As String
        
        ''' <summary>
        ''' The status is an Integer and always present in the output, written after the two names.
        ''' </summary>
        Private iStatusField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strChangedName() As String
            Get
                ' Returns Nothing when the reply sent xsi:nil for the changed name.
                Return Me.strChangedNameField
            End Get
            Set
                Me.strChangedNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strNameAtIncorp() As String
            Get
                Return Me.strNameAtIncorpField
            End Get
            Set
                ' Setting this does not alter strChangedName.
                Me.strNameAtIncorpField = value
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
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.dca21.com")>  _
    Partial Public Class DirectorReturnDDto
        
        ''' <summary>
        ''' Holds a single director name with a status, and has nothing in common by inheritance
        ''' with the multi-slot DirectorListReturnDDto.
        ''' </summary>
        Private strDirectorNameField As String
        
        Private iStatusField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDirectorName() As String
            Get
                ' Returns the name as stored, which is Nothing until it is set or deserialized.
                Return Me.strDirectorNameField
            End Get
            Set
                Me.strDirectorNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IStatus() As Integer
            Get
                ' Reads 0 both for an explicit zero and for a missing element.
                Return Me.iStatusField
            End Get
            Set
                Me.iStatusField = value
            End Set
        End Property
    End Class
    
End Namespace
