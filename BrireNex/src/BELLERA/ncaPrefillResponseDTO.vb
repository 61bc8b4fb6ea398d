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
    ''' Holds one prefill response as flat properties that XmlSerializer fills from unqualified
    ''' child elements, and writes back out, under the namespace named on the type. Each public
    ''' property only reads or writes its private backing field, so no value is validated,
    ''' converted, trimmed or kept in step with any other member. Date and Decimal members are
    ''' paired with XmlIgnore'd Specified flags that tell a missing element from a real default
    ''' value, while the Short flag member has no such flag. messageDtails gathers repeated child
    ''' elements into an array of messageTabItemDetailsDTO. The second class carries the outcome of
    ''' an asynchronous stamp-duty prefill call, and its Result checks for an error or cancellation
    ''' before it casts the first result slot.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ncaprifill.org/wsdl")>  _
    Public Class ncaPrefillResponseDTO
        
        ''' <summary>
        ''' SerializableAttribute persists these private fields in binary form, while the XML form
        ''' follows the public property names. Renaming a field and renaming a property therefore
        ''' change different formats.
        ''' </summary>
        Private addCorrregofcField As String
        
        ''' <summary>
        ''' Identity numbers are kept as text, so leading zeros and letters survive as sent. Nothing
        ''' in this class checks their format or length.
        ''' </summary>
        Private adhaarField As String
        
        ''' <summary>
        ''' Held as text, unlike authorizedCapital. A non-numeric value passes through unchanged, so
        ''' any arithmetic needs its own parse.
        ''' </summary>
        Private amountSecuredField As String
        
        ''' <summary>
        ''' Nothing ties this to amountSecured, so the two can disagree if the response sends them
        ''' that way.
        ''' </summary>
        Private amountSecuredWordsField As String
        
        ''' <summary>
        ''' Free text with no Specified flag. An absent element and one the caller set to Nothing
        ''' look the same after deserialization.
        ''' </summary>
        Private areaOfoccuField As String
        
        ''' <summary>
        ''' Like every String member here, this is Nothing on a new instance and stays Nothing
        ''' unless a matching element is read.
        ''' </summary>
        Private artentRenchedField As String
        
        ''' <summary>
        ''' A missing element leaves this at 0, the same as a real zero. Read
        ''' authorizedCapitalSpecified before treating 0 as a value.
        ''' </summary>
        Private authorizedCapitalField As Decimal
        
        ''' <summary>
        ''' XmlSerializer links a flag to its value only through the exact name
        ''' "&lt;property&gt;Specified". If either side is renamed, the link breaks: the value is
        ''' then always written and never reported as missing.
        ''' </summary>
        Private authorizedCapitalFieldSpecified As Boolean
        
        ''' <summary>
        ''' categoryCompany, classCompany, subCatCompany, typeCompany and companyType are separate
        ''' strings. Nothing here derives one from another or checks that they agree.
        ''' </summary>
        Private categoryCompanyField As String
        
        ''' <summary>
        ''' cityOne is unrelated to presentAddCity. Either, both or neither may be filled, and
        ''' nothing copies one into the other.
        ''' </summary>
        Private cityOneField As String
        
        Private classCompanyField As String
        
        ''' <summary>
        ''' Stored exactly as sent, with no case folding, lookup or length check, so codes of any
        ''' form pass through.
        ''' </summary>
        Private cntryCodeField As String
        
        ''' <summary>
        ''' A single free-text value, unlike the present-address group, which keeps lines, city,
        ''' state and pincode apart.
        ''' </summary>
        Private companyAddressField As String
        
        Private companyOrg1Field As String
        
        Private companyTypeField As String
        
        ''' <summary>
        ''' country, presentAddCountry and nationality are three unlinked strings, and no code here
        ''' reconciles them.
        ''' </summary>
        Private countryField As String
        
        ''' <summary>
        ''' Holds Date.MinValue when the element is absent, so check crDatSpecified before using it.
        ''' </summary>
        Private crDatField As Date
        
        ''' <summary>
        ''' False on a new instance, so crDat is left out of serialized output until a caller sets
        ''' this to True.
        ''' </summary>
        Private crDatFieldSpecified As Boolean
        
        ''' <summary>
        ''' Same rule as crDat: Date.MinValue plus creationDateSpecified False means the element was
        ''' not sent.
        ''' </summary>
        Private creationDateField As Date
        
        ''' <summary>
        ''' Assigning creationDate does not change this flag, so a caller building a request must
        ''' also set creationDateSpecified to True.
        ''' </summary>
        Private creationDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' With no DataType on its attribute this maps to xs:dateTime, so the value may carry a
        ''' time of day. Compare on .Date when only the day matters.
        ''' </summary>
        Private dateOfBirthField As Date
        
        ''' <summary>
        ''' Paired with dateOfBirth in the same way as the other date flags. The dateOfBirth setter
        ''' never touches it.
        ''' </summary>
        Private dateOfBirthFieldSpecified As Boolean
        
        Private descriptionOneField As String
        
        ''' <summary>
        ''' durationMonth and durationYear stay as text. For example, "6" and "2" remain strings,
        ''' and any span built from them needs the caller to parse both and handle Nothing.
        ''' </summary>
        Private durationMonthField As String
        
        Private durationYearField As String
        
        Private educationQualField As String
        
        ''' <summary>
        ''' Any string is stored, including one without an at sign or one that is empty, because no
        ''' format check exists here.
        ''' </summary>
        Private emailField As String
        
        ''' <summary>
        ''' familyName and surName are separate members, and nothing here chooses between them or
        ''' copies one into the other.
        ''' </summary>
        Private familyNameField As String
        
        ''' <summary>
        ''' The split father-name parts and fatherName arrive independently. Nothing here joins the
        ''' parts or splits the whole, so they can differ.
        ''' </summary>
        Private fatherFirstNameField As String
        
        Private fatherLastNameField As String
        
        Private fatherMiddleNameField As String
        
        ''' <summary>
        ''' rbFatherName is another unlinked father-name string, beside fatherName and its split
        ''' parts.
        ''' </summary>
        Private fatherNameField As String
        
        ''' <summary>
        ''' firstName, middleName, surName and familyName are never combined into personName or
        ''' namePerson. Those whole-name strings arrive on their own.
        ''' </summary>
        Private firstNameField As String
        
        ''' <summary>
        ''' There is no Specified companion, so a missing flag and an explicit 0 both read as 0. A
        ''' value outside -32768..32767 fails the whole response with InvalidOperationException
        ''' rather than only this member.
        ''' </summary>
        Private flagField As Short
        
        ''' <summary>
        ''' Text, unlike flag, and nothing here maps it to a number.
        ''' </summary>
        Private flagOneField As String
        
        Private flagTwoField As String
        
        ''' <summary>
        ''' Text rather than Boolean, so values such as "Y" or "1" stay exactly as given, and
        ''' nothing here interprets them.
        ''' </summary>
        Private havingShareCapitalField As String
        
        ''' <summary>
        ''' Text, so a mixed value such as "12A" survives unchanged.
        ''' </summary>
        Private houseNumField As String
        
        Private isoField As String
        
        ''' <summary>
        ''' Starts as Nothing and stays Nothing when no messageDtails element arrives; it does not
        ''' become an empty array.
        ''' </summary>
        Private messageDtailsField() As messageTabItemDetailsDTO
        
        Private middleNameField As String
        
        ''' <summary>
        ''' Date.MinValue with modifyDateSpecified False means the element was absent, not that the
        ''' record dates from year 1.
        ''' </summary>
        Private modifyDateField As Date
        
        ''' <summary>
        ''' False on a new instance. It becomes True on deserialization only when a modifyDate
        ''' element was read.
        ''' </summary>
        Private modifyDateFieldSpecified As Boolean
        
        Private nameChrgHolderField As String
        
        Private nameLField As String
        
        Private nameOrgOneField As String
        
        Private namePersonField As String
        
        Private nameROCField As String
        
        Private nationalityField As String
        
        ''' <summary>
        ''' nomidProof and nomresProof are plain strings. No list of allowed values is enforced
        ''' here.
        ''' </summary>
        Private nomidProofField As String
        
        Private nomresProofField As String
        
        ''' <summary>
        ''' paFax, paPhone, paState and the paddressLine members form one address group, separate
        ''' from the presentAdd group. Neither group fills the other.
        ''' </summary>
        Private paFaxField As String
        
        Private paPhoneField As String
        
        Private paStateField As String
        
        Private paddressLineOneField As String
        
        Private paddressLineTwoField As String
        
        ''' <summary>
        ''' Text with no pattern check, so any casing or length is kept as received.
        ''' </summary>
        Private panField As String
        
        Private passportField As String
        
        ''' <summary>
        ''' Several address members exist (permanantAdd, presentAdd, residentialAddr, rbAddress,
        ''' companyAddress, addCorrregofc). Nothing here keeps them consistent or chooses among
        ''' them.
        ''' </summary>
        Private permanantAddField As String
        
        ''' <summary>
        ''' personName is separate from namePerson, and both can be filled with different text.
        ''' </summary>
        Private personNameField As String
        
        Private placeOfBirthField As String
        
        ''' <summary>
        ''' postCodeOne is independent of presentAddPincode, and both are text, so leading zeros
        ''' survive in each.
        ''' </summary>
        Private postCodeOneField As String
        
        ''' <summary>
        ''' A whole-address string kept beside the split presentAdd fields. Nothing checks that it
        ''' matches them.
        ''' </summary>
        Private presentAddField As String
        
        Private presentAddCityField As String
        
        Private presentAddCountryField As String
        
        Private presentAddFaxField As String
        
        Private presentAddLineOneField As String
        
        Private presentAddLineTwoField As String
        
        Private presentAddPhoneField As String
        
        ''' <summary>
        ''' Kept as text so a code with a leading zero survives as sent.
        ''' </summary>
        Private presentAddPincodeField As String
        
        Private presentAddStateField As String
        
        ''' <summary>
        ''' rbAddress is one more independent address string, with no link to the rb name or gender
        ''' members.
        ''' </summary>
        Private rbAddressField As String
        
        Private rbFatherNameField As String
        
        ''' <summary>
        ''' Gender kept as free text, and no set of allowed values is checked here.
        ''' </summary>
        Private rbGenderField As String
        
        Private regionField As String
        
        Private residentialAddrField As String
        
        ''' <summary>
        ''' The property spelled the same way binds to the element. Changing that spelling stops the
        ''' value from being read.
        ''' </summary>
        Private rigistarOfficeField As String
        
        ''' <summary>
        ''' Date.MinValue when absent; satisfyDateSpecified tells a missing date from a real one.
        ''' </summary>
        Private satisfyDateField As Date
        
        ''' <summary>
        ''' Pairs with satisfyDate. Only True lets satisfyDate be written on serialization.
        ''' </summary>
        Private satisfyDateFieldSpecified As Boolean
        
        ''' <summary>
        ''' state1, paState, presentAddState and statePropComp are four unlinked strings.
        ''' </summary>
        Private state1Field As String
        
        Private statePropCompField As String
        
        Private streetField As String
        
        ''' <summary>
        ''' Plain text, stored and returned without change.
        ''' </summary>
        Private stringOut1Field As String
        
        Private subCatCompanyField As String
        
        Private surNameField As String
        
        Private typeCompanyField As String
        
        ''' <summary>
        ''' Text, so any letters, digits and leading zeros stay as sent.
        ''' </summary>
        Private voteridCrdField As String
        
        ''' <summary>
        ''' Its property is declared last, after voteridCrd, outside the alphabetical run.
        ''' XmlSerializer writes elements in property declaration order, so moving that property
        ''' moves pMobile in serialized output.
        ''' </summary>
        Private pMobileField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property addCorrregofc() As String
            Get
                ' The property name doubles as the XML element name and is matched
                ' case-sensitively. The spelling must stay exactly as the service sends it, or the
                ' value silently stays Nothing.
                Return Me.addCorrregofcField
            End Get
            Set
                ' Stored as given. No trimming, length check or null check happens anywhere in
                ' this class.
                Me.addCorrregofcField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property adhaar() As String
            Get
                ' Returns the stored reference. Strings are immutable, so a caller cannot change
                ' this object's value through the returned string.
                Return Me.adhaarField
            End Get
            Set
                ' Assigning Nothing clears the value. IsNullable is not set, so a Nothing string
                ' is then left out of serialized output instead of being written as nil.
                Me.adhaarField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property amountSecured() As String
            Get
                ' Callers who need a number must parse this themselves and allow for Nothing, an
                ' empty string from an empty element, or text that is not numeric.
                Return Me.amountSecuredField
            End Get
            Set
                Me.amountSecuredField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property amountSecuredWords() As String
            Get
                ' Returned as received, with no check against amountSecured.
                Return Me.amountSecuredWordsField
            End Get
            Set
                Me.amountSecuredWordsField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property areaOfoccu() As String
            Get
                ' Because no Order is set on these attributes, XmlSerializer accepts this element
                ' anywhere among its siblings when reading.
                Return Me.areaOfoccuField
            End Get
            Set
                Me.areaOfoccuField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property artentRenched() As String
            Get
                ' An incoming element whose name matches no property is skipped by default rather
                ' than rejected, so a misspelled element leaves this at Nothing without any error.
                Return Me.artentRenchedField
            End Get
            Set
                Me.artentRenchedField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property authorizedCapital() As Decimal
            Get
                ' Deserialization parses the text with xs:decimal rules. "2500000.50" becomes
                ' 2500000.50D, while text that is not a decimal, such as one with an exponent,
                ' fails the whole response.
                Return Me.authorizedCapitalField
            End Get
            Set
                Me.authorizedCapitalField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property authorizedCapitalSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag from appearing as an element of its own. XmlSerializer
                ' sets it True only when authorizedCapital was present in the response.
                Return Me.authorizedCapitalFieldSpecified
            End Get
            Set
                ' When serializing, False here suppresses the authorizedCapital element even if
                ' the Decimal holds a nonzero value.
                Me.authorizedCapitalFieldSpecified = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property categoryCompany() As String
            Get
                ' If the same element appears twice, XmlSerializer keeps the first occurrence and
                ' treats later ones as unknown nodes.
                Return Me.categoryCompanyField
            End Get
            Set
                Me.categoryCompanyField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property cityOne() As String
            Get
                Return Me.cityOneField
            End Get
            Set
                Me.cityOneField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property classCompany() As String
            Get
                Return Me.classCompanyField
            End Get
            Set
                Me.classCompanyField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property cntryCode() As String
            Get
                ' Returns the raw text. Any comparison with a fixed code list is left to the
                ' caller, including the choice of case sensitivity.
                Return Me.cntryCodeField
            End Get
            Set
                Me.cntryCodeField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property companyAddress() As String
            Get
                ' companyAddress is written as one element whose text is the whole string. Line
                ' breaks inside it are kept as character data.
                Return Me.companyAddressField
            End Get
            Set
                Me.companyAddressField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property companyOrg1() As String
            Get
                Return Me.companyOrg1Field
            End Get
            Set
                Me.companyOrg1Field = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property companyType() As String
            Get
                Return Me.companyTypeField
            End Get
            Set
                Me.companyTypeField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property country() As String
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property crDat() As Date
            Get
                ' A new instance returns Date.MinValue here. Only crDatSpecified shows whether a
                ' real date was read.
                Return Me.crDatField
            End Get
            Set
                ' Assigning a date leaves crDatSpecified unchanged, so the date is not written
                ' until the flag is set as well.
                Me.crDatField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property crDatSpecified() As Boolean
            Get
                ' After deserialization this is True only if a crDat element was present. A caller
                ' that builds an instance by hand must set it.
                Return Me.crDatFieldSpecified
            End Get
            Set
                Me.crDatFieldSpecified = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property creationDate() As Date
            Get
                ' creationDate is never compared with modifyDate or satisfyDate here, so any order
                ' between them is possible.
                Return Me.creationDateField
            End Get
            Set
                Me.creationDateField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property creationDateSpecified() As Boolean
            Get
                Return Me.creationDateFieldSpecified
            End Get
            Set
                ' Setting True while creationDate still holds Date.MinValue writes that minimum
                ' date instead of leaving the element out.
                Me.creationDateFieldSpecified = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dateOfBirth() As Date
            Get
                ' An age or range check must first confirm dateOfBirthSpecified. Otherwise an
                ' absent date reads as the earliest possible date and passes any "born before"
                ' test.
                Return Me.dateOfBirthField
            End Get
            Set
                Me.dateOfBirthField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dateOfBirthSpecified() As Boolean
            Get
                Return Me.dateOfBirthFieldSpecified
            End Get
            Set
                ' Setting False drops dateOfBirth from output even when the Date field holds a
                ' real value.
                Me.dateOfBirthFieldSpecified = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property descriptionOne() As String
            Get
                ' Returned as stored, with no length limit applied here.
                Return Me.descriptionOneField
            End Get
            Set
                Me.descriptionOneField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property durationMonth() As String
            Get
                ' Returns Nothing, not "0", when the element was absent.
                Return Me.durationMonthField
            End Get
            Set
                Me.durationMonthField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property durationYear() As String
            Get
                Return Me.durationYearField
            End Get
            Set
                Me.durationYearField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property educationQual() As String
            Get
                Return Me.educationQualField
            End Get
            Set
                Me.educationQualField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property email() As String
            Get
                ' Returns the text as received, and any address check is up to the caller.
                Return Me.emailField
            End Get
            Set
                Me.emailField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property familyName() As String
            Get
                Return Me.familyNameField
            End Get
            Set
                Me.familyNameField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property fatherFirstName() As String
            Get
                ' Father-name parts come back exactly as sent. An empty element gives an empty
                ' string, and an absent one gives Nothing.
                Return Me.fatherFirstNameField
            End Get
            Set
                Me.fatherFirstNameField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property fatherLastName() As String
            Get
                Return Me.fatherLastNameField
            End Get
            Set
                Me.fatherLastNameField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property fatherMiddleName() As String
            Get
                Return Me.fatherMiddleNameField
            End Get
            Set
                Me.fatherMiddleNameField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property fatherName() As String
            Get
                Return Me.fatherNameField
            End Get
            Set
                ' Stored as given. Assigning fatherName does not split it into the first, middle
                ' and last parts.
                Me.fatherNameField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property firstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set
                ' Assigning firstName leaves personName and namePerson unchanged.
                Me.firstNameField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property flag() As Short
            Get
                ' Zero here cannot be told apart from an absent element; see the field note.
                Return Me.flagField
            End Get
            Set
                ' Any Short is accepted. Serialization always writes a flag element, 0 included,
                ' because no Specified flag exists to suppress it.
                Me.flagField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property flagOne() As String
            Get
                ' Compared with flag, this returns Nothing rather than 0 when absent, so the two
                ' need different missing-value checks.
                Return Me.flagOneField
            End Get
            Set
                Me.flagOneField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property flagTwo() As String
            Get
                Return Me.flagTwoField
            End Get
            Set
                Me.flagTwoField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property havingShareCapital() As String
            Get
                ' The raw text is returned, so callers must decide how to read it as yes or no.
                Return Me.havingShareCapitalField
            End Get
            Set
                Me.havingShareCapitalField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property houseNum() As String
            Get
                Return Me.houseNumField
            End Get
            Set
                Me.houseNumField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property iso() As String
            Get
                ' Returned unchanged, and no table lookup or case change happens here.
                Return Me.isoField
            End Get
            Set
                Me.isoField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("messageDtails", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property messageDtails() As messageTabItemDetailsDTO()
            Get
                ' Returns the stored array itself, so edits to its slots show up in this object.
                ' Items come from repeated messageDtails siblings with no wrapper element. An item
                ' sent as xsi:nil becomes Nothing because IsNullable is True, so callers must
                ' allow for Nothing entries.
                Return Me.messageDtailsField
            End Get
            Set
                ' Keeps the caller's array reference, so later changes by the caller also change
                ' this object.
                Me.messageDtailsField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property middleName() As String
            Get
                ' Nothing when absent, so code that joins name parts must handle Nothing as well
                ' as empty strings.
                Return Me.middleNameField
            End Get
            Set
                Me.middleNameField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property modifyDate() As Date
            Get
                ' Date.MinValue here has meaning only together with modifyDateSpecified. Nothing
                ' stops modifyDate from being earlier than creationDate.
                Return Me.modifyDateField
            End Get
            Set
                Me.modifyDateField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property modifyDateSpecified() As Boolean
            Get
                Return Me.modifyDateFieldSpecified
            End Get
            Set
                ' Assigning modifyDate alone leaves this False, so the date would be dropped from
                ' serialized output.
                Me.modifyDateFieldSpecified = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nameChrgHolder() As String
            Get
                ' Plain text, with no link to the person or company name members.
                Return Me.nameChrgHolderField
            End Get
            Set
                Me.nameChrgHolderField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nameL() As String
            Get
                Return Me.nameLField
            End Get
            Set
                Me.nameLField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nameOrgOne() As String
            Get
                Return Me.nameOrgOneField
            End Get
            Set
                Me.nameOrgOneField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property namePerson() As String
            Get
                ' namePerson is independent of personName, so callers must choose which one to
                ' read.
                Return Me.namePersonField
            End Get
            Set
                Me.namePersonField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nameROC() As String
            Get
                ' Returned as stored, without normalizing case or whitespace.
                Return Me.nameROCField
            End Get
            Set
                Me.nameROCField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nationality() As String
            Get
                ' Not checked against country or presentAddCountry.
                Return Me.nationalityField
            End Get
            Set
                Me.nationalityField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nomidProof() As String
            Get
                Return Me.nomidProofField
            End Get
            Set
                Me.nomidProofField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property nomresProof() As String
            Get
                Return Me.nomresProofField
            End Get
            Set
                Me.nomresProofField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property paFax() As String
            Get
                Return Me.paFaxField
            End Get
            Set
                Me.paFaxField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property paPhone() As String
            Get
                ' Phone numbers are text, so leading zeros and separators survive, and nothing
                ' here validates digits.
                Return Me.paPhoneField
            End Get
            Set
                Me.paPhoneField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property paState() As String
            Get
                Return Me.paStateField
            End Get
            Set
                Me.paStateField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property paddressLineOne() As String
            Get
                ' paddressLineOne and paddressLineTwo are never joined into a single address by
                ' this class.
                Return Me.paddressLineOneField
            End Get
            Set
                Me.paddressLineOneField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property paddressLineTwo() As String
            Get
                Return Me.paddressLineTwoField
            End Get
            Set
                Me.paddressLineTwoField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property pan() As String
            Get
                ' Returned as received. Any casing or pattern check is left to callers.
                Return Me.panField
            End Get
            Set
                Me.panField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property passport() As String
            Get
                Return Me.passportField
            End Get
            Set
                Me.passportField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property permanantAdd() As String
            Get
                ' The spelling of this property name is what binds the element, so correcting it
                ' would stop values from being read.
                Return Me.permanantAddField
            End Get
            Set
                Me.permanantAddField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property personName() As String
            Get
                Return Me.personNameField
            End Get
            Set
                Me.personNameField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property placeOfBirth() As String
            Get
                Return Me.placeOfBirthField
            End Get
            Set
                Me.placeOfBirthField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property postCodeOne() As String
            Get
                ' Text, so a value with a leading zero keeps it.
                Return Me.postCodeOneField
            End Get
            Set
                Me.postCodeOneField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property presentAdd() As String
            Get
                ' presentAdd is not rebuilt from the presentAddLine fields when they change.
                Return Me.presentAddField
            End Get
            Set
                Me.presentAddField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property presentAddCity() As String
            Get
                Return Me.presentAddCityField
            End Get
            Set
                Me.presentAddCityField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property presentAddCountry() As String
            Get
                Return Me.presentAddCountryField
            End Get
            Set
                Me.presentAddCountryField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property presentAddFax() As String
            Get
                Return Me.presentAddFaxField
            End Get
            Set
                Me.presentAddFaxField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property presentAddLineOne() As String
            Get
                ' presentAddLineOne and presentAddLineTwo are set independently. Clearing one
                ' leaves the other as it was.
                Return Me.presentAddLineOneField
            End Get
            Set
                Me.presentAddLineOneField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property presentAddLineTwo() As String
            Get
                Return Me.presentAddLineTwoField
            End Get
            Set
                Me.presentAddLineTwoField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property presentAddPhone() As String
            Get
                Return Me.presentAddPhoneField
            End Get
            Set
                Me.presentAddPhoneField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property presentAddPincode() As String
            Get
                ' Returns the pincode as text. Converting it to a number would drop a leading
                ' zero, so keep it as a string when comparing.
                Return Me.presentAddPincodeField
            End Get
            Set
                Me.presentAddPincodeField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property presentAddState() As String
            Get
                Return Me.presentAddStateField
            End Get
            Set
                Me.presentAddStateField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property rbAddress() As String
            Get
                Return Me.rbAddressField
            End Get
            Set
                Me.rbAddressField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property rbFatherName() As String
            Get
                ' rbFatherName is not synchronized with fatherName or its parts.
                Return Me.rbFatherNameField
            End Get
            Set
                Me.rbFatherNameField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property rbGender() As String
            Get
                ' Returned unchanged, and callers must handle Nothing and unexpected text.
                Return Me.rbGenderField
            End Get
            Set
                Me.rbGenderField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property region() As String
            Get
                ' Free text with no link to state1 or country.
                Return Me.regionField
            End Get
            Set
                Me.regionField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property residentialAddr() As String
            Get
                Return Me.residentialAddrField
            End Get
            Set
                Me.residentialAddrField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property rigistarOffice() As String
            Get
                ' Text stored without trimming, so trailing spaces in the response are kept.
                Return Me.rigistarOfficeField
            End Get
            Set
                Me.rigistarOfficeField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property satisfyDate() As Date
            Get
                ' satisfyDate is not checked against creationDate, and satisfyDateSpecified must
                ' be read before using it.
                Return Me.satisfyDateField
            End Get
            Set
                Me.satisfyDateField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property satisfyDateSpecified() As Boolean
            Get
                Return Me.satisfyDateFieldSpecified
            End Get
            Set
                ' Setting True with no date assigned writes Date.MinValue rather than omitting
                ' satisfyDate.
                Me.satisfyDateFieldSpecified = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property state1() As String
            Get
                ' Plain text. state1 and the other state members can disagree.
                Return Me.state1Field
            End Get
            Set
                Me.state1Field = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property statePropComp() As String
            Get
                Return Me.statePropCompField
            End Get
            Set
                Me.statePropCompField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property street() As String
            Get
                Return Me.streetField
            End Get
            Set
                Me.streetField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property stringOut1() As String
            Get
                ' Returned as received, and no format is applied here.
                Return Me.stringOut1Field
            End Get
            Set
                Me.stringOut1Field = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property subCatCompany() As String
            Get
                Return Me.subCatCompanyField
            End Get
            Set
                Me.subCatCompanyField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property surName() As String
            Get
                ' Assigning surName does not update familyName, personName or namePerson.
                Return Me.surNameField
            End Get
            Set
                Me.surNameField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property typeCompany() As String
            Get
                Return Me.typeCompanyField
            End Get
            Set
                Me.typeCompanyField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property voteridCrd() As String
            Get
                ' Text, so the identifier keeps its letters and leading zeros.
                Return Me.voteridCrdField
            End Get
            Set
                Me.voteridCrdField = Value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property pMobile() As String
            Get
                ' pMobile, paPhone and presentAddPhone are three separate strings, and none is
                ' normalized or checked.
                Return Me.pMobileField
            End Get
            Set
                ' Stored as given. A Nothing value leaves pMobile out of serialized output.
                Me.pMobileField = Value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getNCAStampDutyPrefillDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion arguments for the asynchronous stamp-duty prefill call. Holds the out-values
        ''' of the finished call, with slot 0 as the return value. On failure or cancellation it may
        ''' hold nothing usable.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly builds these arguments, passing through the error,
        ''' cancel flag and user state of the finished call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the error, cancel flag and user state, so
            ' RaiseExceptionIfNecessary in Result can act on them later.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the caller's array reference without copying. Result reads slot 0 of this same
            ' array, so later changes to the array by the creator would show through.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ncaStampDutyPrefillResponseDTO
            Get
                ' This must run before the cast. It throws TargetInvocationException wrapping
                ' Error when the call failed, and InvalidOperationException when the call was
                ' cancelled. As a result, Result never indexes or casts a missing result.
                Me.RaiseExceptionIfNecessary
                ' CType under Option Strict Off: an object of any other type raises
                ' InvalidCastException here.
                Return CType(Me.results(0),ncaStampDutyPrefillResponseDTO)
            End Get
        End Property
    End Class
End Namespace
