' Holds plain data records that XmlSerializer writes to XML and reads back, one class per record
' shape, with no behaviour beyond storing what it is given. Each public property reads and writes
' a single private backing field, so an instance is filled either by deserializing a document or
' by setting properties one by one, in any order. Reference-typed members start as Nothing and
' numeric members start as zero until something assigns them. FinancialParameterReturnDDto is the
' only class here that refers to another one: it nests up to three FinancialParamerDDto instances.
' Because no property gives an explicit element name, each property name is also its XML element
' name, and these names make up the wire contract.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace BELLERA
    
    ''' <summary>
    ''' The class-level attributes control serialization. XmlType sets the XML namespace that
    ''' qualifies this type's child elements. Serializable lets runtime serializers copy the private
    ''' fields, so renaming a field matters to them even though XmlSerializer ignores fields.
    ''' DebuggerStepThrough makes the debugger step over the trivial accessors.
    ''' DesignerCategory("code") opens the file in the code view rather than a designer. The same
    ''' attribute set appears on every class below, in a different order, and attribute order has no
    ''' effect.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.dca21.com")>  _
    Public Class AuthorisedPersonsReturnDDto
        
        ''' <summary>
        ''' This field begins the first group of name and address values, the plain-named fields
        ''' from city through addressLn3. The str-prefixed fields further down form a second group
        ''' with completely separate storage.
        ''' </summary>
        Private cityField As String
        
        Private countryField As String
        
        Private nationalityField As String
        
        Private occupationField As String
        
        Private pincodeField As String
        
        Private stateField As String
        
        Private surNameField As String
        
        Private foreNameField As String
        
        Private addressLn1Field As String
        
        Private addressLn2Field As String
        
        Private addressLn3Field As String
        
        ''' <summary>
        ''' An Integer cannot hold Nothing, so this starts at 0. If the element is absent from
        ''' incoming XML it stays 0, which means a reader cannot tell a missing status from a status
        ''' of zero that was actually sent.
        ''' </summary>
        Private iStatusField As Integer
        
        ''' <summary>
        ''' This field starts the second group. No code copies values between the groups: setting
        ''' city to "Pune" leaves strCity as Nothing, and reading strCity then returns Nothing.
        ''' </summary>
        Private strAddressLn1Field As String
        
        Private strAddressLn2Field As String
        
        Private strAddressLn3Field As String
        
        Private strCityField As String
        
        Private strCountryField As String
        
        Private strForeNameField As String
        
        Private strNationalityField As String
        
        Private strOccupationField As String
        
        Private strPincodeField As String
        
        Private strStateField As String
        
        Private strSurNameField As String
        
        ''' <summary>
        ''' Country code and state code exist only in the str-prefixed group. The plain-named group
        ''' has no counterpart for either.
        ''' </summary>
        Private strCountryCodeField As String
        
        Private strStateCodeField As String
        
        ''' <summary>
        ''' IsNullable:=true makes a Nothing value serialize as an empty element carrying
        ''' xsi:nil="true" instead of being left out. On reading, xsi:nil gives back Nothing, while
        ''' an empty element without nil gives an empty string. The element is named exactly "city",
        ''' and XML names are case-sensitive, so renaming the property changes the contract.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property city() As String
            Get
                ' The getter returns the stored string unchanged, with no trimming, defaulting or
                ' null-to-empty conversion, so callers must handle Nothing themselves.
                Return Me.cityField
            End Get
            Set
                ' The setter stores whatever it receives, including Nothing, an empty string or
                ' very long text. No validation happens here or anywhere else in the class.
                Me.cityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property country() As String
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nationality is free text, and nothing restricts it to a fixed list of values.
        ''' </summary>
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
        Public Property occupation() As String
            Get
                Return Me.occupationField
            End Get
            Set
                Me.occupationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Holding the pin code as a string keeps leading zeros, for example "012345" is preserved,
        ''' and lets non-digit text through unchecked.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pincode() As String
            Get
                Return Me.pincodeField
            End Get
            Set
                Me.pincodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property state() As String
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Surname and forename are stored separately, and no member combines them into a full
        ''' name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property surName() As String
            Get
                Return Me.surNameField
            End Get
            Set
                Me.surNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property foreName() As String
            Get
                Return Me.foreNameField
            End Get
            Set
                Me.foreNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The three address lines are independent of each other. addressLn3 can be set while
        ''' addressLn2 is still Nothing, and each line is then written, with nil where unset.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property addressLn1() As String
            Get
                Return Me.addressLn1Field
            End Get
            Set
                Me.addressLn1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property addressLn2() As String
            Get
                Return Me.addressLn2Field
            End Get
            Set
                Me.addressLn2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property addressLn3() As String
            Get
                Return Me.addressLn3Field
            End Get
            Set
                Me.addressLn3Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' Without XmlElement the property is still serialized under its own name, "IStatus", and
        ''' because the type is non-nullable it is written every time. An untouched instance
        ''' therefore emits &lt;IStatus&gt;0&lt;/IStatus&gt;.
        ''' </summary>
        Public Property IStatus() As Integer
            Get
                Return Me.iStatusField
            End Get
            Set
                Me.iStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This follows the same null and naming rules as addressLn1 but is a distinct element,
        ''' "strAddressLn1", with its own storage.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strAddressLn1() As String
            Get
                Return Me.strAddressLn1Field
            End Get
            Set
                Me.strAddressLn1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strAddressLn2() As String
            Get
                Return Me.strAddressLn2Field
            End Get
            Set
                Me.strAddressLn2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strAddressLn3() As String
            Get
                Return Me.strAddressLn3Field
            End Get
            Set
                Me.strAddressLn3Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCity() As String
            Get
                Return Me.strCityField
            End Get
            Set
                Me.strCityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' strCountry and strCountryCode are unrelated fields, and nothing checks that a code
        ''' matches the country text beside it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCountry() As String
            Get
                Return Me.strCountryField
            End Get
            Set
                Me.strCountryField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strForeName() As String
            Get
                Return Me.strForeNameField
            End Get
            Set
                Me.strForeNameField = value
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
        Public Property strOccupation() As String
            Get
                Return Me.strOccupationField
            End Get
            Set
                Me.strOccupationField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPincode() As String
            Get
                Return Me.strPincodeField
            End Get
            Set
                Me.strPincodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strState() As String
            Get
                Return Me.strStateField
            End Get
            Set
                Me.strStateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' strSurName duplicates the role of surName in the other group. A maintainer reading names
        ''' has to decide which group the source of the data actually fills.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strSurName() As String
            Get
                Return Me.strSurNameField
            End Get
            Set
                Me.strSurNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The country code is kept as a string, so its format or length is whatever the producer
        ''' of the data sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCountryCode() As String
            Get
                Return Me.strCountryCodeField
            End Get
            Set
                Me.strCountryCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As the last declared property, this element comes after all the others when the class is
        ''' written, because the serializer follows the declared member order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strStateCode() As String
            Get
                Return Me.strStateCodeField
            End Get
            Set
                Me.strStateCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This class uses the same namespace as AuthorisedPersonsReturnDDto and holds a single flat
    ''' record with an identifier, a name, a three-line address and a contact address.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.dca21.com"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ChrgHolderReturnDDto
        
        ''' <summary>
        ''' Like every IStatus here, this defaults to 0 and is always written.
        ''' </summary>
        Private iStatusField As Integer
        
        ''' <summary>
        ''' strCIN is carried as opaque text. Nothing parses it, checks its length or normalises its
        ''' case.
        ''' </summary>
        Private strCINField As String
        
        Private strCityField As String
        
        Private strCompanyAddressLn1Field As String
        
        Private strCompanyAddressLn2Field As String
        
        Private strCompanyAddressLn3Field As String
        
        Private strCompanyNameField As String
        
        Private strCountryField As String
        
        ''' <summary>
        ''' The e-mail address is stored as given, with no format check and no splitting into
        ''' multiple addresses.
        ''' </summary>
        Private strEmailIDField As String
        
        Private strPinCodeField As String
        
        Private strStateField As String
        
        ''' <summary>
        ''' This class has a country code but no state code, unlike CompanyReturnDDto and
        ''' ReceiverManagerReturnDDto, which have both.
        ''' </summary>
        Private strCountryCodeField As String
        
        ''' <summary>
        ''' IStatus is declared first here, so it is the first element written for this class. In
        ''' other classes it sits in other positions.
        ''' </summary>
        Public Property IStatus() As Integer
            Get
                Return Me.iStatusField
            End Get
            Set
                Me.iStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name is "strCIN", and a sender using any other spelling leaves this property
        ''' as Nothing after deserialization.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCIN() As String
            Get
                Return Me.strCINField
            End Get
            Set
                Me.strCINField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCity() As String
            Get
                Return Me.strCityField
            End Get
            Set
                Me.strCityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Company address lines are named strCompanyAddressLn1 to 3 here, while the person records
        ''' use strAddressLn1 to 3. Mapping code must use the right name for each class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCompanyAddressLn1() As String
            Get
                Return Me.strCompanyAddressLn1Field
            End Get
            Set
                Me.strCompanyAddressLn1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCompanyAddressLn2() As String
            Get
                Return Me.strCompanyAddressLn2Field
            End Get
            Set
                Me.strCompanyAddressLn2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCompanyAddressLn3() As String
            Get
                Return Me.strCompanyAddressLn3Field
            End Get
            Set
                Me.strCompanyAddressLn3Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCompanyName() As String
            Get
                Return Me.strCompanyNameField
            End Get
            Set
                Me.strCompanyNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCountry() As String
            Get
                Return Me.strCountryField
            End Get
            Set
                Me.strCountryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A nil or absent element leaves this property as Nothing. Code that sends mail from it
        ''' must check for that first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strEmailID() As String
            Get
                Return Me.strEmailIDField
            End Get
            Set
                Me.strEmailIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The spelling here is strPinCode with a capital C, whereas other classes use strPincode.
        ''' Because element names are case-sensitive, the two spellings do not match each other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPinCode() As String
            Get
                Return Me.strPinCodeField
            End Get
            Set
                Me.strPinCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strState() As String
            Get
                Return Me.strStateField
            End Get
            Set
                Me.strStateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCountryCode() As String
            Get
                Return Me.strCountryCodeField
            End Get
            Set
                Me.strCountryCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This record pairs a count with single-valued industry text and date text, plus an extra
    ''' free-text slot, all flat in one element.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.dca21.com"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Form23CSrnNewReturnDDto
        
        ''' <summary>
        ''' The backing field's name ends in FieldField only because the property itself is called
        ''' strExtraField. Its content is unconstrained text.
        ''' </summary>
        Private strExtraFieldField As String
        
        Private iStatusField As Integer
        
        ''' <summary>
        ''' Nothing ties this count to strNameOfIndustry. A value of 3 can sit beside one name or
        ''' beside Nothing, and neither is checked.
        ''' </summary>
        Private noofIndustriesField As Integer
        
        Private strCAONumberField As String
        
        ''' <summary>
        ''' The date is kept as text, so no parsing or time-zone handling happens here. Any format
        ''' is accepted, and interpreting it is left to whoever reads the value.
        ''' </summary>
        Private strDateOfCostAuditField As String
        
        Private strNameOfIndustryField As String
        
        ''' <summary>
        ''' An unset value is written as a nil element named "strExtraField" rather than being
        ''' dropped from the output.
        ''' </summary>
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
        
        ''' <summary>
        ''' As an Integer without XmlElement, this is always written and accepts negative numbers.
        ''' An absent element reads as 0.
        ''' </summary>
        Public Property noofIndustries() As Integer
            Get
                Return Me.noofIndustriesField
            End Get
            Set
                Me.noofIndustriesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCAONumber() As String
            Get
                Return Me.strCAONumberField
            End Get
            Set
                Me.strCAONumberField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because this is a string, a malformed date passes deserialization silently and fails
        ''' only when some caller tries to parse it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDateOfCostAudit() As String
            Get
                Return Me.strDateOfCostAuditField
            End Get
            Set
                Me.strDateOfCostAuditField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only one industry name fits here. Several names would have to be packed into this one
        ''' string by convention, which the class does not define.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strNameOfIndustry() As String
            Get
                Return Me.strNameOfIndustryField
            End Get
            Set
                Me.strNameOfIndustryField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This is a company record mixing two Object-typed date slots, two Double amounts, a member
    ''' count and text address fields, plus status and identifier.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.dca21.com"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CompanyReturnDDto
        
        ''' <summary>
        ''' These dates are typed Object, so the runtime type of the stored value decides how they
        ''' serialize. The type system does not enforce that a date is stored.
        ''' </summary>
        Private dDateCommencementWindingUpField As Object
        
        Private dDateOfNidhiField As Object
        
        ''' <summary>
        ''' Amounts are Double, so they carry binary floating-point precision and default to 0 when
        ''' absent.
        ''' </summary>
        Private fAuthorizedCapitalField As Double
        
        Private fFaceValEquityShareField As Double
        
        ''' <summary>
        ''' The member count defaults to 0 and accepts any Integer, including negative values.
        ''' </summary>
        Private iNumberOfMembersField As Integer
        
        Private strCityField As String
        
        Private strCompanyAddressLn1Field As String
        
        Private strCompanyAddressLn2Field As String
        
        Private strCompanyAddressLn3Field As String
        
        Private strCompanyNameField As String
        
        Private strCountryField As String
        
        Private strNatureOfBusinessField As String
        
        Private strPinCodeField As String
        
        Private strStateField As String
        
        Private iStatusField As Integer
        
        Private strCountryCodeField As String
        
        Private strStateCodeField As String
        
        Private strCINField As String
        
        ''' <summary>
        ''' For an Object member, XmlSerializer writes an xsi:type for the runtime value: a DateTime
        ''' becomes xsi:type="xsd:dateTime", and Nothing becomes xsi:nil. On reading, a known
        ''' xsi:type rebuilds that type, but an element without one comes back as an XmlNode array,
        ''' not a date. Callers should test the type before casting. Assigning a type the serializer
        ''' was not told about makes serialization fail.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DDateCommencementWindingUp() As Object
            Get
                Return Me.dDateCommencementWindingUpField
            End Get
            Set
                Me.dDateCommencementWindingUpField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This follows the same Object rules as DDateCommencementWindingUp, so a DateTime, a
        ''' string or Nothing may come back depending on what the XML carried.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DDateOfNidhi() As Object
            Get
                Return Me.dDateOfNidhiField
            End Get
            Set
                Me.dDateOfNidhiField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Double is written as xs:double text: 1000000 becomes "1000000", NaN becomes "NaN" and
        ''' positive infinity becomes "INF". There is no nil form, so an unset value is written as
        ''' 0.
        ''' </summary>
        Public Property FAuthorizedCapital() As Double
            Get
                Return Me.fAuthorizedCapitalField
            End Get
            Set
                Me.fAuthorizedCapitalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is stored independently of FAuthorizedCapital, and no share count or ratio is
        ''' derived from the two.
        ''' </summary>
        Public Property FFaceValEquityShare() As Double
            Get
                Return Me.fFaceValEquityShareField
            End Get
            Set
                Me.fFaceValEquityShareField = value
            End Set
        End Property
        
        ''' <summary>
        ''' INumberOfMembers keeps its capital prefix in the element name, "INumberOfMembers", which
        ''' differs from the lowercase str-prefixed fields around it.
        ''' </summary>
        Public Property INumberOfMembers() As Integer
            Get
                Return Me.iNumberOfMembersField
            End Get
            Set
                Me.iNumberOfMembersField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCity() As String
            Get
                Return Me.strCityField
            End Get
            Set
                Me.strCityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCompanyAddressLn1() As String
            Get
                Return Me.strCompanyAddressLn1Field
            End Get
            Set
                Me.strCompanyAddressLn1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCompanyAddressLn2() As String
            Get
                Return Me.strCompanyAddressLn2Field
            End Get
            Set
                Me.strCompanyAddressLn2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCompanyAddressLn3() As String
            Get
                Return Me.strCompanyAddressLn3Field
            End Get
            Set
                Me.strCompanyAddressLn3Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCompanyName() As String
            Get
                Return Me.strCompanyNameField
            End Get
            Set
                Me.strCompanyNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCountry() As String
            Get
                Return Me.strCountryField
            End Get
            Set
                Me.strCountryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The nature of business is free text, with no code list behind it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strNatureOfBusiness() As String
            Get
                Return Me.strNatureOfBusinessField
            End Get
            Set
                Me.strNatureOfBusinessField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPinCode() As String
            Get
                Return Me.strPinCodeField
            End Get
            Set
                Me.strPinCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strState() As String
            Get
                Return Me.strStateField
            End Get
            Set
                Me.strStateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Here IStatus is declared between strState and strCountryCode, so that is where its
        ''' element appears in written XML, which differs from its position in the other classes.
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
        Public Property strCountryCode() As String
            Get
                Return Me.strCountryCodeField
            End Get
            Set
                Me.strCountryCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strStateCode() As String
            Get
                Return Me.strStateCodeField
            End Get
            Set
                Me.strStateCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' strCIN is declared last in this class, whereas ChrgHolderReturnDDto places it second, so
        ''' the same element appears in different positions across classes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCIN() As String
            Get
                Return Me.strCINField
            End Get
            Set
                Me.strCINField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This record describes one person by a single name string, an appointment date typed Object,
    ''' and an address with state and country names and codes.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.dca21.com"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReceiverManagerReturnDDto
        
        ''' <summary>
        ''' Like the other Object-typed dates, this holds whatever the deserializer produced for the
        ''' element, which may not be a DateTime.
        ''' </summary>
        Private dDateAppointmentField As Object
        
        Private strCityField As String
        
        Private strPersonNameField As String
        
        Private strPincodeField As String
        
        Private strStateField As String
        
        Private strAddressLn1Field As String
        
        Private strAddressLn2Field As String
        
        Private strAddressLn3Field As String
        
        Private iStatusField As Integer
        
        Private strStateCodeField As String
        
        Private strCountryField As String
        
        Private strCountryCodeField As String
        
        ''' <summary>
        ''' A Nothing value writes xsi:nil. A DateTime value writes xsi:type dateTime. Callers must
        ''' check the runtime type before treating the value as a date.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DDateAppointment() As Object
            Get
                Return Me.dDateAppointmentField
            End Get
            Set
                Me.dDateAppointmentField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCity() As String
            Get
                Return Me.strCityField
            End Get
            Set
                Me.strCityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The name is held in one string rather than split into surname and forename the way
        ''' AuthorisedPersonsReturnDDto does.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPersonName() As String
            Get
                Return Me.strPersonNameField
            End Get
            Set
                Me.strPersonNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPincode() As String
            Get
                Return Me.strPincodeField
            End Get
            Set
                Me.strPincodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strState() As String
            Get
                Return Me.strStateField
            End Get
            Set
                Me.strStateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strAddressLn1() As String
            Get
                Return Me.strAddressLn1Field
            End Get
            Set
                Me.strAddressLn1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strAddressLn2() As String
            Get
                Return Me.strAddressLn2Field
            End Get
            Set
                Me.strAddressLn2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strAddressLn3() As String
            Get
                Return Me.strAddressLn3Field
            End Get
            Set
                Me.strAddressLn3Field = value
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
        ''' The state code is stored next to strState, but the two are not cross-checked, so either
        ''' can be set without the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strStateCode() As String
            Get
                Return Me.strStateCodeField
            End Get
            Set
                Me.strStateCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCountry() As String
            Get
                Return Me.strCountryField
            End Get
            Set
                Me.strCountryField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCountryCode() As String
            Get
                Return Me.strCountryCodeField
            End Get
            Set
                Me.strCountryCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This is the only class with a different XmlType namespace from every other class here. When
    ''' nested inside FinancialParameterReturnDDto, its own child elements are qualified by this
    ''' namespace, not the wrapper's, so changing either namespace changes which incoming elements
    ''' are matched.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.common.messageinterface.business.mydca.dca21.com"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FinancialParamerDDto
        
        ''' <summary>
        ''' The class has sixteen Double fields, all stored as given. Nothing derives one from
        ''' another: setting FDomManufactured to 10, FDomSupply to 20 and FDomTraded to 30 still
        ''' leaves FDomesticTurnOver at 0 until it is assigned.
        ''' </summary>
        Private fDomesticTurnOverField As Double
        
        Private fDomManufacturedField As Double
        
        Private fDomSupplyField As Double
        
        Private fDomTradedField As Double
        
        Private fExportManufacturedField As Double
        
        Private fExportSupplyField As Double
        
        Private fExportTradedField As Double
        
        Private fExportTurnOverField As Double
        
        Private fIncomeTaxField As Double
        
        Private fMangRenumField As Double
        
        ''' <summary>
        ''' The sign is kept as it is given, so a loss can be sent as a negative number. Nothing
        ''' here reinterprets the value.
        ''' </summary>
        Private fNetProfitLossField As Double
        
        Private fPaidUpCaptField As Double
        
        Private fProfitLossAccField As Double
        
        Private fReserveSurplusField As Double
        
        Private fTotalIncomeField As Double
        
        Private fTotExpenditureField As Double
        
        ''' <summary>
        ''' The string fields that follow hold identifiers, status text and dates as plain text, and
        ''' none of them is parsed.
        ''' </summary>
        Private strSrnField As String
        
        Private strPymntStatusField As String
        
        ''' <summary>
        ''' The property for this field is AGMDt, with capitals, so its element name is "AGMDt", not
        ''' "aGMDt".
        ''' </summary>
        Private aGMDtField As String
        
        Private balSheetField As String
        
        Private filingDtField As String
        
        Private pymntValidityField As String
        
        ''' <summary>
        ''' yearEnd and yearStart are independent strings, and nothing checks that the start comes
        ''' before the end or that either one is a valid date.
        ''' </summary>
        Private yearEndField As String
        
        Private yearStartField As String
        
        ''' <summary>
        ''' Like the other fifteen Double properties, this has no XmlElement attribute, so it is
        ''' always written and reads back as 0 when the element is missing.
        ''' </summary>
        Public Property FDomesticTurnOver() As Double
            Get
                Return Me.fDomesticTurnOverField
            End Get
            Set
                Me.fDomesticTurnOverField = value
            End Set
        End Property
        
        Public Property FDomManufactured() As Double
            Get
                Return Me.fDomManufacturedField
            End Get
            Set
                Me.fDomManufacturedField = value
            End Set
        End Property
        
        Public Property FDomSupply() As Double
            Get
                Return Me.fDomSupplyField
            End Get
            Set
                Me.fDomSupplyField = value
            End Set
        End Property
        
        Public Property FDomTraded() As Double
            Get
                Return Me.fDomTradedField
            End Get
            Set
                Me.fDomTradedField = value
            End Set
        End Property
        
        Public Property FExportManufactured() As Double
            Get
                Return Me.fExportManufacturedField
            End Get
            Set
                Me.fExportManufacturedField = value
            End Set
        End Property
        
        Public Property FExportSupply() As Double
            Get
                Return Me.fExportSupplyField
            End Get
            Set
                Me.fExportSupplyField = value
            End Set
        End Property
        
        Public Property FExportTraded() As Double
            Get
                Return Me.fExportTradedField
            End Get
            Set
                Me.fExportTradedField = value
            End Set
        End Property
        
        Public Property FExportTurnOver() As Double
            Get
                Return Me.fExportTurnOverField
            End Get
            Set
                Me.fExportTurnOverField = value
            End Set
        End Property
        
        Public Property FIncomeTax() As Double
            Get
                Return Me.fIncomeTaxField
            End Get
            Set
                Me.fIncomeTaxField = value
            End Set
        End Property
        
        Public Property FMangRenum() As Double
            Get
                Return Me.fMangRenumField
            End Get
            Set
                Me.fMangRenumField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Positive, negative and zero values all round-trip unchanged. Only NaN and infinity take
        ''' the special text forms "NaN" and "INF".
        ''' </summary>
        Public Property FNetProfitLoss() As Double
            Get
                Return Me.fNetProfitLossField
            End Get
            Set
                Me.fNetProfitLossField = value
            End Set
        End Property
        
        Public Property FPaidUpCapt() As Double
            Get
                Return Me.fPaidUpCaptField
            End Get
            Set
                Me.fPaidUpCaptField = value
            End Set
        End Property
        
        Public Property FProfitLossAcc() As Double
            Get
                Return Me.fProfitLossAccField
            End Get
            Set
                Me.fProfitLossAccField = value
            End Set
        End Property
        
        Public Property FReserveSurplus() As Double
            Get
                Return Me.fReserveSurplusField
            End Get
            Set
                Me.fReserveSurplusField = value
            End Set
        End Property
        
        Public Property FTotalIncome() As Double
            Get
                Return Me.fTotalIncomeField
            End Get
            Set
                Me.fTotalIncomeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing compares this with FTotalIncome. A net figure, if one is needed, must be
        ''' computed by the caller.
        ''' </summary>
        Public Property FTotExpenditure() As Double
            Get
                Return Me.fTotExpenditureField
            End Get
            Set
                Me.fTotExpenditureField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value is carried as text under the element name "strSrn", and a nil element gives
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strSrn() As String
            Get
                Return Me.strSrnField
            End Get
            Set
                Me.strSrnField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPymntStatus() As String
            Get
                Return Me.strPymntStatusField
            End Get
            Set
                Me.strPymntStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any text is accepted, so the date format is whatever the sender used.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property AGMDt() As String
            Get
                Return Me.aGMDtField
            End Get
            Set
                Me.aGMDtField = value
            End Set
        End Property
        
        ''' <summary>
        ''' balSheet is a plain string, and no structure is defined for its content here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property balSheet() As String
            Get
                Return Me.balSheetField
            End Get
            Set
                Me.balSheetField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property filingDt() As String
            Get
                Return Me.filingDtField
            End Get
            Set
                Me.filingDtField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The validity is kept as text, so comparing it with today's date requires parsing it
        ''' first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pymntValidity() As String
            Get
                Return Me.pymntValidityField
            End Get
            Set
                Me.pymntValidityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property yearEnd() As String
            Get
                Return Me.yearEndField
            End Get
            Set
                Me.yearEndField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last element written for the type, following declaration order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property yearStart() As String
            Get
                Return Me.yearStartField
            End Get
            Set
                Me.yearStartField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This wrapper holds a status and three fixed slots, each of which can contain one
    ''' FinancialParamerDDto.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.dca21.com"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FinancialParameterReturnDDto
        
        ''' <summary>
        ''' All three slots start as Nothing. They are separate fields rather than an array, so
        ''' there is room for at most three entries and a fourth has nowhere to go.
        ''' </summary>
        Private objFinancialParamerDDto1Field As FinancialParamerDDto
        
        Private objFinancialParamerDDto2Field As FinancialParamerDDto
        
        Private objFinancialParamerDDto3Field As FinancialParamerDDto
        
        Private iStatusField As Integer
        
        ''' <summary>
        ''' Because IsNullable is set, an unset slot is still written as a nil element, so all three
        ''' slot elements always appear. A nil element reads back as Nothing, so callers must check
        ''' each slot before using its members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property objFinancialParamerDDto1() As FinancialParamerDDto
            Get
                ' The getter returns the stored object reference itself, so changes made through
                ' the returned object are visible through this wrapper too.
                Return Me.objFinancialParamerDDto1Field
            End Get
            Set
                Me.objFinancialParamerDDto1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property objFinancialParamerDDto2() As FinancialParamerDDto
            Get
                Return Me.objFinancialParamerDDto2Field
            End Get
            Set
                Me.objFinancialParamerDDto2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property objFinancialParamerDDto3() As FinancialParamerDDto
            Get
                Return Me.objFinancialParamerDDto3Field
            End Get
            Set
                Me.objFinancialParamerDDto3Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' The status sits beside the three slots and says nothing about which slots are filled.
        ''' Each slot must be checked for Nothing separately.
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
    
    ''' <summary>
    ''' This record carries a name, a single address string, a licence number, a flag held as text,
    ''' and a code, plus the status.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.dca21.com"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ProposedCompanyWithRocCodeReturnDDto
        
        ''' <summary>
        ''' The whole address is one string here, not three lines as in the other company classes,
        ''' so mapping between them needs an explicit join or split.
        ''' </summary>
        Private strCompanyAddressDetailsField As String
        
        Private strCompanyNameField As String
        
        Private strSec25LicenseNoField As String
        
        Private iStatusField As Integer
        
        ''' <summary>
        ''' The flag is a String, not a Boolean, so any text is accepted, and its meaning depends on
        ''' values agreed outside this class.
        ''' </summary>
        Private strPublicLtdFlagField As String
        
        ''' <summary>
        ''' The code is kept as opaque text, and an absent or nil element leaves it as Nothing.
        ''' </summary>
        Private strROCCodeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCompanyAddressDetails() As String
            Get
                Return Me.strCompanyAddressDetailsField
            End Get
            Set
                Me.strCompanyAddressDetailsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCompanyName() As String
            Get
                Return Me.strCompanyNameField
            End Get
            Set
                Me.strCompanyNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strSec25LicenseNo() As String
            Get
                Return Me.strSec25LicenseNoField
            End Get
            Set
                Me.strSec25LicenseNoField = value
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
        Public Property strPublicLtdFlag() As String
            Get
                Return Me.strPublicLtdFlagField
            End Get
            Set
                Me.strPublicLtdFlagField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strROCCode() As String
            Get
                Return Me.strROCCodeField
            End Get
            Set
                Me.strROCCodeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This record describes one payment: text identifiers and statuses, dates held as text, and
    ''' two Double amounts.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.dca21.com"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PymntDetailForSrnReturnDDto
        
        ''' <summary>
        ''' The code is stored as text, which keeps any leading zeros, and no length check is
        ''' applied.
        ''' </summary>
        Private strCodeMICRField As String
        
        Private strPaymentInstrumentField As String
        
        Private strPaymentModeField As String
        
        Private strPaymentRefNumField As String
        
        Private strPaymentStatusField As String
        
        Private strPaymentTypeField As String
        
        ''' <summary>
        ''' The payment and validity dates are strings, so ordering or comparing them needs parsing
        ''' first. Storing them performs no check at all.
        ''' </summary>
        Private paymentDateField As String
        
        Private validityDateField As String
        
        Private iStatusField As Integer
        
        ''' <summary>
        ''' amountPaid and miscFee are separate Doubles, and no total is computed. For example, 500
        ''' and 25 stay as two values that the caller must add.
        ''' </summary>
        Private amountPaidField As Double
        
        Private miscFeeField As Double
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCodeMICR() As String
            Get
                Return Me.strCodeMICRField
            End Get
            Set
                Me.strCodeMICRField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPaymentInstrument() As String
            Get
                Return Me.strPaymentInstrumentField
            End Get
            Set
                Me.strPaymentInstrumentField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPaymentMode() As String
            Get
                Return Me.strPaymentModeField
            End Get
            Set
                Me.strPaymentModeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPaymentRefNum() As String
            Get
                Return Me.strPaymentRefNumField
            End Get
            Set
                Me.strPaymentRefNumField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPaymentStatus() As String
            Get
                Return Me.strPaymentStatusField
            End Get
            Set
                Me.strPaymentStatusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPaymentType() As String
            Get
                Return Me.strPaymentTypeField
            End Get
            Set
                Me.strPaymentTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property paymentDate() As String
            Get
                Return Me.paymentDateField
            End Get
            Set
                Me.paymentDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property validityDate() As String
            Get
                Return Me.validityDateField
            End Get
            Set
                Me.validityDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Here IStatus comes after the text fields and before the amounts, which fixes its
        ''' position in the written XML for this class.
        ''' </summary>
        Public Property IStatus() As Integer
            Get
                Return Me.iStatusField
            End Get
            Set
                Me.iStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each amount is always written, so a payment with no value set still goes out as 0.
        ''' </summary>
        Public Property amountPaid() As Double
            Get
                Return Me.amountPaidField
            End Get
            Set
                Me.amountPaidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The fee defaults to 0 and accepts negative values, because nothing constrains it.
        ''' </summary>
        Public Property miscFee() As Double
            Get
                Return Me.miscFeeField
            End Get
            Set
                Me.miscFeeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This record pairs a company name with a date in text form and uses a status member named
    ''' "status" rather than "IStatus".
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.dca21.com"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AmalgamatedCompanyBlockReturnDDto
        
        Private strCompanyNameField As String
        
        ''' <summary>
        ''' The field name is statusField, and the element is written as "status" in lowercase. Code
        ''' that reads IStatus from other classes will not find it under that name here.
        ''' </summary>
        Private statusField As Integer
        
        ''' <summary>
        ''' The date is text, and nothing validates or parses it.
        ''' </summary>
        Private strAmalDateField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCompanyName() As String
            Get
                Return Me.strCompanyNameField
            End Get
            Set
                Me.strCompanyNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This Integer is always written and reads back as 0 when the element is missing, just
        ''' like IStatus elsewhere.
        ''' </summary>
        Public Property status() As Integer
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strAmalDate() As String
            Get
                Return Me.strAmalDateField
            End Get
            Set
                Me.strAmalDateField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This is the smallest record, holding a single name and a status.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.dca21.com"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CompanyBlockReturnName1AtDDto
        
        ''' <summary>
        ''' The name is free text, and a nil element reads back as Nothing.
        ''' </summary>
        Private strNameField As String
        
        Private statusField As Integer
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strName() As String
            Get
                Return Me.strNameField
            End Get
            Set
                Me.strNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The lowercase "status" element name matches AmalgamatedCompanyBlockReturnDDto but not
        ''' the IStatus used by the other classes.
        ''' </summary>
        Public Property status() As Integer
            Get
                Return Me.statusField
            End Get
            Set
                ' The setter stores any Integer without checking its range, so the meaning of each
                ' value is set by whoever produces or consumes this record.
                Me.statusField = value
            End Set
        End Property
    End Class
    
End Namespace
