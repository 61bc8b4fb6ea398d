' Defines plain data carriers that XmlSerializer maps to and from XML for web-service replies
' about stamp duty, authorised persons, companies, directors and filings. Each public property
' reads or writes one private backing field and does no checking, so whatever the caller or
' serializer stores comes back unchanged, including Nothing and empty strings. Element names come
' from property names and each class's XML namespace from its XmlType attribute. String properties
' marked IsNullable travel as nil elements when Nothing. ProposedCompanyReturnDDto is a base type
' whose XmlInclude list lets three subclasses travel in its place, and StmpWithDocReturnDDto nests
' three StampAndDocDDto slots.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BELLERA
    
    ''' <summary>
    ''' This type has its own XML namespace, unlike every other class here, so its children
    ''' strDocType and FStampDuty are qualified with that namespace even when the object sits inside
    ''' StmpWithDocReturnDDto. Changing the namespace stops existing documents from matching.
    ''' Serializable lets formatter-based serializers copy the private fields, DebuggerStepThrough
    ''' makes the debugger step over these accessors, and DesignerCategory("code") stops the
    ''' designer from opening the class as a component.
    ''' </summary>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://dto.common.messageinterface.business.mydca.dca21.com"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class StampAndDocDDto
        
        ''' <summary>
        ''' Backing store for strDocType. Binary formatters record private fields by name, so
        ''' renaming this field breaks reading data saved under the old name. XmlSerializer sees
        ''' only the public property, so the XML stays the same.
        ''' </summary>
        Private strDocTypeField As String
        
        ''' <summary>
        ''' Holds the duty as text. StampDutyReturnDDto.FStampDuty is a Double, so code copying
        ''' between the two must format or parse the value. A string such as "150.50" only becomes
        ''' 150.5 if the culture used for parsing treats the dot as a decimal separator.
        ''' </summary>
        Private fStampDutyField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDocType() As String
            Get
                ' Returns the stored reference as is, with no trimming or defaulting, so an empty
                ' string stays empty and Nothing stays Nothing.
                Return Me.strDocTypeField
            End Get
            Set
                ' Because IsNullable is True, a Nothing stored here is written as an element
                ' carrying xsi:nil="true" rather than being left out, and such an element reads
                ' back as Nothing.
                Me.strDocTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property FStampDuty() As String
            Get
                ' The property name, capital F included, is the XML element name. Renaming the
                ' property changes the wire format even though the backing field is untouched.
                Return Me.fStampDutyField
            End Get
            Set
                ' No numeric or range check is made, so text that is not a number is accepted here
                ' and passed on to whoever reads it.
                Me.fStampDutyField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://dto.eforms.business.mydca.dca21.com"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class StmpWithDocReturnDDto
        
        ''' <summary>
        ''' The class offers three fixed slots rather than a collection, so one instance can carry
        ''' at most three StampAndDocDDto entries. Each slot is written as its own element,
        ''' objStampAndDocDDto1 to objStampAndDocDDto3.
        ''' </summary>
        Private objStampAndDocDDto1Field As StampAndDocDDto
        
        ''' <summary>
        ''' The slots are independent of each other. Filling the second slot while the first is
        ''' Nothing is allowed, and the output is then a nil first element followed by a populated
        ''' second one.
        ''' </summary>
        Private objStampAndDocDDto2Field As StampAndDocDDto
        
        ''' <summary>
        ''' The third slot follows the same rules. Adding a fourth would need a new property,
        ''' because nothing here iterates over the slots.
        ''' </summary>
        Private objStampAndDocDDto3Field As StampAndDocDDto
        
        ''' <summary>
        ''' This status is a value type with no matching Specified flag, so XmlSerializer writes it
        ''' for every instance. An incoming document that lacks the element leaves it at 0, which
        ''' cannot be told apart from an explicit 0.
        ''' </summary>
        Private iStatusField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property objStampAndDocDDto1() As StampAndDocDDto
            Get
                ' Returns the same StampAndDocDDto instance that was assigned, not a copy, so
                ' edits made through the returned object show up in this reply too.
                Return Me.objStampAndDocDDto1Field
            End Get
            Set
                ' The outer element objStampAndDocDDto1 takes this class's namespace, while the
                ' children inside it take StampAndDocDDto's namespace. Anything reading this reply
                ' must accept that mix of namespaces.
                Me.objStampAndDocDDto1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property objStampAndDocDDto2() As StampAndDocDDto
            Get
                ' Same reference semantics as slot 1. Reading an unset slot gives Nothing, so
                ' callers must check before touching strDocType or FStampDuty.
                Return Me.objStampAndDocDDto2Field
            End Get
            Set
                Me.objStampAndDocDDto2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property objStampAndDocDDto3() As StampAndDocDDto
            Get
                ' Reading an unset slot gives Nothing, not an empty StampAndDocDDto, because no
                ' constructor fills the slots.
                Return Me.objStampAndDocDDto3Field
            End Get
            Set
                Me.objStampAndDocDDto3Field = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IStatus() As Integer
            Get
                ' Carries whatever code the sender set. The class itself never sets it, so a
                ' freshly built instance reports 0.
                Return Me.iStatusField
            End Get
            Set
                Me.iStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://dto.eforms.business.mydca.dca21.com"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AuthorisedPersonsBlockReturnDDto
        
        ''' <summary>
        ''' The address arrives as one free-text string. DIN3ReturnDto offers split line, city,
        ''' state, country and PIN fields instead.
        ''' </summary>
        Private strAddressDetailsField As String
        
        ''' <summary>
        ''' Free text with no list of allowed values. Comparing it with other data means matching
        ''' exact strings, including case and spacing.
        ''' </summary>
        Private strNationalityField As String
        
        Private strOccupationField As String
        
        ''' <summary>
        ''' Surname and forename are held apart and the class never joins them. A caller building a
        ''' display name must do it, for example strForeName "A" and strSurName "B" joined as "A B".
        ''' </summary>
        Private strSurNameField As String
        
        Private strForeNameField As String
        
        ''' <summary>
        ''' The status field sits last here but first in CmpnyDetailsForSrnReturnDDto. XmlSerializer
        ''' normally writes members in declaration order, so moving a field changes element order
        ''' for receivers that validate against a sequence.
        ''' </summary>
        Private iStatusField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strAddressDetails() As String
            Get
                ' Returns the stored text unchanged; line breaks inside the address, if any, pass
                ' through as they are.
                Return Me.strAddressDetailsField
            End Get
            Set
                Me.strAddressDetailsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strNationality() As String
            Get
                ' A nil element on input gives Nothing here, while an empty element gives an empty
                ' string, so readers that treat both as "no value" must test for both.
                Return Me.strNationalityField
            End Get
            Set
                Me.strNationalityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strOccupation() As String
            Get
                Return Me.strOccupationField
            End Get
            Set
                Me.strOccupationField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strSurName() As String
            Get
                ' XmlElement on the property governs both reading and writing, so a document using
                ' a differently cased element name, such as strSurname, leaves this property at
                ' Nothing.
                Return Me.strSurNameField
            End Get
            Set
                Me.strSurNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strForeName() As String
            Get
                Return Me.strForeNameField
            End Get
            Set
                Me.strForeNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IStatus() As Integer
            Get
                Return Me.iStatusField
            End Get
            Set
                ' Values set here go out as a plain integer element. Because of the missing
                ' Specified flag, there is no way to leave it out of the output.
                Me.iStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://dto.eforms.business.mydca.dca21.com"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ProposedCINAddReturnDDto
        
        ''' <summary>
        ''' Company address as one block of text, next to the name and the strCIN identifier. No
        ''' field in this class splits the address into lines.
        ''' </summary>
        Private strCompanyAddressDetailsField As String
        
        Private strCompanyNameField As String
        
        ''' <summary>
        ''' The element name is strCIN in exactly this casing, while SRNDetails67ReturnDDto uses
        ''' strCin. XML names are case-sensitive, so these are two different elements even though
        ''' Visual Basic treats the identifiers alike.
        ''' </summary>
        Private strCINField As String
        
        ''' <summary>
        ''' Same status convention as the other reply types: 0 is both the default and the result of
        ''' an incoming document that omits the element.
        ''' </summary>
        Private iStatusField As Integer
        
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
                Me.strCompanyNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCIN() As String
            Get
                ' The identifier is kept as text, so any leading zeros or letters survive a round
                ' trip unchanged.
                Return Me.strCINField
            End Get
            Set
                Me.strCINField = value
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
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://dto.eforms.business.mydca.dca21.com"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CmpnyDetailsForSrnReturnDDto
        
        ''' <summary>
        ''' Status is declared first here. With XmlSerializer's usual declaration-order output, it
        ''' comes before the string elements in this reply, unlike classes that declare it last.
        ''' </summary>
        Private iStatusField As Integer
        
        ''' <summary>
        ''' One name field per identifier kind: this one pairs with the CIN branch and
        ''' strFCRNCmpnyName with the FCRN branch. Nothing in the class makes sure only the matching
        ''' one is filled.
        ''' </summary>
        Private strCINCmpnyNameField As String
        
        ''' <summary>
        ''' A single identifier that may hold either kind. The class keeps no flag saying which, so
        ''' a reader has to judge from which name and FCRN fields are filled.
        ''' </summary>
        Private strCINorFCRNField As String
        
        ''' <summary>
        ''' The address is split into three line fields plus city, state, country and PIN. No
        ''' combined address string exists here, so callers join the lines themselves.
        ''' </summary>
        Private strCmpnyAddressLn1Field As String
        
        Private strCmpnyAddressLn2Field As String
        
        Private strCmpnyAddressLn3Field As String
        
        ''' <summary>
        ''' Category, sub-category and type are independent strings. The class does not check that a
        ''' sub-category belongs to the given category.
        ''' </summary>
        Private strCmpnyCatgryField As String
        
        Private strCmpnyNameField As String
        
        Private strCmpnySubCatgryField As String
        
        Private strCmpnyTypeField As String
        
        ''' <summary>
        ''' Stored as given. No format check is made, so a missing "@" is passed on unchanged.
        ''' </summary>
        Private strEmailIdField As String
        
        Private strFCRNCmpnyNameField As String
        
        ''' <summary>
        ''' Country name and country code are separate fields that are never compared, so they can
        ''' disagree without any error here.
        ''' </summary>
        Private strFCRNCountryField As String
        
        Private strFCRNCountryCodeField As String
        
        ''' <summary>
        ''' Office type and the "others" text both come from the FCRN branch. A record carrying a
        ''' CIN may simply leave them Nothing, which travels as nil elements.
        ''' </summary>
        Private strFCRNOfficeTypeField As String
        
        Private strFCRNOthrsField As String
        
        Private strAltSchemeField As String
        
        Private strCountryField As String
        
        ''' <summary>
        ''' Spelled strCUID here but strCuid in SRNDetails67ReturnDDto. The two element names are
        ''' not interchangeable on the wire.
        ''' </summary>
        Private strCUIDField As String
        
        Private strStateField As String
        
        Private strCityCodeField As String
        
        ''' <summary>
        ''' The PIN code is a string, so a value such as "012345" keeps its leading zero. An Integer
        ''' field would turn it into 12345.
        ''' </summary>
        Private strPinCodeField As String
        
        '''<remarks/>
        Public Property IStatus() As Integer
            Get
                ' As the first declared member, this is normally the first element written. Its
                ' value type means it is written even when no other field is set.
                Return Me.iStatusField
            End Get
            Set
                Me.iStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCINCmpnyName() As String
            Get
                ' A nil or missing element leaves this Nothing. Callers that concatenate names
                ' should guard against that before joining.
                Return Me.strCINCmpnyNameField
            End Get
            Set
                Me.strCINCmpnyNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCINorFCRN() As String
            Get
                ' Returns the raw identifier with no normalisation of case or whitespace, so
                ' comparisons against stored identifiers must allow for that.
                Return Me.strCINorFCRNField
            End Get
            Set
                Me.strCINorFCRNField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCmpnyAddressLn1() As String
            Get
                ' Address lines may be filled out of order; a Nothing second line with a filled
                ' third line is kept exactly as received.
                Return Me.strCmpnyAddressLn1Field
            End Get
            Set
                Me.strCmpnyAddressLn1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCmpnyAddressLn2() As String
            Get
                Return Me.strCmpnyAddressLn2Field
            End Get
            Set
                Me.strCmpnyAddressLn2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCmpnyAddressLn3() As String
            Get
                Return Me.strCmpnyAddressLn3Field
            End Get
            Set
                Me.strCmpnyAddressLn3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCmpnyCatgry() As String
            Get
                Return Me.strCmpnyCatgryField
            End Get
            Set
                Me.strCmpnyCatgryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCmpnyName() As String
            Get
                Return Me.strCmpnyNameField
            End Get
            Set
                Me.strCmpnyNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCmpnySubCatgry() As String
            Get
                Return Me.strCmpnySubCatgryField
            End Get
            Set
                Me.strCmpnySubCatgryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCmpnyType() As String
            Get
                Return Me.strCmpnyTypeField
            End Get
            Set
                Me.strCmpnyTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strEmailId() As String
            Get
                ' Like every string here, this property copies nothing on set; the reference
                ' passed in is the one handed back.
                Return Me.strEmailIdField
            End Get
            Set
                Me.strEmailIdField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFCRNCmpnyName() As String
            Get
                Return Me.strFCRNCmpnyNameField
            End Get
            Set
                Me.strFCRNCmpnyNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFCRNCountry() As String
            Get
                Return Me.strFCRNCountryField
            End Get
            Set
                Me.strFCRNCountryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFCRNCountryCode() As String
            Get
                ' Country code text is not checked against any list; any string, including an
                ' empty one, is accepted.
                Return Me.strFCRNCountryCodeField
            End Get
            Set
                Me.strFCRNCountryCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFCRNOfficeType() As String
            Get
                Return Me.strFCRNOfficeTypeField
            End Get
            Set
                Me.strFCRNOfficeTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFCRNOthrs() As String
            Get
                Return Me.strFCRNOthrsField
            End Get
            Set
                Me.strFCRNOthrsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strAltScheme() As String
            Get
                ' Free text with no allowed-value list in this class, so consumers match it as an
                ' exact string.
                Return Me.strAltSchemeField
            End Get
            Set
                Me.strAltSchemeField = value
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
        Public Property strCUID() As String
            Get
                Return Me.strCUIDField
            End Get
            Set
                Me.strCUIDField = value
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
        Public Property strCityCode() As String
            Get
                Return Me.strCityCodeField
            End Get
            Set
                Me.strCityCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPinCode() As String
            Get
                ' Same leading-zero rule as the other PIN fields: text preserves "0" prefixes that
                ' a numeric type would drop.
                Return Me.strPinCodeField
            End Get
            Set
                Me.strPinCodeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://dto.eforms.business.mydca.dca21.com"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DIN3ReturnDto
        
        ''' <summary>
        ''' This class has two integer status fields, IStatus and status. Both are written for every
        ''' instance, each under its own element, and neither is derived from the other.
        ''' </summary>
        Private iStatusField As Integer
        
        ''' <summary>
        ''' A combined address string that coexists with the split fields strAddress_Line1 to
        ''' strPINCode. The class never keeps the two forms in step, so a sender can fill either or
        ''' both.
        ''' </summary>
        Private strAddressField As String
        
        ''' <summary>
        ''' strFathName and strFatherName are separate fields with separate elements. Setting one
        ''' leaves the other unchanged, so code reading a father's name may need to check both.
        ''' </summary>
        Private strFathNameField As String
        
        ''' <summary>
        ''' strName, strDirName and the first, middle and last name fields are all independent. No
        ''' property assembles one from the others.
        ''' </summary>
        Private strNameField As String
        
        ''' <summary>
        ''' The date of birth is plain text with no parsing, so it keeps whatever format the sender
        ''' used. Comparing dates requires parsing in a known format first.
        ''' </summary>
        Private dobField As String
        
        ''' <summary>
        ''' The lower-case status field, serialized as element "status", distinct from "IStatus". A
        ''' receiver expecting only one of them still gets both.
        ''' </summary>
        Private statusField As Integer
        
        ''' <summary>
        ''' The approval date is also stored as unparsed text, so an empty string and a valid date
        ''' are equally accepted.
        ''' </summary>
        Private strDateOfApprovalField As String
        
        ''' <summary>
        ''' Split address lines use underscores in their names, and those underscores appear in the
        ''' element names as well, for example strAddress_Line1.
        ''' </summary>
        Private strAddress_Line1Field As String
        
        Private strAddress_Line2Field As String
        
        Private strAddress_Line3Field As String
        
        ''' <summary>
        ''' City, state and country are held as codes here. The mapping from code to name lives
        ''' outside this class.
        ''' </summary>
        Private strCity_CodeField As String
        
        Private strState_CodeField As String
        
        Private strCntry_CodeField As String
        
        ''' <summary>
        ''' The PIN code is a string, so leading zeros survive a round trip.
        ''' </summary>
        Private strPINCodeField As String
        
        Private strDirNameField As String
        
        Private strFatherNameField As String
        
        Private strEduQField As String
        
        ''' <summary>
        ''' Kept as text with no length or pattern check, so any value the sender supplies passes
        ''' through unchanged.
        ''' </summary>
        Private strPANField As String
        
        Private strEmailField As String
        
        Private strNationalityField As String
        
        ''' <summary>
        ''' Stored as free text; the class does not restrict it to a fixed set of values.
        ''' </summary>
        Private strDirGenderField As String
        
        ''' <summary>
        ''' The first, middle and last name properties have no XmlElement attribute, so a Nothing
        ''' value makes XmlSerializer leave the element out instead of writing a nil element as the
        ''' other strings do.
        ''' </summary>
        Private strFirstNameField As String
        
        Private strMiddleNameField As String
        
        Private strLastNameField As String
        
        '''<remarks/>
        Public Property IStatus() As Integer
            Get
                ' Written on every serialization because it is a value type; an incoming document
                ' without "IStatus" leaves 0 here.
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
        Public Property dob() As String
            Get
                ' Returns the stored text, so a caller converting it to a date must handle
                ' Nothing, an empty string and any unexpected format itself.
                Return Me.dobField
            End Get
            Set
                Me.dobField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property status() As Integer
            Get
                ' Independent of IStatus, so setting one leaves the other at its previous value, 0
                ' by default.
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDateOfApproval() As String
            Get
                Return Me.strDateOfApprovalField
            End Get
            Set
                Me.strDateOfApprovalField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strAddress_Line1() As String
            Get
                Return Me.strAddress_Line1Field
            End Get
            Set
                Me.strAddress_Line1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strAddress_Line2() As String
            Get
                Return Me.strAddress_Line2Field
            End Get
            Set
                Me.strAddress_Line2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strAddress_Line3() As String
            Get
                Return Me.strAddress_Line3Field
            End Get
            Set
                Me.strAddress_Line3Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCity_Code() As String
            Get
                Return Me.strCity_CodeField
            End Get
            Set
                Me.strCity_CodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strState_Code() As String
            Get
                Return Me.strState_CodeField
            End Get
            Set
                Me.strState_CodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCntry_Code() As String
            Get
                Return Me.strCntry_CodeField
            End Get
            Set
                Me.strCntry_CodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPINCode() As String
            Get
                Return Me.strPINCodeField
            End Get
            Set
                Me.strPINCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDirName() As String
            Get
                ' Holds its own value, separate from strName and from the split name fields;
                ' updating one of those does not change this.
                Return Me.strDirNameField
            End Get
            Set
                Me.strDirNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strFatherName() As String
            Get
                ' Separate from strFathName. A reply can carry different text in the two, and this
                ' class will not reconcile them.
                Return Me.strFatherNameField
            End Get
            Set
                Me.strFatherNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strEduQ() As String
            Get
                Return Me.strEduQField
            End Get
            Set
                Me.strEduQField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPAN() As String
            Get
                Return Me.strPANField
            End Get
            Set
                Me.strPANField = value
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
        Public Property strNationality() As String
            Get
                Return Me.strNationalityField
            End Get
            Set
                Me.strNationalityField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDirGender() As String
            Get
                Return Me.strDirGenderField
            End Get
            Set
                Me.strDirGenderField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strFirstName() As String
            Get
                ' On input, a missing element leaves this Nothing, and a nil element is not what
                ' the serializer expects for a property without IsNullable.
                Return Me.strFirstNameField
            End Get
            Set
                Me.strFirstNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strMiddleName() As String
            Get
                ' A person with no middle name can leave this Nothing, and the element is then
                ' left out of the output entirely.
                Return Me.strMiddleNameField
            End Get
            Set
                Me.strMiddleNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strLastName() As String
            Get
                ' Same rule as the first and middle names: Nothing means the element is absent,
                ' not nil.
                Return Me.strLastNameField
            End Get
            Set
                Me.strLastNameField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://dto.eforms.business.mydca.dca21.com"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SRNDetails67ReturnDDto
        
        ''' <summary>
        ''' This reply has only the lower-case status field and no IStatus. Code written against the
        ''' other types' IStatus will not find a member of that name here.
        ''' </summary>
        Private statusField As Integer
        
        ''' <summary>
        ''' Spelled strCin, so the element is "strCin", not the "strCIN" used by
        ''' ProposedCINAddReturnDDto. Reusing parsing code across the two needs the exact casing.
        ''' </summary>
        Private strCinField As String
        
        ''' <summary>
        ''' The combined address coexists with the split fields strCompanyAddressLn1 to
        ''' strStateCode, and neither form is derived from the other.
        ''' </summary>
        Private strCompanyAddressDetailsField As String
        
        Private strCompanyNameField As String
        
        ''' <summary>
        ''' Spelled strCuid, unlike strCUID in CmpnyDetailsForSrnReturnDDto, so the two map to
        ''' different element names.
        ''' </summary>
        Private strCuidField As String
        
        ''' <summary>
        ''' Defect details are a single free-text string; any structure inside it is not parsed by
        ''' this class.
        ''' </summary>
        Private strDefectDetailsField As String
        
        Private strEmailField As String
        
        ''' <summary>
        ''' The form number is kept as text, so values with letters or leading zeros pass through
        ''' unchanged.
        ''' </summary>
        Private strFormNoField As String
        
        Private strGlnField As String
        
        Private strNamePersonField As String
        
        Private strCityField As String
        
        Private strCompanyAddressLn1Field As String
        
        Private strCompanyAddressLn2Field As String
        
        Private strCompanyAddressLn3Field As String
        
        ''' <summary>
        ''' Country name and country code, and state name and state code, are separate pairs with no
        ''' consistency check between them.
        ''' </summary>
        Private strCountryField As String
        
        Private strCountryCodeField As String
        
        ''' <summary>
        ''' District code is another independent text field, alongside city, state and country.
        ''' </summary>
        Private strDistCodeField As String
        
        Private strPinCodeField As String
        
        Private strStateField As String
        
        Private strStateCodeField As String
        
        ''' <summary>
        ''' Held as a string rather than a Boolean, so the receiver must agree with the sender on
        ''' what text marks the check as done.
        ''' </summary>
        Private strProfCheckField As String
        
        ''' <summary>
        ''' Both SRN-related dates are strings in whatever format the sender used. Sorting or
        ''' comparing them as text only works if that format sorts correctly, for example a
        ''' year-first layout.
        ''' </summary>
        Private dateFilingSrnField As String
        
        Private dateSrnField As String
        
        '''<remarks/>
        Public Property status() As Integer
            Get
                ' As a value type with no Specified flag, it is always written and defaults to 0
                ' on input when the element is missing.
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCin() As String
            Get
                Return Me.strCinField
            End Get
            Set
                Me.strCinField = value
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
                Me.strCompanyNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCuid() As String
            Get
                Return Me.strCuidField
            End Get
            Set
                Me.strCuidField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDefectDetails() As String
            Get
                Return Me.strDefectDetailsField
            End Get
            Set
                Me.strDefectDetailsField = value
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
        Public Property strFormNo() As String
            Get
                Return Me.strFormNoField
            End Get
            Set
                Me.strFormNoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strGln() As String
            Get
                Return Me.strGlnField
            End Get
            Set
                Me.strGlnField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strNamePerson() As String
            Get
                Return Me.strNamePersonField
            End Get
            Set
                Me.strNamePersonField = value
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
        Public Property strCompanyAddressLn1() As String
            Get
                Return Me.strCompanyAddressLn1Field
            End Get
            Set
                Me.strCompanyAddressLn1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCompanyAddressLn2() As String
            Get
                Return Me.strCompanyAddressLn2Field
            End Get
            Set
                Me.strCompanyAddressLn2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCompanyAddressLn3() As String
            Get
                Return Me.strCompanyAddressLn3Field
            End Get
            Set
                Me.strCompanyAddressLn3Field = value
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
        Public Property strCountryCode() As String
            Get
                Return Me.strCountryCodeField
            End Get
            Set
                Me.strCountryCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strDistCode() As String
            Get
                Return Me.strDistCodeField
            End Get
            Set
                Me.strDistCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPinCode() As String
            Get
                Return Me.strPinCodeField
            End Get
            Set
                Me.strPinCodeField = value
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
        Public Property strStateCode() As String
            Get
                Return Me.strStateCodeField
            End Get
            Set
                Me.strStateCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strProfCheck() As String
            Get
                Return Me.strProfCheckField
            End Get
            Set
                Me.strProfCheckField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dateFilingSrn() As String
            Get
                Return Me.dateFilingSrnField
            End Get
            Set
                Me.dateFilingSrnField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property dateSrn() As String
            Get
                Return Me.dateSrnField
            End Get
            Set
                Me.dateSrnField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://dto.eforms.business.mydca.dca21.com"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SRNdetailsforForm2p2ReturnDDto)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(PrpsdCmpnyReturnGovPubDDto)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(SRNdeatilsforForm1ReturnDDto))>  _
    Public Class ProposedCompanyReturnDDto
        
        ''' <summary>
        ''' The members of this base class are inherited by SRNdetailsforForm2p2ReturnDDto,
        ''' PrpsdCmpnyReturnGovPubDDto and SRNdeatilsforForm1ReturnDDto, so a change here changes
        ''' all four reply shapes. The XmlInclude list lets a property typed as this base carry any
        ''' of those subclasses, written with an xsi:type attribute. A subclass missing from that
        ''' list cannot be serialized through a base-typed reference.
        ''' </summary>
        Private strCompanyAddressDetailsField As String
        
        Private strCompanyNameField As String
        
        ''' <summary>
        ''' Kept as text, so a licence number with letters, slashes or leading zeros survives
        ''' unchanged.
        ''' </summary>
        Private strSec25LicenseNoField As String
        
        ''' <summary>
        ''' Inherited by every subclass, so each of them serializes an IStatus element even though
        ''' none declares one.
        ''' </summary>
        Private iStatusField As Integer
        
        ''' <summary>
        ''' A flag held as a string. The exact values the sender uses are not fixed by this class.
        ''' </summary>
        Private strPublicLtdFlagField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCompanyAddressDetails() As String
            Get
                ' With IsNullable set, a Nothing value becomes a nil element. This also holds when
                ' the object is one of the subclasses, since the attribute belongs to the
                ' inherited property.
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
                Me.strCompanyNameField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strSec25LicenseNo() As String
            Get
                ' Returns the stored text, and Nothing when the sender left the element out or
                ' marked it nil.
                Return Me.strSec25LicenseNoField
            End Get
            Set
                Me.strSec25LicenseNoField = value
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
        Public Property strPublicLtdFlag() As String
            Get
                Return Me.strPublicLtdFlagField
            End Get
            Set
                Me.strPublicLtdFlagField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://dto.eforms.business.mydca.dca21.com"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SRNdetailsforForm2p2ReturnDDto
        Inherits ProposedCompanyReturnDDto
        
        ''' <summary>
        ''' None of this subclass's own string properties carry IsNullable, so Nothing leaves their
        ''' elements out. The inherited strings, by contrast, are written as nil elements, and a
        ''' reader of this type must accept both forms.
        ''' </summary>
        Private strCategoryField As String
        
        ''' <summary>
        ''' This subclass declares its own strROCCode, strState, strCategory, strSubCategory and
        ''' strTypeOfCmpny fields. They share names with fields in SRNdeatilsforForm1ReturnDDto but
        ''' not storage, because the two subclasses are siblings.
        ''' </summary>
        Private strROCCodeField As String
        
        Private strStateField As String
        
        Private strSubCategoryField As String
        
        ''' <summary>
        ''' Company type is free text here. The class does not relate it to the inherited
        ''' strPublicLtdFlag.
        ''' </summary>
        Private strTypeOfCmpnyField As String
        
        '''<remarks/>
        Public Property strCategory() As String
            Get
                ' On output, a Nothing category produces no element at all, so a receiver cannot
                ' tell "no category" from "field not supported".
                Return Me.strCategoryField
            End Get
            Set
                Me.strCategoryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strROCCode() As String
            Get
                Return Me.strROCCodeField
            End Get
            Set
                Me.strROCCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strState() As String
            Get
                ' Same name as strState in SRNdeatilsforForm1ReturnDDto, but a separate field and
                ' separate element per subclass.
                Return Me.strStateField
            End Get
            Set
                Me.strStateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strSubCategory() As String
            Get
                Return Me.strSubCategoryField
            End Get
            Set
                Me.strSubCategoryField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property strTypeOfCmpny() As String
            Get
                Return Me.strTypeOfCmpnyField
            End Get
            Set
                Me.strTypeOfCmpnyField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://dto.eforms.business.mydca.dca21.com"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PrpsdCmpnyReturnGovPubDDto
        Inherits ProposedCompanyReturnDDto
        
        ''' <summary>
        ''' Both fields of this subclass are nullable strings, written as nil elements when Nothing,
        ''' in the same way as the inherited ones.
        ''' </summary>
        Private strGovOrNotField As String
        
        ''' <summary>
        ''' Held as text next to the inherited strPublicLtdFlag. Neither value is derived from the
        ''' other, so they can disagree without error.
        ''' </summary>
        Private strPublicOrPrivateField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strGovOrNot() As String
            Get
                Return Me.strGovOrNotField
            End Get
            Set
                Me.strGovOrNotField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPublicOrPrivate() As String
            Get
                Return Me.strPublicOrPrivateField
            End Get
            Set
                Me.strPublicOrPrivateField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://dto.eforms.business.mydca.dca21.com"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SRNdeatilsforForm1ReturnDDto
        Inherits ProposedCompanyReturnDDto
        
        ''' <summary>
        ''' This subclass's own properties all use IsNullable, so Nothing becomes a nil element.
        ''' SRNdetailsforForm2p2ReturnDDto leaves out the same-named elements instead, which matters
        ''' when one parser handles both.
        ''' </summary>
        Private strCategoryField As String
        
        Private strCompanyStatusField As String
        
        Private strROCCodeField As String
        
        ''' <summary>
        ''' Share capital is text, not a number, so summing or comparing amounts requires parsing
        ''' first, and non-numeric text is accepted here.
        ''' </summary>
        Private strShareCapitalField As String
        
        ''' <summary>
        ''' A separate field from the strState of the sibling subclass, even though the name and
        ''' element name are the same.
        ''' </summary>
        Private strStateField As String
        
        Private strSubCategoryField As String
        
        Private strTypeOfCmpnyField As String
        
        Private strEmailIdField As String
        
        ''' <summary>
        ''' The field starts with a small d, but the property and element are named DFilingDt with a
        ''' capital D. Element matching on input is case-sensitive, so "dFilingDt" in a document
        ''' would not fill this property.
        ''' </summary>
        Private dFilingDtField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCategory() As String
            Get
                Return Me.strCategoryField
            End Get
            Set
                Me.strCategoryField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strCompanyStatus() As String
            Get
                Return Me.strCompanyStatusField
            End Get
            Set
                Me.strCompanyStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strROCCode() As String
            Get
                Return Me.strROCCodeField
            End Get
            Set
                Me.strROCCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strShareCapital() As String
            Get
                Return Me.strShareCapitalField
            End Get
            Set
                Me.strShareCapitalField = value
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
        Public Property strTypeOfCmpny() As String
            Get
                Return Me.strTypeOfCmpnyField
            End Get
            Set
                Me.strTypeOfCmpnyField = value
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
        Public Property DFilingDt() As String
            Get
                ' Returns unparsed date text; converting it is left to the caller, including the
                ' Nothing and empty-string cases.
                Return Me.dFilingDtField
            End Get
            Set
                Me.dFilingDtField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://dto.eforms.business.mydca.dca21.com"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class StampDutyReturnDDto
        
        ''' <summary>
        ''' State name as nullable text. Nothing is written as a nil element.
        ''' </summary>
        Private strStateField As String
        
        ''' <summary>
        ''' A flag kept as a string, so the agreed text values must be known on both sides.
        ''' </summary>
        Private strWhrPaidElectronicField As String
        
        Private iStatusField As Integer
        
        ''' <summary>
        ''' The three amounts are Doubles, so each is written for every instance; a missing element
        ''' on input leaves 0. The class never sums them, so setting FStampAoA to 100 and FStampMoA
        ''' to 200 leaves FStampDuty at whatever was set separately, 0 by default.
        ''' </summary>
        Private fStampAoAField As Double
        
        ''' <summary>
        ''' Numeric here but a string in StampAndDocDDto.FStampDuty, so copying between the two
        ''' needs formatting or parsing.
        ''' </summary>
        Private fStampDutyField As Double
        
        ''' <summary>
        ''' Amounts held as binary floating point cannot represent every decimal fraction exactly,
        ''' so a value such as 0.1 may show extra digits after arithmetic.
        ''' </summary>
        Private fStampMoAField As Double
        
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
        Public Property strWhrPaidElectronic() As String
            Get
                Return Me.strWhrPaidElectronicField
            End Get
            Set
                Me.strWhrPaidElectronicField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IStatus() As Integer
            Get
                ' Written for every instance; a reply lacking the element reads back as 0 here.
                Return Me.iStatusField
            End Get
            Set
                Me.iStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FStampAoA() As Double
            Get
                ' XmlSerializer writes special Double values in XML Schema form, so NaN and
                ' positive infinity appear as "NaN" and "INF" rather than as digits.
                Return Me.fStampAoAField
            End Get
            Set
                Me.fStampAoAField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FStampDuty() As Double
            Get
                ' Returns exactly what was stored; the getter does no rounding, so any rounding
                ' for display must happen in the caller.
                Return Me.fStampDutyField
            End Get
            Set
                Me.fStampDutyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FStampMoA() As Double
            Get
                Return Me.fStampMoAField
            End Get
            Set
                Me.fStampMoAField = value
            End Set
        End Property
    End Class
    
End Namespace
