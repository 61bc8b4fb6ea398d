' Defines five data-carrier classes that XmlSerializer maps to and from XML elements in one shared
' XML namespace. Each class holds private backing fields exposed through public get/set properties
' that contain no logic, so values pass through unchanged in both directions. String and Object
' members are marked nullable, so a Nothing value travels as an explicit nil element. Integer and
' Double members are value types: they are always written, and they default to zero when the
' element is missing on read. The classes do not reference one another, and each is filled either
' by deserialization or by calling code setting properties before serialization.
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
    Partial Public Class Form2P1DtlsReturnDDto
        
        ''' <summary>
        ''' Form2P1DtlsReturnDDto carries a person's details and one postal address. It has the same
        ''' members as Form1ADtlsReturnDDto plus separate middle-name and last-name fields, so code
        ''' copying between the two must decide what to do with those two extra values. The date of
        ''' birth is kept as raw text: nothing here parses or checks its format, so callers receive
        ''' exactly the string that was read.
        ''' </summary>
        Private dobField As String
        
        ''' <summary>
        ''' Because this is an Integer, a missing status element reads back as 0, while an element
        ''' whose text is not a valid whole number, such as an empty element, makes deserialization
        ''' throw instead. A 0 therefore cannot tell a real zero status from an absent one.
        ''' </summary>
        Private statusField As Integer
        
        ''' <summary>
        ''' The three address lines are separate strings, and the XML element names are the property
        ''' names. Renaming a property therefore changes the XML the class reads and writes, even
        ''' though the field name stays the same.
        ''' </summary>
        Private strAddress1Field As String
        
        Private strAddress2Field As String
        
        Private strAddress3Field As String
        
        Private strCityField As String
        
        Private strCountryField As String
        
        Private strFathNameField As String
        
        Private strNameField As String
        
        Private strMiddleNameField As String
        
        Private strLastNameField As String
        
        Private strNationalityField As String
        
        Private strPINField As String
        
        Private strStateField As String
        
        Private strCountryCodeField As String
        
        ''' <summary>
        ''' With IsNullable set to true, a Nothing value is written as an empty element flagged
        ''' xsi:nil="true" rather than being left out. On read, a nil element gives Nothing, but an
        ''' empty element without the flag gives an empty string, so callers may see either for "no
        ''' value".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dob() As String
            Get
                ' Getters return the stored string as is, and setters store whatever is passed,
                ' including Nothing or an empty string. Any trimming or validation has to happen
                ' in calling code.
                Return Me.dobField
            End Get
            Set
                Me.dobField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property has no XmlElement nullable attribute because an Integer cannot be Nothing,
        ''' so XmlSerializer emits a status element on every write.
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
        Public Property strAddress1() As String
            Get
                Return Me.strAddress1Field
            End Get
            Set
                Me.strAddress1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strAddress2() As String
            Get
                Return Me.strAddress2Field
            End Get
            Set
                Me.strAddress2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strAddress3() As String
            Get
                Return Me.strAddress3Field
            End Get
            Set
                Me.strAddress3Field = value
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
        Public Property strCountry() As String
            Get
                Return Me.strCountryField
            End Get
            Set
                Me.strCountryField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFathName() As String
            Get
                Return Me.strFathNameField
            End Get
            Set
                Me.strFathNameField = value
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
        
        ''' <summary>
        ''' Of the five classes here, only this one carries strMiddleName and strLastName. The name
        ''' is therefore split across three properties here, while Form1ADtlsReturnDDto keeps a
        ''' single strName.
        ''' </summary>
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
        Public Property strLastName() As String
            Get
                Return Me.strLastNameField
            End Get
            Set
                Me.strLastNameField = value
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
        
        ''' <summary>
        ''' Keeping strPIN as a string preserves leading zeros and any non-digit characters exactly.
        ''' Converting it to a number would lose them; for example, "012345" would become 12345.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPIN() As String
            Get
                Return Me.strPINField
            End Get
            Set
                Me.strPINField = value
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
        ''' strCountryCode sits alongside strCountry, and nothing in the class keeps the two
        ''' consistent. A code and a name set independently can therefore disagree.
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
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.dca21.com")>  _
    Partial Public Class RefundSrnReturnDDto
        
        ''' <summary>
        ''' RefundSrnReturnDDto holds three dates as plain strings, kept verbatim and never
        ''' compared, so no ordering between deposit, filing and status dates is enforced. The
        ''' private fields start with a lower-case d, but the properties start with an upper-case D,
        ''' and the XML element takes the property spelling.
        ''' </summary>
        Private dDateOfDepositField As String
        
        Private dDateOfFilingField As String
        
        Private dDateofStatusField As String
        
        ''' <summary>
        ''' The fee total is a binary Double, so some decimal amounts cannot be stored exactly. For
        ''' example, adding 0.1 and 0.2 gives 0.30000000000000004 rather than 0.3, so comparisons of
        ''' totals need a tolerance or a conversion to Decimal. XmlSerializer writes it in
        ''' invariant-culture form, so the decimal separator is always a period whatever the machine
        ''' locale.
        ''' </summary>
        Private fTotalAmtOfFeesField As Double
        
        ''' <summary>
        ''' Like the status members in the other classes, this Integer is always emitted and reads
        ''' back as 0 when its element is absent.
        ''' </summary>
        Private iStatusField As Integer
        
        Private strModeOfPaymentField As String
        
        Private strServiceDescField As String
        
        ''' <summary>
        ''' strStatusOfSRN is a textual status kept next to the numeric IStatus. No code here
        ''' derives one from the other, so they can be set to values that do not correspond.
        ''' </summary>
        Private strStatusOfSRNField As String
        
        ''' <summary>
        ''' Because the element name follows the property, this value appears in XML as
        ''' DDateOfDeposit, not dDateOfDeposit. Matching incoming XML is case-sensitive, so an
        ''' element spelled with a lower-case d would be ignored.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DDateOfDeposit() As String
            Get
                Return Me.dDateOfDepositField
            End Get
            Set
                Me.dDateOfDepositField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DDateOfFiling() As String
            Get
                Return Me.dDateOfFilingField
            End Get
            Set
                Me.dDateOfFilingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DDateofStatus() As String
            Get
                Return Me.dDateofStatusField
            End Get
            Set
                Me.dDateofStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' There is no nullable attribute here because a Double cannot be Nothing. A missing
        ''' element reads back as 0.0, so a true zero total and an absent total look the same.
        ''' </summary>
        Public Property FTotalAmtOfFees() As Double
            Get
                Return Me.fTotalAmtOfFeesField
            End Get
            Set
                Me.fTotalAmtOfFeesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IStatus follows the same Integer rules as status. Non-numeric element text causes
        ''' deserialization to fail rather than producing a default.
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
        Public Property strModeOfPayment() As String
            Get
                Return Me.strModeOfPaymentField
            End Get
            Set
                Me.strModeOfPaymentField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strServiceDesc() As String
            Get
                Return Me.strServiceDescField
            End Get
            Set
                Me.strServiceDescField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strStatusOfSRN() As String
            Get
                Return Me.strStatusOfSRNField
            End Get
            Set
                Me.strStatusOfSRNField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.dca21.com")>  _
    Partial Public Class Form1ADtlsReturnDDto
        
        ''' <summary>
        ''' Form1ADtlsReturnDDto has the same layout as Form2P1DtlsReturnDDto minus the middle and
        ''' last names. The two classes share no base type, so a change to a field in one does not
        ''' carry over to the other.
        ''' </summary>
        Private dobField As String
        
        Private statusField As Integer
        
        Private strAddress1Field As String
        
        Private strAddress2Field As String
        
        Private strAddress3Field As String
        
        Private strCityField As String
        
        Private strCountryField As String
        
        Private strFathNameField As String
        
        Private strNameField As String
        
        Private strNationalityField As String
        
        Private strPINField As String
        
        Private strStateField As String
        
        Private strCountryCodeField As String
        
        ''' <summary>
        ''' dob is kept as raw text with no date parsing. Whatever format arrives is returned
        ''' unchanged, and an unparseable value is only detected by whatever later code tries to
        ''' convert it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dob() As String
            Get
                Return Me.dobField
            End Get
            Set
                Me.dobField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An Integer with no nullable attribute, so it is always written and defaults to 0 when
        ''' missing on read.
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
        Public Property strAddress1() As String
            Get
                Return Me.strAddress1Field
            End Get
            Set
                Me.strAddress1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strAddress2() As String
            Get
                Return Me.strAddress2Field
            End Get
            Set
                Me.strAddress2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strAddress3() As String
            Get
                Return Me.strAddress3Field
            End Get
            Set
                Me.strAddress3Field = value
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
        Public Property strCountry() As String
            Get
                Return Me.strCountryField
            End Get
            Set
                Me.strCountryField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFathName() As String
            Get
                Return Me.strFathNameField
            End Get
            Set
                Me.strFathNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The person's name is a single string in this class, with no separate middle or last name
        ''' members.
        ''' </summary>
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
        Public Property strNationality() As String
            Get
                Return Me.strNationalityField
            End Get
            Set
                Me.strNationalityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPIN() As String
            Get
                Return Me.strPINField
            End Get
            Set
                Me.strPINField = value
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.dca21.com")>  _
    Partial Public Class ResolutionReturnDDto
        
        ''' <summary>
        ''' ResolutionReturnDDto types its two dates as Object. XmlSerializer therefore writes each
        ''' value with an xsi:type attribute naming its runtime type, such as a string or a
        ''' dateTime. On read, an element with a recognised xsi:type comes back as that type, while
        ''' one without it comes back as an array of XML nodes rather than text. Callers must check
        ''' the runtime type before converting.
        ''' </summary>
        Private dDateFilingForm23Field As Object
        
        Private dDatePassingResolutionField As Object
        
        ''' <summary>
        ''' Unlike the two Object dates, the status is a value type, so it is always present after
        ''' deserialization, defaulting to 0.
        ''' </summary>
        Private iStatusField As Integer
        
        ''' <summary>
        ''' Under Option Strict Off, these Object values can be assigned to typed variables without
        ''' an explicit cast. A value of the wrong runtime type then fails with an
        ''' InvalidCastException at run time rather than being caught at compile time.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DDateFilingForm23() As Object
            Get
                Return Me.dDateFilingForm23Field
            End Get
            Set
                Me.dDateFilingForm23Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DDatePassingResolution() As Object
            Get
                Return Me.dDatePassingResolutionField
            End Get
            Set
                Me.dDatePassingResolutionField = value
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.dca21.com")>  _
    Partial Public Class CompanyBlockReturnAddressDtls
        
        ''' <summary>
        ''' CompanyBlockReturnAddressDtls holds a status and the company name, then two parallel
        ''' address groups prefixed Prem and Pres. Each group has three lines, city, country and
        ''' state codes, a pincode and an e-mail id. Personal fields and a fax number follow.
        ''' Nothing here keeps the two groups in step.
        ''' </summary>
        Private statusField As Integer
        
        Private strCmpyNameField As String
        
        Private strPremAddressLine1Field As String
        
        Private strPremAddressLine2Field As String
        
        Private strPremAddressLine3Field As String
        
        Private strPremCityCodeField As String
        
        Private strPremCountryCodeField As String
        
        Private strPremPincodeField As String
        
        Private strPremStateCodeField As String
        
        Private strPresAddressLine1Field As String
        
        Private strPresAddressLine2Field As String
        
        Private strPresAddressLine3Field As String
        
        Private strPresCityCodeField As String
        
        Private strPresCountryCodeField As String
        
        Private strPresPincodeField As String
        
        Private strPresStateCodeField As String
        
        ''' <summary>
        ''' strPrstPrmtAddSame is stored as free text. The class neither compares the two address
        ''' groups nor copies one into the other based on it, so both groups are always kept exactly
        ''' as given.
        ''' </summary>
        Private strPrstPrmtAddSameField As String
        
        ''' <summary>
        ''' Only one fax number is held, not one per address group.
        ''' </summary>
        Private strFaxField As String
        
        Private strPremEmailIdField As String
        
        Private strPresEmailIdField As String
        
        Private strFatherorHusbFullNameField As String
        
        Private strNationalityField As String
        
        Private strVoterIdCardNumberField As String
        
        ''' <summary>
        ''' The date of birth is kept as raw text. Its property name differs from the dob used in
        ''' the form classes, so code mapping between them must pair the fields explicitly.
        ''' </summary>
        Private strDateofBirthField As String
        
        ''' <summary>
        ''' This Integer property has no nullable attribute, so status is always serialized, and an
        ''' absent element leaves it at 0.
        ''' </summary>
        Public Property status() As Integer
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because the class is marked Serializable, binary-style serialization stores the private
        ''' field names rather than these property names. Renaming a field changes that stored form
        ''' even when the XML form stays the same.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCmpyName() As String
            Get
                Return Me.strCmpyNameField
            End Get
            Set
                Me.strCmpyNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property starts the Prem address group. Its three lines are independent strings
        ''' with no rule that a later line is empty when an earlier one is.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPremAddressLine1() As String
            Get
                Return Me.strPremAddressLine1Field
            End Get
            Set
                Me.strPremAddressLine1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPremAddressLine2() As String
            Get
                Return Me.strPremAddressLine2Field
            End Get
            Set
                Me.strPremAddressLine2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPremAddressLine3() As String
            Get
                Return Me.strPremAddressLine3Field
            End Get
            Set
                Me.strPremAddressLine3Field = value
            End Set
        End Property
        
        ''' <summary>
        ''' The city, country and state values are held as codes in string form. No lookup or check
        ''' against a list happens here, so any text is accepted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPremCityCode() As String
            Get
                Return Me.strPremCityCodeField
            End Get
            Set
                Me.strPremCityCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPremCountryCode() As String
            Get
                Return Me.strPremCountryCodeField
            End Get
            Set
                Me.strPremCountryCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Keeping the pincode as a string keeps leading zeros; converting "012345" to a number
        ''' would give 12345.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPremPincode() As String
            Get
                Return Me.strPremPincodeField
            End Get
            Set
                Me.strPremPincodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPremStateCode() As String
            Get
                Return Me.strPremStateCodeField
            End Get
            Set
                Me.strPremStateCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property starts the Pres address group, which mirrors the Prem group field for
        ''' field. A new field added to one group must be added to the other to keep them parallel.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPresAddressLine1() As String
            Get
                Return Me.strPresAddressLine1Field
            End Get
            Set
                Me.strPresAddressLine1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPresAddressLine2() As String
            Get
                Return Me.strPresAddressLine2Field
            End Get
            Set
                Me.strPresAddressLine2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPresAddressLine3() As String
            Get
                Return Me.strPresAddressLine3Field
            End Get
            Set
                Me.strPresAddressLine3Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPresCityCode() As String
            Get
                Return Me.strPresCityCodeField
            End Get
            Set
                Me.strPresCityCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPresCountryCode() As String
            Get
                Return Me.strPresCountryCodeField
            End Get
            Set
                Me.strPresCountryCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPresPincode() As String
            Get
                Return Me.strPresPincodeField
            End Get
            Set
                Me.strPresPincodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPresStateCode() As String
            Get
                Return Me.strPresStateCodeField
            End Get
            Set
                Me.strPresStateCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPrstPrmtAddSame() As String
            Get
                Return Me.strPrstPrmtAddSameField
            End Get
            Set
                Me.strPrstPrmtAddSameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFax() As String
            Get
                Return Me.strFaxField
            End Get
            Set
                Me.strFaxField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each address group has its own e-mail id, and no format check is applied. Malformed or
        ''' empty values are stored unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPremEmailId() As String
            Get
                Return Me.strPremEmailIdField
            End Get
            Set
                Me.strPremEmailIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPresEmailId() As String
            Get
                Return Me.strPresEmailIdField
            End Get
            Set
                Me.strPresEmailIdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A single free-text name field with no split into parts.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFatherorHusbFullName() As String
            Get
                Return Me.strFatherorHusbFullNameField
            End Get
            Set
                Me.strFatherorHusbFullNameField = value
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
        
        ''' <summary>
        ''' The voter id number is stored as a string, so leading zeros and letters survive
        ''' unchanged through serialization.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strVoterIdCardNumber() As String
            Get
                Return Me.strVoterIdCardNumberField
            End Get
            Set
                Me.strVoterIdCardNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDateofBirth() As String
            Get
                ' Like every accessor in these classes, this getter is marked DebuggerStepThrough
                ' through the class attribute, so stepping through code with a debugger skips over
                ' it.
                Return Me.strDateofBirthField
            End Get
            Set
                Me.strDateofBirthField = value
            End Set
        End Property
    End Class
    
End Namespace
