' Four plain data holders carry records in XML messages, each exposing private backing fields
' through get/set properties that contain no logic. XmlSerializer drives them: when reading, it
' builds an instance with the implicit parameterless constructor and calls a setter for each
' element whose name and namespace match a property. When writing, it reads every getter. The
' classes share no state and do not reference each other; names such as IStatus, errStatus and
' tempVariable1 recur, but each class owns its own copies. Option Strict Off applies only to this
' file, so it does not relax type checks for callers that read these properties.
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
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.llp.dca21.com"),  _
     System.SerializableAttribute()>  _
    Partial Public Class LLPForm11IndividualsDetailsReturnDDto
        
        ''' <summary>
        ''' Holds one record of individual details for XML transfer: a status pair, several name
        ''' fields, two parallel groups of address and contact strings (strPerm* and strPrest*),
        ''' designation fields and two tempVariable slots. Every String field starts as Nothing and
        ''' iStatusField starts at 0, and each keeps that value until a setter or the serializer
        ''' assigns it. Formatters that honour the Serializable attribute write private fields by
        ''' name, so renaming a backing field can break stored copies even when the XML shape is
        ''' unchanged.
        ''' </summary>
        Private errStatusField As String
        
        Private iStatusField As Integer
        
        Private strDesignationField As String
        
        ''' <summary>
        ''' strFatherHusNameField holds a single combined value, while the three strFathrHus* fields
        ''' below hold separate parts. No code here builds one from the others, so each must be set
        ''' on its own, and they can disagree.
        ''' </summary>
        Private strFatherHusNameField As String
        
        Private strFathrHusFirstNameField As String
        
        Private strFathrHusLastNameField As String
        
        Private strFathrHusMiddleNameField As String
        
        Private strFirstNameField As String
        
        Private strLastNameField As String
        
        Private strMiddleNameField As String
        
        ''' <summary>
        ''' strNameField sits beside strFirstName, strMiddleName and strLastName with nothing
        ''' deriving one from the others. A caller that fills only the separate parts will still see
        ''' strName written as a nil element.
        ''' </summary>
        Private strNameField As String
        
        Private strNationalityField As String
        
        Private strObligationContributionField As String
        
        ''' <summary>
        ''' The strPerm* fields and the strPrest* fields form two parallel groups of twelve members
        ''' each: a single address string, two address lines, city, country, district, email, fax,
        ''' mobile, phone, pincode and state. Nothing here links the groups, so copying one into the
        ''' other must be done field by field.
        ''' </summary>
        Private strPermAddressField As String
        
        Private strPermAddressLine1Field As String
        
        Private strPermAddressLine2Field As String
        
        Private strPermCityField As String
        
        Private strPermCountryField As String
        
        Private strPermDistrictField As String
        
        Private strPermEmailField As String
        
        Private strPermFaxField As String
        
        Private strPermMobileField As String
        
        Private strPermPhoneField As String
        
        Private strPermPincodeField As String
        
        Private strPermStateField As String
        
        Private strPreNameField As String
        
        Private strPrestAddressField As String
        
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
        
        Private strPreviousDesignationField As String
        
        Private strWthrFathrOrHsbndField As String
        
        ''' <summary>
        ''' tempVariable1Field and tempVariable2Field carry no meaning in this code. They are
        ''' free-form strings that the serializer moves like any other field.
        ''' </summary>
        Private tempVariable1Field As String
        
        Private tempVariable2Field As String
        
        ''' <summary>
        ''' IsNullable true changes how Nothing is written: the serializer emits an element marked
        ''' xsi:nil instead of leaving the element out, and reading that element back sets the
        ''' property to Nothing. An empty string produces an empty element without the nil marker,
        ''' so Nothing and an empty string survive a round trip as different values.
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
        
        Public Property IStatus() As Integer
            Get
                Return Me.iStatusField
            End Get
            Set
                Me.iStatusField = value
            End Set
        End Property
        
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
        Public Property strFatherHusName() As String
            Get
                Return Me.strFatherHusNameField
            End Get
            Set
                Me.strFatherHusNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' These three properties are spelled strFathrHus* while the combined one is
        ''' strFatherHusName. Element names come from property names, so each spelling is part of
        ''' the XML contract and cannot be changed on one side only.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFathrHusFirstName() As String
            Get
                Return Me.strFathrHusFirstNameField
            End Get
            Set
                Me.strFathrHusFirstNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFathrHusLastName() As String
            Get
                Return Me.strFathrHusLastNameField
            End Get
            Set
                Me.strFathrHusLastNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFathrHusMiddleName() As String
            Get
                Return Me.strFathrHusMiddleNameField
            End Get
            Set
                Me.strFathrHusMiddleNameField = value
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
        ''' strObligationContribution is a String, so the serializer passes its text through without
        ''' parsing or checking it. Any numeric use needs an explicit conversion by the caller, and
        ''' Nothing or an empty string must be handled before converting.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strObligationContribution() As String
            Get
                Return Me.strObligationContributionField
            End Get
            Set
                Me.strObligationContributionField = value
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
        
        ''' <summary>
        ''' Pincode, phone, mobile and fax values are Strings, which keeps leading zeros and
        ''' punctuation intact. For example, a value such as 012345 would lose its first digit if
        ''' this property were changed to a numeric type.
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPreName() As String
            Get
                Return Me.strPreNameField
            End Get
            Set
                Me.strPreNameField = value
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
        
        ''' <summary>
        ''' strPreviousDesignation and strDesignation are independent values. Setting one leaves the
        ''' other untouched, and no history is kept between them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPreviousDesignation() As String
            Get
                Return Me.strPreviousDesignationField
            End Get
            Set
                Me.strPreviousDesignationField = value
            End Set
        End Property
        
        ''' <summary>
        ''' strWthrFathrOrHsbnd is a free String rather than a Boolean or enumeration. The
        ''' serializer accepts any text here, and callers decide which values they recognise.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strWthrFathrOrHsbnd() As String
            Get
                Return Me.strWthrFathrOrHsbndField
            End Get
            Set
                Me.strWthrFathrOrHsbndField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like every String property in this class, tempVariable1 is written as a nil element when
        ''' it is Nothing. Its element is therefore present in every output message, even when
        ''' unused.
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
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.llp.dca21.com"),  _
     System.SerializableAttribute()>  _
    Partial Public Class ChargeIdDetailsReturnDDto
        
        ''' <summary>
        ''' Holds one record for XML transfer that mixes three Double amounts, four Object-typed
        ''' dates, an Integer status and a block of strings, including a company name and a full
        ''' contact address with separate name and code fields. Unlike the other three classes it
        ''' has no errStatus, so IStatus is its only status value. The Double and Integer fields
        ''' default to 0 and are always serialized, so an amount that was never set is sent as 0
        ''' rather than left out.
        ''' </summary>
        Private fCurrChargeField As Double
        
        ''' <summary>
        ''' The date fields are typed Object, not Date, so they hold whatever the serializer reads.
        ''' When the element carries an xsi:type of xsd:dateTime, the value comes back as a boxed
        ''' Date. Without that type information it is not a Date, so callers should test with TypeOf
        ''' before converting.
        ''' </summary>
        Private dChargeCreatDateField As Object
        
        ''' <summary>
        ''' Because these fields are Object, the Serializable attribute only works when the stored
        ''' value is itself serializable. A boxed Date is; any other object placed here must be too,
        ''' or a formatter that honours the attribute fails on the whole record.
        ''' </summary>
        Private dChargeLstModDateField As Object
        
        Private dChargeSatisfyingDateField As Object
        
        Private dDateInstrumentField As Object
        
        ''' <summary>
        ''' Amounts are binary Double values, so decimal fractions are not exact. For example, 0.1 +
        ''' 0.2 gives 0.30000000000000004, so comparing amounts with = can fail by a tiny margin;
        ''' round or convert to Decimal before comparing.
        ''' </summary>
        Private fAmtPresentIssueField As Double
        
        Private fFinalAmtSecuredField As Double
        
        Private iStatusField As Integer
        
        Private strAmtSecFrgnDtlsField As String
        
        Private strCategoryField As String
        
        Private strCategoryOthrsField As String
        
        Private strCINField As String
        
        Private strDescInstrumentDetailsField As String
        
        ''' <summary>
        ''' tempVariable1 to tempVariable3 sit between the charge fields and the address block, and
        ''' tempVariable4 to tempVariable7 follow it. None is read by code here, and all seven are
        ''' independent.
        ''' </summary>
        Private tempVariable1Field As String
        
        Private tempVariable2Field As String
        
        Private tempVariable3Field As String
        
        ''' <summary>
        ''' The address block has a single strAddress value plus strAddressLine1 and
        ''' strAddressLine2. No code here joins the lines into strAddress or splits it, so each is
        ''' carried exactly as set.
        ''' </summary>
        Private strAddressField As String
        
        Private strAddressLine1Field As String
        
        Private strAddressLine2Field As String
        
        Private strCityField As String
        
        Private strCmpNameField As String
        
        ''' <summary>
        ''' Country, state and district each have a name field and a separate code field, and the
        ''' class never looks one up from the other. A caller can therefore send a code that
        ''' disagrees with its name, and nothing here will notice.
        ''' </summary>
        Private strCountryField As String
        
        Private strCountryCodeField As String
        
        Private strDistrictField As String
        
        Private strDistrictCodeField As String
        
        Private strEmailField As String
        
        Private strFaxField As String
        
        Private strMobileField As String
        
        Private strPhoneField As String
        
        Private strPincodeField As String
        
        Private strStateField As String
        
        Private strStateCodeField As String
        
        Private tempVariable4Field As String
        
        Private tempVariable5Field As String
        
        Private tempVariable6Field As String
        
        Private tempVariable7Field As String
        
        ''' <summary>
        ''' FCurrCharge, FAmtPresentIssue and FFinalAmtSecured have no XmlElement attribute. As
        ''' Doubles they appear in every message in the culture-independent xsd:double text form, so
        ''' 1500.5 is written as 1500.5 whatever the machine's regional settings.
        ''' </summary>
        Public Property FCurrCharge() As Double
            Get
                Return Me.fCurrChargeField
            End Get
            Set
                Me.fCurrChargeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' On an Object property, IsNullable true means Nothing is written as an xsi:nil element. A
        ''' non-null value is written with an xsi:type attribute naming its runtime type, so
        ''' assigning a String instead of a Date changes what the peer receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DChargeCreatDate() As Object
            Get
                Return Me.dChargeCreatDateField
            End Get
            Set
                Me.dChargeCreatDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DChargeLstModDate() As Object
            Get
                Return Me.dChargeLstModDateField
            End Get
            Set
                Me.dChargeLstModDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DChargeSatisfyingDate() As Object
            Get
                Return Me.dChargeSatisfyingDateField
            End Get
            Set
                Me.dChargeSatisfyingDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Code in a file with Option Strict On must convert these Object values explicitly, for
        ''' example with CDate. The conversion fails at run time with an InvalidCastException when
        ''' the stored value is not a date.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DDateInstrument() As Object
            Get
                Return Me.dDateInstrumentField
            End Get
            Set
                Me.dDateInstrumentField = value
            End Set
        End Property
        
        Public Property FAmtPresentIssue() As Double
            Get
                Return Me.fAmtPresentIssueField
            End Get
            Set
                Me.fAmtPresentIssueField = value
            End Set
        End Property
        
        Public Property FFinalAmtSecured() As Double
            Get
                Return Me.fFinalAmtSecuredField
            End Get
            Set
                Me.fFinalAmtSecuredField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This IStatus is a separate field from the IStatus of the other classes but follows the
        ''' same rule. It is always written, and it reads 0 when never set or when the incoming
        ''' element is missing.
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
        Public Property strAmtSecFrgnDtls() As String
            Get
                Return Me.strAmtSecFrgnDtlsField
            End Get
            Set
                Me.strAmtSecFrgnDtlsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCategory() As String
            Get
                Return Me.strCategoryField
            End Get
            Set
                Me.strCategoryField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCategoryOthrs() As String
            Get
                Return Me.strCategoryOthrsField
            End Get
            Set
                Me.strCategoryOthrsField = value
            End Set
        End Property
        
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
        Public Property strDescInstrumentDetails() As String
            Get
                Return Me.strDescInstrumentDetailsField
            End Get
            Set
                Me.strDescInstrumentDetailsField = value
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strAddress() As String
            Get
                Return Me.strAddressField
            End Get
            Set
                Me.strAddressField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strAddressLine1() As String
            Get
                Return Me.strAddressLine1Field
            End Get
            Set
                Me.strAddressLine1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strAddressLine2() As String
            Get
                Return Me.strAddressLine2Field
            End Get
            Set
                Me.strAddressLine2Field = value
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
        Public Property strCmpName() As String
            Get
                Return Me.strCmpNameField
            End Get
            Set
                Me.strCmpNameField = value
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
        Public Property strDistrictCode() As String
            Get
                Return Me.strDistrictCodeField
            End Get
            Set
                Me.strDistrictCodeField = value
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
        Public Property strMobile() As String
            Get
                Return Me.strMobileField
            End Get
            Set
                Me.strMobileField = value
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
        Public Property strStateCode() As String
            Get
                Return Me.strStateCodeField
            End Get
            Set
                Me.strStateCodeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' tempVariable4 through tempVariable7 are written as nil elements whenever unused. As a
        ''' result, every message from this class carries all seven tempVariable elements.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tempVariable6() As String
            Get
                Return Me.tempVariable6Field
            End Get
            Set
                Me.tempVariable6Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property tempVariable7() As String
            Get
                Return Me.tempVariable7Field
            End Get
            Set
                Me.tempVariable7Field = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.llp.dca21.com"),  _
     System.SerializableAttribute()>  _
    Partial Public Class LLPForm25SRNDetailsReturnDDto
        
        ''' <summary>
        ''' Holds one record for XML transfer with an Object-typed incorporation date, the errStatus
        ''' and IStatus pair, and two address and contact groups, strApplicant* and strFLLP*, plus
        ''' registration fields and two names. The groups are not symmetric: strApplicantDistrict
        ''' exists, but the strFLLP* group has no district field. Code that copies one group into
        ''' the other must skip that member.
        ''' </summary>
        Private dateOfIncorpField As Object
        
        Private errStatusField As String
        
        Private iStatusField As Integer
        
        Private strApplicantAddressLineIField As String
        
        Private strApplicantAddressLineIIField As String
        
        Private strApplicantCityField As String
        
        Private strApplicantCountryField As String
        
        Private strApplicantDistrictField As String
        
        Private strApplicantEmailIdField As String
        
        Private strApplicantFaxField As String
        
        Private strApplicantIsoCodeField As String
        
        Private strApplicantPhoneField As String
        
        Private strApplicantPinCodeField As String
        
        Private strApplicantStateField As String
        
        Private strCountryOfIncorpRegField As String
        
        Private strFLLPAddressLineIField As String
        
        Private strFLLPAddressLineIIField As String
        
        Private strFLLPCityField As String
        
        Private strFLLPCountryField As String
        
        Private strFLLPEmailIdField As String
        
        Private strFLLPFaxField As String
        
        Private strFLLPIsoCodeField As String
        
        Private strFLLPPhoneField As String
        
        Private strFLLPPinCodeField As String
        
        Private strFLLPStateField As String
        
        Private strIncorpRegNumberField As String
        
        Private strNameOfApplicantField As String
        
        Private strNameOfFLLPCompField As String
        
        Private tempVariable1Field As String
        
        Private tempVariable2Field As String
        
        ''' <summary>
        ''' dateOfIncorp starts with a lower-case letter, IStatus with a capital, and the dates of
        ''' the charge class with D. Each element name is taken exactly as written, so these casings
        ''' are part of the wire format.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dateOfIncorp() As Object
            Get
                Return Me.dateOfIncorpField
            End Get
            Set
                Me.dateOfIncorpField = value
            End Set
        End Property
        
        ''' <summary>
        ''' errStatus and IStatus are independent fields, and nothing here sets one from the other.
        ''' Check both rather than assume that a non-nil errStatus means a non-zero IStatus.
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
        
        Public Property IStatus() As Integer
            Get
                Return Me.iStatusField
            End Get
            Set
                Me.iStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Address lines in this class end in Roman numerals, as in strApplicantAddressLineI and
        ''' strApplicantAddressLineII, unlike the Line1 and Line2 names elsewhere. Mapping code that
        ''' matches property names across classes will miss them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strApplicantAddressLineI() As String
            Get
                Return Me.strApplicantAddressLineIField
            End Get
            Set
                Me.strApplicantAddressLineIField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strApplicantAddressLineII() As String
            Get
                Return Me.strApplicantAddressLineIIField
            End Get
            Set
                Me.strApplicantAddressLineIIField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strApplicantCity() As String
            Get
                Return Me.strApplicantCityField
            End Get
            Set
                Me.strApplicantCityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strApplicantCountry() As String
            Get
                Return Me.strApplicantCountryField
            End Get
            Set
                Me.strApplicantCountryField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strApplicantDistrict() As String
            Get
                Return Me.strApplicantDistrictField
            End Get
            Set
                Me.strApplicantDistrictField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strApplicantEmailId() As String
            Get
                Return Me.strApplicantEmailIdField
            End Get
            Set
                Me.strApplicantEmailIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strApplicantFax() As String
            Get
                Return Me.strApplicantFaxField
            End Get
            Set
                Me.strApplicantFaxField = value
            End Set
        End Property
        
        ''' <summary>
        ''' strApplicantIsoCode is stored apart from strApplicantCountry and is not derived from it.
        ''' Either may be Nothing while the other holds a value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strApplicantIsoCode() As String
            Get
                Return Me.strApplicantIsoCodeField
            End Get
            Set
                Me.strApplicantIsoCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strApplicantPhone() As String
            Get
                Return Me.strApplicantPhoneField
            End Get
            Set
                Me.strApplicantPhoneField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strApplicantPinCode() As String
            Get
                Return Me.strApplicantPinCodeField
            End Get
            Set
                Me.strApplicantPinCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strApplicantState() As String
            Get
                Return Me.strApplicantStateField
            End Get
            Set
                Me.strApplicantStateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' strCountryOfIncorpReg, strIncorpRegNumber and dateOfIncorp are set independently. No
        ''' check here ties the registration number to its country or its date.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCountryOfIncorpReg() As String
            Get
                Return Me.strCountryOfIncorpRegField
            End Get
            Set
                Me.strCountryOfIncorpRegField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The strFLLP* properties follow the applicant group in order, except for the missing
        ''' district. Each is a nullable element, so an unfilled member still appears in output as a
        ''' nil element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFLLPAddressLineI() As String
            Get
                Return Me.strFLLPAddressLineIField
            End Get
            Set
                Me.strFLLPAddressLineIField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFLLPAddressLineII() As String
            Get
                Return Me.strFLLPAddressLineIIField
            End Get
            Set
                Me.strFLLPAddressLineIIField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFLLPCity() As String
            Get
                Return Me.strFLLPCityField
            End Get
            Set
                Me.strFLLPCityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFLLPCountry() As String
            Get
                Return Me.strFLLPCountryField
            End Get
            Set
                Me.strFLLPCountryField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFLLPEmailId() As String
            Get
                Return Me.strFLLPEmailIdField
            End Get
            Set
                Me.strFLLPEmailIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFLLPFax() As String
            Get
                Return Me.strFLLPFaxField
            End Get
            Set
                Me.strFLLPFaxField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFLLPIsoCode() As String
            Get
                Return Me.strFLLPIsoCodeField
            End Get
            Set
                Me.strFLLPIsoCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFLLPPhone() As String
            Get
                Return Me.strFLLPPhoneField
            End Get
            Set
                Me.strFLLPPhoneField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFLLPPinCode() As String
            Get
                Return Me.strFLLPPinCodeField
            End Get
            Set
                Me.strFLLPPinCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFLLPState() As String
            Get
                Return Me.strFLLPStateField
            End Get
            Set
                Me.strFLLPStateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strIncorpRegNumber() As String
            Get
                Return Me.strIncorpRegNumberField
            End Get
            Set
                Me.strIncorpRegNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strNameOfApplicant() As String
            Get
                Return Me.strNameOfApplicantField
            End Get
            Set
                Me.strNameOfApplicantField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strNameOfFLLPComp() As String
            Get
                Return Me.strNameOfFLLPCompField
            End Get
            Set
                Me.strNameOfFLLPCompField = value
            End Set
        End Property
        
        ''' <summary>
        ''' tempVariable1 and tempVariable2 belong to this instance only. Values set on the
        ''' same-named properties of another class are not shared with them.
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
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.llp.dca21.com"),  _
     System.SerializableAttribute()>  _
    Partial Public Class LLPForm1SrnReturnDDto
        
        ''' <summary>
        ''' Holds one record for XML transfer with the errStatus and IStatus pair, two whtr* strings
        ''' each beside a related text field, two name fields, business activities, a code, a state
        ''' and a conversion identifier. It is the smallest of the four classes and, like the
        ''' others, enforces no relation among its values.
        ''' </summary>
        Private errStatusField As String
        
        Private iStatusField As Integer
        
        Private strNOReasonChngNameField As String
        
        Private strYESnewChngBusField As String
        
        ''' <summary>
        ''' whtrChngInBusLLP and whtrChngNameIs are Strings rather than Booleans, and nothing ties
        ''' them to strYESnewChngBus or strNOReasonChngName. The class accepts any combination, so
        ''' do not assume a text field is filled or empty because of a whtr* value.
        ''' </summary>
        Private whtrChngInBusLLPField As String
        
        Private whtrChngNameIsField As String
        
        ''' <summary>
        ''' strApprvName and strFirmName are separate values, and setting one never changes the
        ''' other.
        ''' </summary>
        Private strApprvNameField As String
        
        Private strFirmNameField As String
        
        Private strBusinessActivitiesField As String
        
        ''' <summary>
        ''' strROCCode and strState are both free Strings with no lookup or check between them.
        ''' </summary>
        Private strROCCodeField As String
        
        Private strStateField As String
        
        Private strConversionCINField As String
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strNOReasonChngName() As String
            Get
                Return Me.strNOReasonChngNameField
            End Get
            Set
                Me.strNOReasonChngNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strYESnewChngBus() As String
            Get
                Return Me.strYESnewChngBusField
            End Get
            Set
                Me.strYESnewChngBusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property whtrChngInBusLLP() As String
            Get
                Return Me.whtrChngInBusLLPField
            End Get
            Set
                Me.whtrChngInBusLLPField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property whtrChngNameIs() As String
            Get
                Return Me.whtrChngNameIsField
            End Get
            Set
                Me.whtrChngNameIsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strApprvName() As String
            Get
                Return Me.strApprvNameField
            End Get
            Set
                Me.strApprvNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFirmName() As String
            Get
                Return Me.strFirmNameField
            End Get
            Set
                Me.strFirmNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strBusinessActivities() As String
            Get
                Return Me.strBusinessActivitiesField
            End Get
            Set
                Me.strBusinessActivitiesField = value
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
        Public Property strState() As String
            Get
                Return Me.strStateField
            End Get
            Set
                Me.strStateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' strConversionCIN is unrelated to strCIN in the charge class even though the names are
        ''' similar. A value must be copied from one class to the other explicitly.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strConversionCIN() As String
            Get
                Return Me.strConversionCINField
            End Get
            Set
                Me.strConversionCINField = value
            End Set
        End Property
    End Class
End Namespace
