' Holds one response record as a flat set of values that XmlSerializer reads from and writes to
' XML, with every public property mapped to a child element of exactly the same name. Each
' property passes straight through to its private backing field, so no member validates, trims,
' converts or copies data, and no value is computed from another. Text values stay as strings,
' even amounts, rates and totals; flag is the one Short, and messages carries an array of
' messageTabItemDetailsDTO items. Each Date is paired with a Boolean ...Specified property that
' the serializer consults. A caller filling the object must set a date and its flag together, and
' a reader must check the flag before trusting the date. Option Strict Off lets this file use
' implicit narrowing conversions and late binding, while Option Explicit On still requires every
' variable to be declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace GALSAVIK
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     Serializable(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://prifill.org/wsdl")>  _
    Partial Public Class prefillResponseDTO
        
        ''' <summary>
        ''' Backing store for addCNTRYNM. Like every String field here it starts as Nothing, and
        ''' XmlSerializer leaves a Nothing string out of the output altogether, so after a round
        ''' trip an unset field and an element the service never sent look the same.
        ''' </summary>
        Private addCNTRYNMField As String
        
        ''' <summary>
        ''' addCertificateField sits among the add-prefixed fields but, unlike most of them, has no
        ''' padd-prefixed counterpart further down.
        ''' </summary>
        Private addCertificateField As String
        
        ''' <summary>
        ''' addCity through addStateField share suffixes with the padd fields below (City, Country,
        ''' District, Email, Fax, Mobile, Phone, PinCode, State). The two sets are stored and
        ''' serialized independently, and no member copies or compares one set against the other.
        ''' </summary>
        Private addCityField As String
        
        Private addCountryField As String
        
        Private addDistrictField As String
        
        Private addEmailField As String
        
        Private addFaxField As String
        
        ''' <summary>
        ''' The address lines are spelled LineOne and LineTwo here but Line1 and Line2 in the padd
        ''' set. Each spelling is an element name in its own right, so the two styles cannot be made
        ''' to match without changing the XML both sides exchange.
        ''' </summary>
        Private addLineOneField As String
        
        Private addLineTwoField As String
        
        Private addMobileField As String
        
        Private addPhoneField As String
        
        Private addPinCodeField As String
        
        Private addStateField As String
        
        ''' <summary>
        ''' Stored as text, not as a number, so a value such as "1500.75" arrives and leaves exactly
        ''' as written, with no parsing, rounding or culture conversion. Code that does arithmetic
        ''' with it must parse it first and handle Nothing and empty text.
        ''' </summary>
        Private amountChargeField As String
        
        Private categoryOPField As String
        
        Private categoryothrField As String
        
        ''' <summary>
        ''' changedDesignationField and designationField are two unrelated strings; setting one
        ''' never updates the other.
        ''' </summary>
        Private changedDesignationField As String
        
        Private chargeHolderAuthField As String
        
        Private chargeModArcField As String
        
        Private chargeOutSDINDField As String
        
        Private cinCompanyField As String
        
        ''' <summary>
        ''' cinStatus, dpinStatusN and srnStatus are unconstrained strings. No enumeration or check
        ''' limits their values, so callers compare the raw text, case and spacing included.
        ''' </summary>
        Private cinStatusField As String
        
        ''' <summary>
        ''' companyAddressField and companyNameField are independent of llpAddressField and
        ''' llpNameField further down; both pairs can be filled, or left Nothing, in the same
        ''' object.
        ''' </summary>
        Private companyAddressField As String
        
        Private companyNameField As String
        
        Private conSORTIUMFINField As String
        
        ''' <summary>
        ''' country, isoCountry, addCountry and paddCountry, together with addCNTRYNM and
        ''' paddCntryNM, are six separate strings. None is derived from another, so keeping them
        ''' consistent is up to whoever fills the object.
        ''' </summary>
        Private countryField As String
        
        ''' <summary>
        ''' Date is a value type and cannot hold Nothing, so this field reads as Date.MinValue until
        ''' it is assigned. That default is why each of the 13 Date fields is followed by a Boolean
        ''' saying whether a real value is present.
        ''' </summary>
        Private dateAcquisitionField As Date
        
        ''' <summary>
        ''' Starts False, so a newly built object writes no dateAcquisition element. The class is
        ''' marked Serializable, so runtime serialization copies this private flag along with its
        ''' date, even though XmlIgnore on its property keeps it out of the XML.
        ''' </summary>
        Private dateAcquisitionFieldSpecified As Boolean
        
        ''' <summary>
        ''' The numbered dates are declared in ordinal name order (Five, Four, One, Six, Three,
        ''' Two), so their position in the class says nothing about which comes first; match them by
        ''' name.
        ''' </summary>
        Private dateFiveField As Date
        
        Private dateFiveFieldSpecified As Boolean
        
        Private dateFourField As Date
        
        Private dateFourFieldSpecified As Boolean
        
        Private dateINSCHRGCRField As Date
        
        Private dateINSCHRGCRFieldSpecified As Boolean
        
        Private dateINSCHRGMDField As Date
        
        Private dateINSCHRGMDFieldSpecified As Boolean
        
        Private dateINSCRTEVIField As Date
        
        Private dateINSCRTEVIFieldSpecified As Boolean
        
        Private dateOfBirthField As Date
        
        Private dateOfBirthFieldSpecified As Boolean
        
        Private dateOneField As Date
        
        Private dateOneFieldSpecified As Boolean
        
        Private dateRECEIPTINDField As Date
        
        Private dateRECEIPTINDFieldSpecified As Boolean
        
        Private dateSixField As Date
        
        Private dateSixFieldSpecified As Boolean
        
        Private dateThreeField As Date
        
        Private dateThreeFieldSpecified As Boolean
        
        Private dateTwoField As Date
        
        Private dateTwoFieldSpecified As Boolean
        
        Private descriptionOneField As String
        
        Private descriptionTwoField As String
        
        Private designationField As String
        
        Private detailChargeFRGNCRField As String
        
        Private dpinStatusNField As String
        
        ''' <summary>
        ''' dynStringOne to dynStringFive are five plain strings, and the third is named
        ''' dynStringThre. XmlSerializer matches element names exactly and by default skips elements
        ''' it does not recognise, so input spelled any other way leaves that field Nothing without
        ''' raising an error.
        ''' </summary>
        Private dynStringFiveField As String
        
        Private dynStringFourField As String
        
        Private dynStringOneField As String
        
        Private dynStringThreField As String
        
        Private dynStringTwoField As String
        
        Private extNTOPRCHRGField As String
        
        Private fatherNameField As String
        
        ''' <summary>
        ''' firstLastNameField is separate from nameFirstField and nameLastField, and nothing joins
        ''' or splits names between them.
        ''' </summary>
        Private firstLastNameField As String
        
        ''' <summary>
        ''' The only numeric field. Unlike the Date fields it has no Specified companion, so it is
        ''' always written, as 0 if never set, and input without a flag element also leaves 0.
        ''' Callers cannot tell an absent flag from an explicit 0.
        ''' </summary>
        Private flagField As Short
        
        ''' <summary>
        ''' flag1 to flag9 are Strings, unlike flag, so any text is accepted and kept verbatim, and
        ''' an unset one is left out of the output rather than written as a default.
        ''' </summary>
        Private flag1Field As String
        
        Private flag2Field As String
        
        Private flag3Field As String
        
        Private flag4Field As String
        
        Private flag5Field As String
        
        Private flag6Field As String
        
        Private flag7Field As String
        
        Private flag8Field As String
        
        Private flag9Field As String
        
        ''' <summary>
        ''' instrumentDESCField and instrumentDESCTwoField are two separate texts, as are
        ''' descriptionOneField and descriptionTwoField. Nothing here concatenates them or limits
        ''' their length, so long text passes through unchanged.
        ''' </summary>
        Private instrumentDESCField As String
        
        Private instrumentDESCTwoField As String
        
        Private isoCountryField As String
        
        Private jointChargeINVField As String
        
        Private llpAddressField As String
        
        ''' <summary>
        ''' llpNameField and nameOfLLPField are distinct fields bound to distinct elements; setting
        ''' one leaves the other untouched.
        ''' </summary>
        Private llpNameField As String
        
        Private marginField As String
        
        ''' <summary>
        ''' Holds whatever array reference the setter last received, Nothing until then. The array's
        ''' length is the number of messages elements written.
        ''' </summary>
        Private messagesField() As messageTabItemDetailsDTO
        
        Private nameChargeHolderField As String
        
        Private nameFirstField As String
        
        Private nameLastField As String
        
        Private nameOfApplicantField As String
        
        Private nameOfLLPField As String
        
        Private nameOfPartnerField As String
        
        Private nameRegisterField As String
        
        Private nationalityField As String
        
        Private noChargeHolderField As String
        
        Private occupationField As String
        
        Private otherPRTCLRField As String
        
        Private paddCityField As String
        
        Private paddCntryNMField As String
        
        Private paddCountryField As String
        
        Private paddDistrictField As String
        
        Private paddEmailField As String
        
        Private paddFaxField As String
        
        Private paddLine1Field As String
        
        Private paddLine2Field As String
        
        Private paddMobileField As String
        
        Private paddPhoneField As String
        
        Private paddPinCodeField As String
        
        Private paddStateField As String
        
        ''' <summary>
        ''' permenantAddressField, presentAddrField and presentAddressField are three whole-address
        ''' strings kept alongside the line-by-line add and padd fields. Nothing assembles one from
        ''' the others.
        ''' </summary>
        Private permenantAddressField As String
        
        Private presentAddrField As String
        
        Private presentAddressField As String
        
        ''' <summary>
        ''' profitOne, profitThree and profitTwo follow the same ordinal ordering, which is why
        ''' profitThree is declared before profitTwo. None of the three is summed into or checked
        ''' against totalOne to totalFour.
        ''' </summary>
        Private profitOneField As String
        
        Private profitThreeField As String
        
        Private profitTwoField As String
        
        Private propBusActField As String
        
        Private propNTREGLLPField As String
        
        Private prtCLRPROPCHRGField As String
        
        Private prtCLRPRSNTMODField As String
        
        ''' <summary>
        ''' Kept as text like margin and the profit and total fields. A rate sent as "8.5" and one
        ''' sent as "8.50" stay different strings, so an equality check here compares text, not
        ''' value.
        ''' </summary>
        Private rateOfIntrestField As String
        
        ''' <summary>
        ''' Kept as text, so a value such as "000123" keeps its leading zeros, which a numeric type
        ''' would drop.
        ''' </summary>
        Private regNumberField As String
        
        Private regOFCNameField As String
        
        ''' <summary>
        ''' A String rather than a Boolean, so whatever token the XML carries is stored unchanged
        ''' and nothing maps it to True or False; callers compare the raw text.
        ''' </summary>
        Private residentOfIndiaField As String
        
        ''' <summary>
        ''' Last of the 13 Date fields, following the same Date.MinValue default and Specified
        ''' pairing as the twelve declared above.
        ''' </summary>
        Private satisfyDateField As Date
        
        Private satisfyDateFieldSpecified As Boolean
        
        Private shortPRTPROPCHField As String
        
        Private srnStatusField As String
        
        Private statNameField As String
        
        Private stateField As String
        
        ''' <summary>
        ''' The twelve tc-prefixed fields from here to tcmovablePropField are independent strings,
        ''' with no shared total, count or cross-check among them.
        ''' </summary>
        Private tcBookdbetsField As String
        
        Private tcCOthersField As String
        
        Private tcCopyRightField As String
        
        Private tcFloatingChargeField As String
        
        Private tcGoodWillField As String
        
        Private tcImmPropertyField As String
        
        Private tcIntimmPropField As String
        
        Private tcOtherField As String
        
        Private tcPatentField As String
        
        Private tcShipField As String
        
        Private tcTradeMarksField As String
        
        Private tcmovablePropField As String
        
        Private termsRePaymentField As String
        
        Private totalFourField As String
        
        ''' <summary>
        ''' totalOne to totalFour are not computed from any other field. They hold whatever the XML
        ''' or a caller put there, so they can disagree with the other values without any error
        ''' being raised here.
        ''' </summary>
        Private totalOneField As String
        
        Private totalThreeField As String
        
        Private totalTwoField As String
        
        ''' <summary>
        ''' Every XmlElementAttribute in this class sets Form to Unqualified, so each child element
        ''' is written in no namespace even though the class itself is bound to the namespace in its
        ''' XmlType attribute. The property name is also the element name, so renaming any property
        ''' changes what the service must send and receive.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property addCNTRYNM() As String
            Get
                ' Getters hand back the backing field as is, and nothing is created on first read.
                ' A string that was never set or never received comes back as Nothing, so callers
                ' should check for that before calling string methods on it.
                Return Me.addCNTRYNMField
            End Get
            Set
                ' Setters accept anything, including Nothing and empty text, and the two serialize
                ' differently. Nothing leaves the element out, while an empty string writes an
                ' empty addCNTRYNM element, which the receiving side may treat as present but
                ' blank.
                Me.addCNTRYNMField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property addCertificate() As String
            Get
                ' The class-level DebuggerStepThrough attribute makes step-into in the debugger
                ' pass over these one-line accessors, so to trace a value, watch the field rather
                ' than stepping through the property.
                Return Me.addCertificateField
            End Get
            Set
                Me.addCertificateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property addCity() As String
            Get
                Return Me.addCityField
            End Get
            Set
                Me.addCityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property addCountry() As String
            Get
                Return Me.addCountryField
            End Get
            Set
                Me.addCountryField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property addDistrict() As String
            Get
                Return Me.addDistrictField
            End Get
            Set
                Me.addDistrictField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property addEmail() As String
            Get
                Return Me.addEmailField
            End Get
            Set
                Me.addEmailField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property addFax() As String
            Get
                Return Me.addFaxField
            End Get
            Set
                Me.addFaxField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property addLineOne() As String
            Get
                Return Me.addLineOneField
            End Get
            Set
                Me.addLineOneField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property addLineTwo() As String
            Get
                Return Me.addLineTwoField
            End Get
            Set
                Me.addLineTwoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property addMobile() As String
            Get
                Return Me.addMobileField
            End Get
            Set
                Me.addMobileField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property addPhone() As String
            Get
                Return Me.addPhoneField
            End Get
            Set
                Me.addPhoneField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property addPinCode() As String
            Get
                Return Me.addPinCodeField
            End Get
            Set
                Me.addPinCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property addState() As String
            Get
                Return Me.addStateField
            End Get
            Set
                Me.addStateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property amountCharge() As String
            Get
                Return Me.amountChargeField
            End Get
            Set
                Me.amountChargeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property categoryOP() As String
            Get
                Return Me.categoryOPField
            End Get
            Set
                Me.categoryOPField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property categoryothr() As String
            Get
                Return Me.categoryothrField
            End Get
            Set
                Me.categoryothrField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property changedDesignation() As String
            Get
                Return Me.changedDesignationField
            End Get
            Set
                Me.changedDesignationField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property chargeHolderAuth() As String
            Get
                Return Me.chargeHolderAuthField
            End Get
            Set
                Me.chargeHolderAuthField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property chargeModArc() As String
            Get
                Return Me.chargeModArcField
            End Get
            Set
                Me.chargeModArcField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property chargeOutSDIND() As String
            Get
                Return Me.chargeOutSDINDField
            End Get
            Set
                Me.chargeOutSDINDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property cinCompany() As String
            Get
                Return Me.cinCompanyField
            End Get
            Set
                Me.cinCompanyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property cinStatus() As String
            Get
                Return Me.cinStatusField
            End Get
            Set
                Me.cinStatusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property companyAddress() As String
            Get
                Return Me.companyAddressField
            End Get
            Set
                Me.companyAddressField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property companyName() As String
            Get
                Return Me.companyNameField
            End Get
            Set
                Me.companyNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property conSORTIUMFIN() As String
            Get
                Return Me.conSORTIUMFINField
            End Get
            Set
                Me.conSORTIUMFINField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property country() As String
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No DataType is given on this attribute, so the Date is written in xs:dateTime form with
        ''' a time of day, and input in that form is read back. The dateAcquisitionSpecified
        ''' property below decides whether the element appears at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dateAcquisition() As Date
            Get
                ' When the input has no such element this still returns Date.MinValue, so check
                ' dateAcquisitionSpecified before using the value.
                Return Me.dateAcquisitionField
            End Get
            Set
                ' Assigning a date does not touch dateAcquisitionSpecified. A caller that sets
                ' only this value gets XML with no dateAcquisition element and no error, so set
                ' the flag True in the same step.
                Me.dateAcquisitionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag from becoming an element of its own. XmlSerializer pairs it
        ''' with dateAcquisition by the Specified name suffix: it writes the date only when the flag
        ''' is True and sets the flag True when the element is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dateAcquisitionSpecified() As Boolean
            Get
                Return Me.dateAcquisitionFieldSpecified
            End Get
            Set
                ' Setting this to False is how the date is dropped from the output. The stored
                ' date stays in place and is written again if the flag is later set back to True.
                Me.dateAcquisitionFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dateFive() As Date
            Get
                Return Me.dateFiveField
            End Get
            Set
                Me.dateFiveField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dateFiveSpecified() As Boolean
            Get
                Return Me.dateFiveFieldSpecified
            End Get
            Set
                ' Setting this True while dateFive has never been assigned writes Date.MinValue as
                ' a real element, so raise the flag only after the date holds a meaningful value.
                Me.dateFiveFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dateFour() As Date
            Get
                Return Me.dateFourField
            End Get
            Set
                ' Assigning Nothing to a Date in VB stores Date.MinValue rather than clearing
                ' anything; dateFourSpecified still decides whether that value is written.
                Me.dateFourField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dateFourSpecified() As Boolean
            Get
                Return Me.dateFourFieldSpecified
            End Get
            Set
                Me.dateFourFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' dateINSCHRGCR, dateINSCHRGMD, dateINSCRTEVI and dateRECEIPTIND each carry their own
        ''' flag, and setting one flag never affects another.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dateINSCHRGCR() As Date
            Get
                Return Me.dateINSCHRGCRField
            End Get
            Set
                Me.dateINSCHRGCRField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dateINSCHRGCRSpecified() As Boolean
            Get
                Return Me.dateINSCHRGCRFieldSpecified
            End Get
            Set
                Me.dateINSCHRGCRFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dateINSCHRGMD() As Date
            Get
                Return Me.dateINSCHRGMDField
            End Get
            Set
                Me.dateINSCHRGMDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dateINSCHRGMDSpecified() As Boolean
            Get
                Return Me.dateINSCHRGMDFieldSpecified
            End Get
            Set
                Me.dateINSCHRGMDFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dateINSCRTEVI() As Date
            Get
                Return Me.dateINSCRTEVIField
            End Get
            Set
                Me.dateINSCRTEVIField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dateINSCRTEVISpecified() As Boolean
            Get
                Return Me.dateINSCRTEVIFieldSpecified
            End Get
            Set
                Me.dateINSCRTEVIFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dateOfBirth() As Date
            Get
                ' An unset birth date reads as Date.MinValue, which any age or range calculation
                ' would treat as a real, extremely early date, so test dateOfBirthSpecified first.
                Return Me.dateOfBirthField
            End Get
            Set
                Me.dateOfBirthField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dateOfBirthSpecified() As Boolean
            Get
                Return Me.dateOfBirthFieldSpecified
            End Get
            Set
                Me.dateOfBirthFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dateOne() As Date
            Get
                Return Me.dateOneField
            End Get
            Set
                ' Copying a record field by field must copy dateOneSpecified along with this
                ' value; otherwise the copy silently drops the date when serialized.
                Me.dateOneField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dateOneSpecified() As Boolean
            Get
                Return Me.dateOneFieldSpecified
            End Get
            Set
                Me.dateOneFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dateRECEIPTIND() As Date
            Get
                Return Me.dateRECEIPTINDField
            End Get
            Set
                Me.dateRECEIPTINDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dateRECEIPTINDSpecified() As Boolean
            Get
                ' After deserialization this is True exactly when a dateRECEIPTIND element was
                ' present. An element whose text is not a valid xs:dateTime makes the whole
                ' deserialization fail rather than leaving this False.
                Return Me.dateRECEIPTINDFieldSpecified
            End Get
            Set
                Me.dateRECEIPTINDFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dateSix() As Date
            Get
                Return Me.dateSixField
            End Get
            Set
                Me.dateSixField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dateSixSpecified() As Boolean
            Get
                Return Me.dateSixFieldSpecified
            End Get
            Set
                Me.dateSixFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dateThree() As Date
            Get
                Return Me.dateThreeField
            End Get
            Set
                Me.dateThreeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dateThreeSpecified() As Boolean
            Get
                Return Me.dateThreeFieldSpecified
            End Get
            Set
                Me.dateThreeFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dateTwo() As Date
            Get
                Return Me.dateTwoField
            End Get
            Set
                Me.dateTwoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dateTwoSpecified() As Boolean
            Get
                Return Me.dateTwoFieldSpecified
            End Get
            Set
                Me.dateTwoFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descriptionOne() As String
            Get
                Return Me.descriptionOneField
            End Get
            Set
                Me.descriptionOneField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descriptionTwo() As String
            Get
                Return Me.descriptionTwoField
            End Get
            Set
                Me.descriptionTwoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property designation() As String
            Get
                Return Me.designationField
            End Get
            Set
                Me.designationField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property detailChargeFRGNCR() As String
            Get
                Return Me.detailChargeFRGNCRField
            End Get
            Set
                Me.detailChargeFRGNCRField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dpinStatusN() As String
            Get
                Return Me.dpinStatusNField
            End Get
            Set
                Me.dpinStatusNField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dynStringFive() As String
            Get
                Return Me.dynStringFiveField
            End Get
            Set
                Me.dynStringFiveField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dynStringFour() As String
            Get
                Return Me.dynStringFourField
            End Get
            Set
                Me.dynStringFourField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dynStringOne() As String
            Get
                Return Me.dynStringOneField
            End Get
            Set
                Me.dynStringOneField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dynStringThre() As String
            Get
                Return Me.dynStringThreField
            End Get
            Set
                Me.dynStringThreField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dynStringTwo() As String
            Get
                Return Me.dynStringTwoField
            End Get
            Set
                Me.dynStringTwoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property extNTOPRCHRG() As String
            Get
                Return Me.extNTOPRCHRGField
            End Get
            Set
                Me.extNTOPRCHRGField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property fatherName() As String
            Get
                Return Me.fatherNameField
            End Get
            Set
                Me.fatherNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property firstLastName() As String
            Get
                Return Me.firstLastNameField
            End Get
            Set
                Me.firstLastNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Bound to an xs:short element. Text outside -32768 to 32767, or text that is not an
        ''' integer, makes XmlSerializer fail the whole deserialization instead of skipping this one
        ''' value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property flag() As Short
            Get
                Return Me.flagField
            End Get
            Set
                ' Any Short is accepted, including negative values; no range of meaningful flag
                ' values is enforced here.
                Me.flagField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property flag1() As String
            Get
                Return Me.flag1Field
            End Get
            Set
                Me.flag1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property flag2() As String
            Get
                Return Me.flag2Field
            End Get
            Set
                Me.flag2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property flag3() As String
            Get
                Return Me.flag3Field
            End Get
            Set
                Me.flag3Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property flag4() As String
            Get
                Return Me.flag4Field
            End Get
            Set
                Me.flag4Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property flag5() As String
            Get
                Return Me.flag5Field
            End Get
            Set
                Me.flag5Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property flag6() As String
            Get
                Return Me.flag6Field
            End Get
            Set
                Me.flag6Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property flag7() As String
            Get
                Return Me.flag7Field
            End Get
            Set
                Me.flag7Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property flag8() As String
            Get
                Return Me.flag8Field
            End Get
            Set
                Me.flag8Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property flag9() As String
            Get
                Return Me.flag9Field
            End Get
            Set
                Me.flag9Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property instrumentDESC() As String
            Get
                Return Me.instrumentDESCField
            End Get
            Set
                Me.instrumentDESCField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property instrumentDESCTwo() As String
            Get
                Return Me.instrumentDESCTwoField
            End Get
            Set
                Me.instrumentDESCTwoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property isoCountry() As String
            Get
                Return Me.isoCountryField
            End Get
            Set
                Me.isoCountryField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property jointChargeINV() As String
            Get
                Return Me.jointChargeINVField
            End Get
            Set
                Me.jointChargeINVField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property llpAddress() As String
            Get
                Return Me.llpAddressField
            End Get
            Set
                Me.llpAddressField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property llpName() As String
            Get
                Return Me.llpNameField
            End Get
            Set
                Me.llpNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property margin() As String
            Get
                Return Me.marginField
            End Get
            Set
                Me.marginField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Because XmlElementAttribute is applied to an array, each item is written as its own
        ''' messages element directly inside the response element, with no wrapper. IsNullable True
        ''' lets a Nothing item appear as an element marked xsi:nil instead of being skipped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("messages", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property messages() As messageTabItemDetailsDTO()
            Get
                ' Returns the stored array itself, not a copy, so changing an item through the
                ' returned array changes this object's messages too.
                Return Me.messagesField
            End Get
            Set
                ' Stores the caller's array reference, so later changes to that array show through
                ' the property. Nothing and a zero-length array both write no messages elements at
                ' all, so the XML cannot tell them apart; a one-item array writes exactly one.
                Me.messagesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nameChargeHolder() As String
            Get
                Return Me.nameChargeHolderField
            End Get
            Set
                Me.nameChargeHolderField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nameFirst() As String
            Get
                Return Me.nameFirstField
            End Get
            Set
                Me.nameFirstField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nameLast() As String
            Get
                Return Me.nameLastField
            End Get
            Set
                Me.nameLastField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nameOfApplicant() As String
            Get
                Return Me.nameOfApplicantField
            End Get
            Set
                Me.nameOfApplicantField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nameOfLLP() As String
            Get
                Return Me.nameOfLLPField
            End Get
            Set
                Me.nameOfLLPField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nameOfPartner() As String
            Get
                Return Me.nameOfPartnerField
            End Get
            Set
                Me.nameOfPartnerField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nameRegister() As String
            Get
                Return Me.nameRegisterField
            End Get
            Set
                Me.nameRegisterField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nationality() As String
            Get
                Return Me.nationalityField
            End Get
            Set
                Me.nationalityField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property noChargeHolder() As String
            Get
                Return Me.noChargeHolderField
            End Get
            Set
                Me.noChargeHolderField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property occupation() As String
            Get
                Return Me.occupationField
            End Get
            Set
                Me.occupationField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property otherPRTCLR() As String
            Get
                Return Me.otherPRTCLRField
            End Get
            Set
                Me.otherPRTCLRField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property paddCity() As String
            Get
                Return Me.paddCityField
            End Get
            Set
                Me.paddCityField = value
            End Set
        End Property
        
        ''' <summary>
        ''' paddCntryNM and addCNTRYNM differ in letter case as well as prefix. XML element matching
        ''' is case-sensitive, so each binds only to its exact spelling, and input using the other
        ''' casing is ignored.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property paddCntryNM() As String
            Get
                Return Me.paddCntryNMField
            End Get
            Set
                Me.paddCntryNMField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property paddCountry() As String
            Get
                Return Me.paddCountryField
            End Get
            Set
                Me.paddCountryField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property paddDistrict() As String
            Get
                Return Me.paddDistrictField
            End Get
            Set
                Me.paddDistrictField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property paddEmail() As String
            Get
                Return Me.paddEmailField
            End Get
            Set
                Me.paddEmailField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property paddFax() As String
            Get
                Return Me.paddFaxField
            End Get
            Set
                Me.paddFaxField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property paddLine1() As String
            Get
                Return Me.paddLine1Field
            End Get
            Set
                Me.paddLine1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property paddLine2() As String
            Get
                Return Me.paddLine2Field
            End Get
            Set
                Me.paddLine2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property paddMobile() As String
            Get
                Return Me.paddMobileField
            End Get
            Set
                Me.paddMobileField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property paddPhone() As String
            Get
                Return Me.paddPhoneField
            End Get
            Set
                Me.paddPhoneField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property paddPinCode() As String
            Get
                Return Me.paddPinCodeField
            End Get
            Set
                Me.paddPinCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property paddState() As String
            Get
                Return Me.paddStateField
            End Get
            Set
                Me.paddStateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property permenantAddress() As String
            Get
                Return Me.permenantAddressField
            End Get
            Set
                Me.permenantAddressField = value
            End Set
        End Property
        
        ''' <summary>
        ''' presentAddr and presentAddress bind to two distinct elements. Input may fill either,
        ''' both or neither, and nothing here falls back from one to the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property presentAddr() As String
            Get
                Return Me.presentAddrField
            End Get
            Set
                Me.presentAddrField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property presentAddress() As String
            Get
                Return Me.presentAddressField
            End Get
            Set
                Me.presentAddressField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property profitOne() As String
            Get
                Return Me.profitOneField
            End Get
            Set
                Me.profitOneField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property profitThree() As String
            Get
                Return Me.profitThreeField
            End Get
            Set
                Me.profitThreeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property profitTwo() As String
            Get
                Return Me.profitTwoField
            End Get
            Set
                Me.profitTwoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property propBusAct() As String
            Get
                Return Me.propBusActField
            End Get
            Set
                Me.propBusActField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property propNTREGLLP() As String
            Get
                Return Me.propNTREGLLPField
            End Get
            Set
                Me.propNTREGLLPField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property prtCLRPROPCHRG() As String
            Get
                Return Me.prtCLRPROPCHRGField
            End Get
            Set
                Me.prtCLRPROPCHRGField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property prtCLRPRSNTMOD() As String
            Get
                Return Me.prtCLRPRSNTMODField
            End Get
            Set
                Me.prtCLRPRSNTMODField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property rateOfIntrest() As String
            Get
                Return Me.rateOfIntrestField
            End Get
            Set
                Me.rateOfIntrestField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property regNumber() As String
            Get
                Return Me.regNumberField
            End Get
            Set
                Me.regNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property regOFCName() As String
            Get
                Return Me.regOFCNameField
            End Get
            Set
                Me.regOFCNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property residentOfIndia() As String
            Get
                Return Me.residentOfIndiaField
            End Get
            Set
                Me.residentOfIndiaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property satisfyDate() As Date
            Get
                Return Me.satisfyDateField
            End Get
            Set
                ' Like the twelve dates above, a value set here is written only while
                ' satisfyDateSpecified is True.
                Me.satisfyDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property satisfyDateSpecified() As Boolean
            Get
                Return Me.satisfyDateFieldSpecified
            End Get
            Set
                ' Last of the 13 Specified flags. All of them start False, so an object built in
                ' code writes none of its dates until each flag is raised.
                Me.satisfyDateFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property shortPRTPROPCH() As String
            Get
                Return Me.shortPRTPROPCHField
            End Get
            Set
                Me.shortPRTPROPCHField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property srnStatus() As String
            Get
                Return Me.srnStatusField
            End Get
            Set
                Me.srnStatusField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property statName() As String
            Get
                Return Me.statNameField
            End Get
            Set
                Me.statNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Bound to an element named state, separate from statName, addState and paddState; none of
        ''' these is filled from another.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property state() As String
            Get
                Return Me.stateField
            End Get
            Set
                Me.stateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tcBookdbets() As String
            Get
                Return Me.tcBookdbetsField
            End Get
            Set
                Me.tcBookdbetsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tcCOthers() As String
            Get
                Return Me.tcCOthersField
            End Get
            Set
                Me.tcCOthersField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tcCopyRight() As String
            Get
                Return Me.tcCopyRightField
            End Get
            Set
                Me.tcCopyRightField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tcFloatingCharge() As String
            Get
                Return Me.tcFloatingChargeField
            End Get
            Set
                Me.tcFloatingChargeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tcGoodWill() As String
            Get
                Return Me.tcGoodWillField
            End Get
            Set
                Me.tcGoodWillField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tcImmProperty() As String
            Get
                Return Me.tcImmPropertyField
            End Get
            Set
                Me.tcImmPropertyField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tcIntimmProp() As String
            Get
                Return Me.tcIntimmPropField
            End Get
            Set
                Me.tcIntimmPropField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tcOther() As String
            Get
                Return Me.tcOtherField
            End Get
            Set
                Me.tcOtherField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tcPatent() As String
            Get
                Return Me.tcPatentField
            End Get
            Set
                Me.tcPatentField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tcShip() As String
            Get
                Return Me.tcShipField
            End Get
            Set
                Me.tcShipField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tcTradeMarks() As String
            Get
                Return Me.tcTradeMarksField
            End Get
            Set
                Me.tcTradeMarksField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The lowercase m puts this after tcTradeMarks in ordinal order, and the element name
        ''' keeps that casing. An element spelled tcMovableProp would not bind here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tcmovableProp() As String
            Get
                Return Me.tcmovablePropField
            End Get
            Set
                Me.tcmovablePropField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property termsRePayment() As String
            Get
                Return Me.termsRePaymentField
            End Get
            Set
                Me.termsRePaymentField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property totalFour() As String
            Get
                Return Me.totalFourField
            End Get
            Set
                Me.totalFourField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property totalOne() As String
            Get
                Return Me.totalOneField
            End Get
            Set
                Me.totalOneField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property totalThree() As String
            Get
                Return Me.totalThreeField
            End Get
            Set
                Me.totalThreeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Last property of the class. Like the others, its place among the members follows ordinal
        ''' name order (totalFour, totalOne, totalThree, totalTwo), not numeric order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property totalTwo() As String
            Get
                Return Me.totalTwoField
            End Get
            Set
                ' Stores the text unchanged; any relation to totalOne, totalThree or totalFour has
                ' to be kept by whoever fills the object, not by this setter.
                Me.totalTwoField = value
            End Set
        End Property
    End Class
    
End Namespace
