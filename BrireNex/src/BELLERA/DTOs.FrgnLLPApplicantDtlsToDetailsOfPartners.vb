Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BELLERA
    
    ''' <summary>
    ''' Data record for one foreign applicant. The XmlType namespace must match the service schema
    ''' exactly. Under another namespace the serializer stops recognising the elements, and every
    ''' property keeps its default. Public property names, not the private field names, become the
    ''' element names, so renaming a property changes the wire format.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.llp.dca21.com")>  _
    Public Class FrgnLLPApplicantDtlsReturnDDto
        
        ''' <summary>
        ''' Because of the Serializable attribute, binary serialization stores these private fields
        ''' under their names. Renaming a field breaks reading data that was stored under the old
        ''' name.
        ''' </summary>
        Private dobField As String
        
        ''' <summary>
        ''' The class declares no constructor, so VB supplies a public parameterless one, which
        ''' XmlSerializer needs in order to create instances. Adding a constructor that takes
        ''' arguments, without also keeping a parameterless one, makes building a serializer for
        ''' this type fail. On a new instance this Integer starts at 0, so a record built in code
        ''' and serialized without setting IStatus sends 0.
        ''' </summary>
        Private iStatusField As Integer
        
        ''' <summary>
        ''' Every String field starts as Nothing on a new instance, and the IsNullable properties
        ''' write Nothing as an element marked xsi:nil rather than as an empty element. A caller
        ''' that wants an empty element on the wire must set String.Empty. The two round-trip
        ''' differently: Nothing comes back as Nothing, and an empty string comes back as an empty
        ''' string.
        ''' </summary>
        Private strDesignationField As String
        
        ''' <summary>
        ''' strFatherName and the three strFathr fields below are stored separately. No property
        ''' builds the full name from the parts or splits it into them. Setting strFathrFirstName
        ''' leaves strFatherName unchanged, so a record can carry a full name and parts that
        ''' disagree.
        ''' </summary>
        Private strFatherNameField As String
        
        Private strFathrFirstNameField As String
        
        Private strFathrLastNameField As String
        
        Private strFathrMiddleNameField As String
        
        Private strFirstNameField As String
        
        ''' <summary>
        ''' Held as text, with no format or length check on set or on read. Whatever casing and
        ''' spacing arrives is kept, so two values that differ only in case or by a trailing space
        ''' compare unequal under an ordinary string comparison.
        ''' </summary>
        Private strInTaxPANField As String
        
        Private strLastNameField As String
        
        Private strMiddleNameField As String
        
        Private strNameField As String
        
        Private strNationalityField As String
        
        Private strNationalityOfOriginField As String
        
        Private strPassportNoField As String
        
        Private strPermAddressField As String
        
        Private strPermAddressLine1Field As String
        
        Private strPermAddressLine2Field As String
        
        Private strPermCityField As String
        
        Private strPermCountryField As String
        
        Private strPermCountryCodeField As String
        
        Private strPermDistrictField As String
        
        Private strPermEmailField As String
        
        Private strPermFaxField As String
        
        Private strPermMobileField As String
        
        Private strPermPhoneField As String
        
        Private strPermPincodeField As String
        
        Private strPermStateField As String
        
        Private strPermStateCodeField As String
        
        Private strPrestAddressField As String
        
        Private strPrestAddressLine1Field As String
        
        Private strPrestAddressLine2Field As String
        
        Private strPrestCityField As String
        
        Private strPrestCountryField As String
        
        Private strPrestCountryCodeField As String
        
        Private strPrestDistrictField As String
        
        Private strPrestEmailField As String
        
        Private strPrestFaxField As String
        
        Private strPrestMobileField As String
        
        Private strPrestPhoneField As String
        
        Private strPrestPincodeField As String
        
        Private strPrestStateField As String
        
        Private strPrestStateCodeField As String
        
        Private strVoterIdCardNoField As String
        
        ''' <summary>
        ''' A plain string. Nothing in this class compares it against a fixed set of values or uses
        ''' it to choose between the strPerm and strPrest groups. Any such choice, and what to do
        ''' with Nothing or an unexpected value, rests with the code reading the record.
        ''' </summary>
        Private strWthrPrestOrPermField As String
        
        ''' <summary>
        ''' The five tempVariable fields are ordinary strings that serialize under their property
        ''' names like every other member. This class gives them no meaning and no check. Removing
        ''' or renaming one changes the set of elements a peer sees, as well as the stored binary
        ''' data.
        ''' </summary>
        Private tempVariable1Field As String
        
        Private tempVariable2Field As String
        
        Private tempVariable3Field As String
        
        Private tempVariable4Field As String
        
        Private tempVariable5Field As String
        
        ''' <summary>
        ''' Date of birth is carried as plain text, so no date parsing or format check happens here.
        ''' Callers get whatever string the service sent. IsNullable makes a Nothing value go out as
        ''' an element marked xsi:nil instead of being left out. A nil element reads back as
        ''' Nothing, and so does an absent one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dob() As String
            Get
                ' The class carries DebuggerStepThrough, so stepping into this getter in the
                ' debugger passes over it. The getter returns the stored reference with no
                ' defaulting, so a caller must guard calls such as dob.Length or dob.Trim against
                ' Nothing.
                Return Me.dobField
            End Get
            Set
                ' The setter takes any text. A value such as "31/02/2000" is kept and sent
                ' unchanged, because no date parsing happens here. Any check for a real date
                ' belongs to the caller.
                Me.dobField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The element name is the property name "IStatus", not the field name. Integer properties
        ''' carry no IsNullable attribute and cannot hold Nothing, so the element is always written.
        ''' If a response lacks it, the value stays 0, which cannot be told apart from a status of 0
        ''' sent by the service.
        ''' </summary>
        Public Property IStatus() As Integer
            Get
                ' Element names match case-sensitively. An incoming element spelled iStatus
                ' instead of IStatus is not mapped to this property and is skipped as unknown. The
                ' value then stays at 0 and no error is raised.
                Return Me.iStatusField
            End Get
            Set
                ' Any Int32, negative values included, is stored and later written. There is no
                ' range or known-value check, so the meaning of a given status lies wholly with
                ' the service and the callers.
                Me.iStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable only governs how Nothing is written and read. It does not make the element
        ''' required, so a response that omits strDesignation still deserializes and leaves the
        ''' property Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDesignation() As String
            Get
                Return Me.strDesignationField
            End Get
            Set
                Me.strDesignationField = value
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
        
        ''' <summary>
        ''' The element name is taken exactly from the property name, spelling included. Changing
        ''' the spelling of strFathrFirstName here would stop responses that use the current element
        ''' name from filling it, and the value would silently stay Nothing. The same holds for
        ''' strFathrMiddleName and strFathrLastName.
        ''' </summary>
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
        
        ''' <summary>
        ''' strFirstName, strMiddleName, strLastName and strName are four separate values. A blank
        ''' strMiddleName does not shift the others, and strName is not recomputed when the parts
        ''' change, so display code must choose which source to use.
        ''' </summary>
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
        Public Property strName() As String
            Get
                Return Me.strNameField
            End Get
            Set
                Me.strNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' strNationality and strNationalityOfOrigin are kept apart and may hold different text.
        ''' When one is Nothing, the class does not fall back to the other.
        ''' </summary>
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
        Public Property strNationalityOfOrigin() As String
            Get
                Return Me.strNationalityOfOriginField
            End Get
            Set
                Me.strNationalityOfOriginField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like every string member here, a value holding characters such as &lt; or &amp; is
        ''' escaped by the XML writer on output and unescaped on reading. Callers set and get the
        ''' plain text and must not escape it themselves. Escaping it first would send the escape
        ''' sequence twice, so "&amp;amp;" would go out as "&amp;amp;amp;".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPassportNo() As String
            Get
                Return Me.strPassportNoField
            End Get
            Set
                Me.strPassportNoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The combined address and its separate lines are independent properties. Nothing in this
        ''' class keeps strPermAddress in step with strPermAddressLine1 and strPermAddressLine2, so
        ''' a form filled from one may differ from a form filled from the other. The same holds for
        ''' the present address properties below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPermAddress() As String
            Get
                Return Me.strPermAddressField
            End Get
            Set
                Me.strPermAddressField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The two line properties are written as separate elements, Line1 before Line2, following
        ''' declaration order. On reading, the serializer matches elements by name, so a response
        ''' that sends them in the other order still fills both.
        ''' </summary>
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
        
        ''' <summary>
        ''' strPermCountry and strPermCountryCode are independent. Setting one does not look up or
        ''' clear the other, so a record can carry a country name and a code that disagree, and code
        ''' that needs both must check both.
        ''' </summary>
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
        Public Property strPermCountryCode() As String
            Get
                Return Me.strPermCountryCodeField
            End Get
            Set
                Me.strPermCountryCodeField = value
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
        
        ''' <summary>
        ''' No format check happens on set or on read. An address with spaces, or one without an @,
        ''' passes through unchanged in both directions.
        ''' </summary>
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
        
        ''' <summary>
        ''' Pincode, phone, mobile and fax are strings, so leading zeros and any separators arrive
        ''' as the service sent them. Converting them to numbers would drop a leading zero, for
        ''' example "011" becomes 11.
        ''' </summary>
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
        
        ''' <summary>
        ''' As with the country pair, strPermState and strPermStateCode are stored separately, and
        ''' no lookup ties the code to the name.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPermStateCode() As String
            Get
                Return Me.strPermStateCodeField
            End Get
            Set
                Me.strPermStateCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Present and permanent addresses are separate groups of properties. Which group a form
        ''' should use is not decided by this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPrestAddress() As String
            Get
                Return Me.strPrestAddressField
            End Get
            Set
                Me.strPrestAddressField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shaped like strPermAddressLine1 but sharing no storage with it. Copying one address
        ''' group into the other has to be done property by property by the caller. Assigning one
        ''' property leaves its counterpart in the other group as it was.
        ''' </summary>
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
        
        ''' <summary>
        ''' strPrestCountry and strPrestCountryCode follow the same rule as their strPerm
        ''' counterparts. They are two independent strings with no lookup between them.
        ''' </summary>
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
        Public Property strPrestCountryCode() As String
            Get
                Return Me.strPrestCountryCodeField
            End Get
            Set
                Me.strPrestCountryCodeField = value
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
        
        ''' <summary>
        ''' Kept as text, as strPermPincode is. Comparing the two groups' values is a string
        ''' comparison, so "12345" and " 12345" differ, and the caller must trim or normalise both
        ''' before deciding that two codes match.
        ''' </summary>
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
        Public Property strPrestStateCode() As String
            Get
                Return Me.strPrestStateCodeField
            End Get
            Set
                Me.strPrestStateCodeField = value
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
        Public Property strWthrPrestOrPerm() As String
            Get
                Return Me.strWthrPrestOrPermField
            End Get
            Set
                Me.strWthrPrestOrPermField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Declared after every other member, so the five tempVariable elements are written last,
        ''' in the order 1 to 5. A new property added below them would be written after
        ''' tempVariable5, and one added elsewhere shifts every element that follows it.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tempVariable4() As String
            Get
                Return Me.tempVariable4Field
            End Get
            Set
                Me.tempVariable4Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tempVariable5() As String
            Get
                Return Me.tempVariable5Field
            End Get
            Set
                Me.tempVariable5Field = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Base record for a company or LLP lookup. XmlInclude lets the serializer accept an element
    ''' whose xsi:type names LLPCINLLPINDetailsReturnSCDDto. Code that expects this base type may
    ''' therefore receive a derived instance, and it must test the type before reading
    ''' isSmallCompany. Without the XmlInclude, a response carrying that xsi:type cannot be
    ''' deserialized into this type.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(LLPCINLLPINDetailsReturnSCDDto)),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.llp.dca21.com")>  _
    Public Class LLPCINLLPINDetailsReturnDDto
        
        ''' <summary>
        ''' The dates are Nullable(Of Date), so Nothing means the element was absent or marked
        ''' xsi:nil. A present value is read as xs:dateTime by the serializer, and text it cannot
        ''' parse makes deserialization of the whole record throw.
        ''' </summary>
        Private dDateCommencementWindingUpField As System.Nullable(Of Date)
        
        Private dDateOfNidhiField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' A set value is written in xs:dateTime form, time of day included, even when only the
        ''' date matters. Callers comparing dates from this record should compare the Date part of
        ''' each value, so that a time component does not make equal days unequal.
        ''' </summary>
        Private dIncorporationDateField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Starts as Nothing, and a response that carries IStatus but no errStatus element leaves
        ''' it Nothing. An empty element reads back as an empty string instead. Code testing for an
        ''' error message should therefore treat Nothing and an empty string alike, for example with
        ''' String.IsNullOrEmpty.
        ''' </summary>
        Private errStatusField As String
        
        ''' <summary>
        ''' The capital amounts are Double. Whole sums above 2^53 are not all representable:
        ''' 9007199254740993 reads back as 9007199254740992. An absent element leaves 0, the same as
        ''' a sent zero.
        ''' </summary>
        Private fAuthorizedCapitalField As Double
        
        ''' <summary>
        ''' The Double values are read by XmlConvert, which is culture-invariant and strict. "10.5"
        ''' parses the same under any server culture, while "10,5" or "1,000" fails. That failure
        ''' makes the whole Deserialize call throw, so every other field of the record is lost too.
        ''' </summary>
        Private fFaceValEquityShareField As Double
        
        ''' <summary>
        ''' FPaidupCapital and FAuthorizedCapital are separate Doubles with no check between them.
        ''' Binary floating point also makes decimal sums inexact: 0.1 plus 0.2 gives
        ''' 0.30000000000000004. Money arithmetic on these values should therefore round the result
        ''' or convert to Decimal first.
        ''' </summary>
        Private fPaidupCapitalField As Double
        
        ''' <summary>
        ''' The director and member counts are Integer. A missing element reads as 0, so a count of
        ''' 0 does not prove the service reported none.
        ''' </summary>
        Private iNumberOfDirectorsField As Integer
        
        ''' <summary>
        ''' The setter and the reader both accept negative counts. "-1" parses and is stored, so
        ''' nothing here rejects an impossible member or director count.
        ''' </summary>
        Private iNumberOfMembersField As Integer
        
        ''' <summary>
        ''' This field backs an element that is also named IStatus in the applicant record, yet the
        ''' two classes share no base type. Code handling both must read each type's IStatus
        ''' separately, and a helper typed for one cannot take the other.
        ''' </summary>
        Private iStatusField As Integer
        
        Private strCityField As String
        
        ''' <summary>
        ''' strCompanyAddress and the three Ln fields are unrelated in code. This record has three
        ''' address lines while the applicant record has two, so address-formatting code shared
        ''' between them cannot assume one layout.
        ''' </summary>
        Private strCompanyAddressField As String
        
        Private strCompanyAddressLn1Field As String
        
        Private strCompanyAddressLn2Field As String
        
        Private strCompanyAddressLn3Field As String
        
        Private strCompanyCategoryField As String
        
        Private strCompanyClassField As String
        
        Private strCompanyCuidField As String
        
        Private strCompanyNameField As String
        
        Private strCompanyStatusField As String
        
        Private strCompanyTypeField As String
        
        Private strCountryField As String
        
        Private strCountryCodeField As String
        
        Private strDistrictField As String
        
        Private strEmailField As String
        
        Private strFaxField As String
        
        ''' <summary>
        ''' Kept as a String rather than a Boolean, so any text the service sends is accepted. Code
        ''' that branches on it must decide how to treat values it does not expect, including
        ''' Nothing and differences in case. strIsCertIssued and strSharedCapitalFlag work the same
        ''' way.
        ''' </summary>
        Private strForeignCompanyIndField As String
        
        Private strIncorporationCmpnyNameField As String
        
        Private strIsCertIssuedField As String
        
        Private strNatureOfBusinessField As String
        
        Private strPhoneField As String
        
        Private strPinCodeField As String
        
        Private strROCCodeField As String
        
        Private strSec25LicNoField As String
        
        Private strSharedCapitalFlagField As String
        
        Private strStateField As String
        
        Private strStateCodeField As String
        
        Private strSubCategoryField As String
        
        ''' <summary>
        ''' Stored as text, so leading zeros and letters in the identifier are kept exactly as
        ''' received. A numeric type would not preserve them.
        ''' </summary>
        Private strCINLLPINField As String
        
        ''' <summary>
        ''' On a Nullable(Of Date), IsNullable writes Nothing as an element marked xsi:nil. An
        ''' element that is present, not marked nil and empty is not read as Nothing, because its
        ''' empty text fails to parse as a date.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DDateCommencementWindingUp() As System.Nullable(Of Date)
            Get
                Return Me.dDateCommencementWindingUpField
            End Get
            Set
                Me.dDateCommencementWindingUpField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DDateOfNidhi() As System.Nullable(Of Date)
            Get
                Return Me.dDateOfNidhiField
            End Get
            Set
                Me.dDateOfNidhiField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading .Value without checking HasValue throws InvalidOperationException when the date
        ''' was nil or absent. GetValueOrDefault returns DateTime.MinValue instead, and a caller
        ''' must not take that for a real date.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DIncorporationDate() As System.Nullable(Of Date)
            Get
                Return Me.dIncorporationDateField
            End Get
            Set
                Me.dIncorporationDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This record reports errors through errStatus and the numeric IStatus. The partner record
        ''' uses the element name strErrorStatus instead, so code reading error text must use the
        ''' name that belongs to each record type.
        ''' </summary>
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
        ''' Carries no XmlElement attribute, so the element name is the property name and the
        ''' element is always written. An amount that was never set goes out as 0.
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
        ''' XmlConvert writes special Double values as text: NaN goes out as "NaN" and positive
        ''' infinity as "INF". A peer that expects a plain number may reject those, so a computed
        ''' value should be checked before it is assigned.
        ''' </summary>
        Public Property FFaceValEquityShare() As Double
            Get
                Return Me.fFaceValEquityShareField
            End Get
            Set
                Me.fFaceValEquityShareField = value
            End Set
        End Property
        
        Public Property FPaidupCapital() As Double
            Get
                Return Me.fPaidupCapitalField
            End Get
            Set
                Me.fPaidupCapitalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain Integer element. Text outside the Int32 range, or text with a decimal point such
        ''' as "12.0", cannot be read as an integer and makes deserialization of the record throw.
        ''' </summary>
        Public Property INumberOfDirectors() As Integer
            Get
                Return Me.iNumberOfDirectorsField
            End Get
            Set
                Me.iNumberOfDirectorsField = value
            End Set
        End Property
        
        Public Property INumberOfMembers() As Integer
            Get
                Return Me.iNumberOfMembersField
            End Get
            Set
                Me.iNumberOfMembersField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The derived record inherits this property, so a test of IStatus works the same whether
        ''' the instance is of the base type or is an LLPCINLLPINDetailsReturnSCDDto.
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
        Public Property strCity() As String
            Get
                Return Me.strCityField
            End Get
            Set
                Me.strCityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCompanyAddress() As String
            Get
                Return Me.strCompanyAddressField
            End Get
            Set
                Me.strCompanyAddressField = value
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
        Public Property strCompanyCategory() As String
            Get
                Return Me.strCompanyCategoryField
            End Get
            Set
                Me.strCompanyCategoryField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCompanyClass() As String
            Get
                Return Me.strCompanyClassField
            End Get
            Set
                Me.strCompanyClassField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCompanyCuid() As String
            Get
                Return Me.strCompanyCuidField
            End Get
            Set
                Me.strCompanyCuidField = value
            End Set
        End Property
        
        ''' <summary>
        ''' strCompanyName and strIncorporationCmpnyName are distinct properties, and nothing copies
        ''' one into the other. Either may hold a value while the other is Nothing, so display code
        ''' must pick a source and a fallback.
        ''' </summary>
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
        ''' strCompanyStatus is a free string kept apart from the numeric IStatus and from
        ''' errStatus. The class holds no rule linking them, so each must be read for what it
        ''' carries.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCompanyStatus() As String
            Get
                Return Me.strCompanyStatusField
            End Get
            Set
                Me.strCompanyStatusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCompanyType() As String
            Get
                Return Me.strCompanyTypeField
            End Get
            Set
                Me.strCompanyTypeField = value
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
        ''' Independent of strCountry, as with the address pairs in the applicant record. A code and
        ''' a name may disagree, and no lookup corrects either.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDistrict() As String
            Get
                Return Me.strDistrictField
            End Get
            Set
                Me.strDistrictField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strEmail() As String
            Get
                Return Me.strEmailField
            End Get
            Set
                Me.strEmailField = value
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strForeignCompanyInd() As String
            Get
                Return Me.strForeignCompanyIndField
            End Get
            Set
                Me.strForeignCompanyIndField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strIncorporationCmpnyName() As String
            Get
                Return Me.strIncorporationCmpnyNameField
            End Get
            Set
                Me.strIncorporationCmpnyNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strIsCertIssued() As String
            Get
                Return Me.strIsCertIssuedField
            End Get
            Set
                Me.strIsCertIssuedField = value
            End Set
        End Property
        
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
        Public Property strPhone() As String
            Get
                Return Me.strPhoneField
            End Get
            Set
                Me.strPhoneField = value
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
        Public Property strROCCode() As String
            Get
                Return Me.strROCCodeField
            End Get
            Set
                Me.strROCCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strSec25LicNo() As String
            Get
                Return Me.strSec25LicNoField
            End Get
            Set
                Me.strSec25LicNoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strSharedCapitalFlag() As String
            Get
                Return Me.strSharedCapitalFlagField
            End Get
            Set
                Me.strSharedCapitalFlagField = value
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
        Public Property strStateCode() As String
            Get
                Return Me.strStateCodeField
            End Get
            Set
                Me.strStateCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' strCompanyCategory, strCompanyClass, strCompanyType and strSubCategory are plain
        ''' strings. No lookup checks that a sub-category fits its category, so a combination the
        ''' service would not produce is still accepted when set in code.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strSubCategory() As String
            Get
                Return Me.strSubCategoryField
            End Get
            Set
                Me.strSubCategoryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property is declared last, so its element is written after all the others, even
        ''' though it carries the entity's identifying number. The serializer writes elements in
        ''' declaration order, so moving any property here changes the element order of outgoing
        ''' XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCINLLPIN() As String
            Get
                ' The getter and setter do no trimming, so "ABC " with a trailing space compares
                ' unequal to "ABC". Code that matches identifiers from different sources should
                ' normalise both sides first.
                Return Me.strCINLLPINField
            End Get
            Set
                Me.strCINLLPINField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Derived record that adds isSmallCompany to the company or LLP details. It shares the base
    ''' namespace. Its own element is written after every base element.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.llp.dca21.com")>  _
    Public Class LLPCINLLPINDetailsReturnSCDDto
        Inherits LLPCINLLPINDetailsReturnDDto
        
        ''' <summary>
        ''' Binary serialization stores this field together with the base class fields. Renaming it
        ''' breaks data stored under the old name.
        ''' </summary>
        Private isSmallCompanyField As String
        
        ''' <summary>
        ''' Unlike the string properties of the base class, this property has no IsNullable
        ''' attribute. A Nothing value is therefore left out of the output instead of being sent as
        ''' xsi:nil. On reading, both an absent and a nil element leave it Nothing.
        ''' </summary>
        Public Property isSmallCompany() As String
            Get
                ' When a serializer built for the base type writes an instance of this class, it
                ' adds an xsi:type attribute naming LLPCINLLPINDetailsReturnSCDDto, so the reader
                ' can rebuild the derived type. A serializer built for the derived type itself
                ' writes no xsi:type.
                Return Me.isSmallCompanyField
            End Get
            Set
                ' A reader built for the base type that meets an isSmallCompany element without
                ' the matching xsi:type treats it as unknown and drops it. The value survives only
                ' when the derived type is named, either by xsi:type or by the serializer's own
                ' type.
                Me.isSmallCompanyField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One partner row. Contribution and profit share come as text, and this class does no numeric
    ''' parsing. A caller that totals or compares them must parse the values itself and handle empty
    ''' or Nothing input. Each row carries its own IStatus and strErrorStatus, so one row in a list
    ''' can report a failure while the others do not.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.llp.dca21.com")>  _
    Public Class DetailsOfPartnersReturnDDto
        
        ''' <summary>
        ''' IsNullable makes a Nothing value go out as xsi:nil. The element name differs from the
        ''' errStatus element of the company record, so the two cannot share mapping code by name.
        ''' </summary>
        Private strErrorStatusField As String
        
        ''' <summary>
        ''' Integer, so a row created in code starts at 0 and is written with 0 unless it is set.
        ''' Text such as "1.0" in this element fails to parse as an integer. The Deserialize call
        ''' that reads it then throws; it does not just skip this row.
        ''' </summary>
        Private iStatusField As Integer
        
        Private strDesignationField As String
        
        ''' <summary>
        ''' Free text alongside strMonetaryContribution. The class does not require a monetary value
        ''' when this field is set, or the reverse, so either may be Nothing on its own.
        ''' </summary>
        Private strFormOfContributionField As String
        
        ''' <summary>
        ''' A caller parsing this text should pass an explicit culture. Under the invariant culture,
        ''' Decimal.Parse("1.5") gives 1.5, while under a culture that uses "." as its group
        ''' separator the same call gives 15. Decimal.TryParse returns False on empty or Nothing
        ''' input instead of throwing.
        ''' </summary>
        Private strMonetaryContributionField As String
        
        ''' <summary>
        ''' One name string per row. Unlike the applicant record, there are no separate first,
        ''' middle or last parts to keep in step.
        ''' </summary>
        Private strPartnerNameField As String
        
        ''' <summary>
        ''' Kept as text, so "33.33" stays exactly as sent. Three such shares, once parsed, total
        ''' 99.99 rather than 100. Any rounding or tolerance rule for checking that the shares add
        ''' up lies with the caller.
        ''' </summary>
        Private strProfitSharingField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strErrorStatus() As String
            Get
                ' The getter returns the stored reference unchanged. A row can carry Nothing or an
                ' empty string here, and the two read back differently, so a test for the absence
                ' of an error text should accept both.
                Return Me.strErrorStatusField
            End Get
            Set
                Me.strErrorStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As in the other records, this Integer is always written, and a missing element reads as
        ''' 0.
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
        ''' Separate from the applicant record's strDesignation even though the element names match.
        ''' The two classes share no base type, so a value does not move from one to the other
        ''' unless it is copied.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDesignation() As String
            Get
                Return Me.strDesignationField
            End Get
            Set
                Me.strDesignationField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFormOfContribution() As String
            Get
                Return Me.strFormOfContributionField
            End Get
            Set
                Me.strFormOfContributionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strMonetaryContribution() As String
            Get
                Return Me.strMonetaryContributionField
            End Get
            Set
                Me.strMonetaryContributionField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPartnerName() As String
            Get
                Return Me.strPartnerNameField
            End Get
            Set
                Me.strPartnerNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strProfitSharing() As String
            Get
                Return Me.strProfitSharingField
            End Get
            Set
                Me.strProfitSharingField = value
            End Set
        End Property
    End Class
    
End Namespace
