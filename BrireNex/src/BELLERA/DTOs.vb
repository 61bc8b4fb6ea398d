' Defines the data shapes read from and written to a remote XML web service, plus the argument
' objects handed to completion handlers of its asynchronous calls. Each DTO is a set of private
' fields behind plain public properties, and XmlSerializer maps each public property to an element
' of the same name in the type's XML namespace. A completion argument class receives the call's
' reply as an object array in its constructor. Its Result property rechecks the call's error and
' cancellation state and then returns element 0 of that array, cast to the expected DTO or String.
' Handlers must therefore check Error and Cancelled, or catch exceptions, before reading Result.
Imports System.Xml.Serialization
Imports System.ComponentModel

Namespace BELLERA

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://dto.eforms.business.mydca.dca21.com")> _
Partial Public Class Form23CSrnReturnDDto

    ''' <summary>
    ''' Kept as raw text rather than a date type, so whatever the service sends is stored unparsed.
    ''' Callers must parse and validate it themselves, and an empty or malformed value passes
    ''' through this class untouched.
    ''' </summary>
    Private dCostAuditDateField As String

    ''' <summary>
    ''' This Integer status has no IsNullable attribute, so XmlSerializer always writes it. An
    ''' absent element leaves the field at 0, which means 0 cannot be told apart from a missing
    ''' value.
    ''' </summary>
    Private iStatusField As Integer

    ''' <summary>
    ''' The String fields from here on back properties marked IsNullable:=True. A Nothing value is
    ''' sent as an element flagged xsi:nil instead of being dropped, and an xsi:nil element reads
    ''' back as Nothing.
    ''' </summary>
    Private strAddressLine1Field As String

    Private strAddressLine2Field As String

    Private strCategoryCAField As String

    ''' <summary>
    ''' This field is independent of strCategoryCAField; setting one never touches the other, even
    ''' though the names differ by one letter.
    ''' </summary>
    Private strCategoryCAOField As String

    Private strCityField As String

    Private strCostAuditorNameField As String

    Private strCountryField As String

    Private strEmailField As String

    Private strIndustryNameField As String

    Private strMembershipField As String

    ''' <summary>
    ''' Stored exactly as received; this class applies no format, length or case check.
    ''' </summary>
    Private strPANField As String

    Private strPincodeField As String

    Private strStateField As String

    ''' <summary>
    ''' This is a text status held beside the integer iStatusField, and the class keeps no link
    ''' between them. Each is set and read on its own, so a reader must look at both.
    ''' </summary>
    Private errStatusField As String

    ''' <summary>
    ''' This second date-like value is also kept as String, with the same no-parsing rule as
    ''' dCostAuditDateField.
    ''' </summary>
    Private dFilingDate23CField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property DCostAuditDate() As String
        Get
            ' A direct pass-through with no conversion, so the caller sees exactly what the
            ' serializer or a setter stored.
            Return Me.dCostAuditDateField
        End Get
        Set(ByVal value As String)
            ' Accepts any string, including Nothing and empty text, with no check. XmlSerializer
            ' calls this setter while deserializing.
            Me.dCostAuditDateField = value
        End Set
    End Property

    '''<remarks/>
    Public Property IStatus() As Integer
        Get
            ' The element name comes from the property name IStatus. Because this property carries
            ' no XmlElement attribute, the element is written even when the value is 0.
            Return Me.iStatusField
        End Get
        Set(ByVal value As Integer)
            Me.iStatusField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strAddressLine1() As String
        Get
            ' The XML element name comes from the property name strAddressLine1, not from the
            ' field. Renaming the property changes the XML element name, while renaming the field
            ' does not.
            Return Me.strAddressLine1Field
        End Get
        Set(ByVal value As String)
            Me.strAddressLine1Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strAddressLine2() As String
        Get
            Return Me.strAddressLine2Field
        End Get
        Set(ByVal value As String)
            Me.strAddressLine2Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strCategoryCA() As String
        Get
            Return Me.strCategoryCAField
        End Get
        Set(ByVal value As String)
            ' No trimming or validation happens on assignment, so leading or trailing spaces from
            ' the reply are kept.
            Me.strCategoryCAField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strCategoryCAO() As String
        Get
            Return Me.strCategoryCAOField
        End Get
        Set(ByVal value As String)
            Me.strCategoryCAOField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strCity() As String
        Get
            Return Me.strCityField
        End Get
        Set(ByVal value As String)
            Me.strCityField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strCostAuditorName() As String
        Get
            Return Me.strCostAuditorNameField
        End Get
        Set(ByVal value As String)
            Me.strCostAuditorNameField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strCountry() As String
        Get
            Return Me.strCountryField
        End Get
        Set(ByVal value As String)
            ' Country, state and city are stored as separate free-text values, and nothing checks
            ' that they agree with each other.
            Me.strCountryField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strEmail() As String
        Get
            Return Me.strEmailField
        End Get
        Set(ByVal value As String)
            Me.strEmailField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strIndustryName() As String
        Get
            Return Me.strIndustryNameField
        End Get
        Set(ByVal value As String)
            Me.strIndustryNameField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strMembership() As String
        Get
            Return Me.strMembershipField
        End Get
        Set(ByVal value As String)
            Me.strMembershipField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strPAN() As String
        Get
            Return Me.strPANField
        End Get
        Set(ByVal value As String)
            ' The value is stored as given, including Nothing. With IsNullable set, a Nothing here
            ' is written as an xsi:nil element rather than left out.
            Me.strPANField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strPincode() As String
        Get
            Return Me.strPincodeField
        End Get
        Set(ByVal value As String)
            ' Despite its content, this is kept as String, so leading zeros survive. For example,
            ' the text "007" stays "007" instead of becoming 7.
            Me.strPincodeField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strState() As String
        Get
            Return Me.strStateField
        End Get
        Set(ByVal value As String)
            Me.strStateField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property errStatus() As String
        Get
            Return Me.errStatusField
        End Get
        Set(ByVal value As String)
            ' Holds whatever text the reply carries, even when IStatus is 0. The two values are
            ' never reconciled here.
            Me.errStatusField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property DFilingDate23C() As String
        Get
            Return Me.dFilingDate23CField
        End Get
        Set(ByVal value As String)
            ' Assigning Nothing later makes serialization emit an xsi:nil DFilingDate23C element,
            ' not an empty string.
            Me.dFilingDate23CField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://dto.eforms.business.mydca.dca21.com")> _
Partial Public Class CompanyBlockReturnForForm1DDto

    ''' <summary>
    ''' Written under the lower-case element name status, unlike the IStatus name used in
    ''' Form23CSrnReturnDDto. The XML for the two classes therefore differs even though both hold an
    ''' integer status.
    ''' </summary>
    Private statusField As Integer

    ''' <summary>
    ''' The three identifier slots are parallel and unordered, and nothing here requires, sorts or
    ''' de-duplicates them. For example, strCompanyID1 can be Nothing while strCompanyID2 holds a
    ''' value.
    ''' </summary>
    Private strCompanyID1Field As String

    Private strCompanyID2Field As String

    Private strCompanyID3Field As String

    '''<remarks/>
    Public Property status() As Integer
        Get
            ' Returns 0 when the reply had no status element, the same as an explicit 0.
            Return Me.statusField
        End Get
        Set(ByVal value As Integer)
            Me.statusField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strCompanyID1() As String
        Get
            Return Me.strCompanyID1Field
        End Get
        Set(ByVal value As String)
            ' Any combination of the three IDs may be set; code reading them must check each one
            ' for Nothing.
            Me.strCompanyID1Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strCompanyID2() As String
        Get
            Return Me.strCompanyID2Field
        End Get
        Set(ByVal value As String)
            Me.strCompanyID2Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strCompanyID3() As String
        Get
            Return Me.strCompanyID3Field
        End Get
        Set(ByVal value As String)
            Me.strCompanyID3Field = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://dto.eforms.business.mydca.dca21.com")> _
Partial Public Class NameApprovalReturnDDto

    ''' <summary>
    ''' Same lower-case status element as CompanyBlockReturnForForm1DDto, always written because it
    ''' is a non-nullable Integer.
    ''' </summary>
    Private statusField As Integer

    ''' <summary>
    ''' The approval date is kept as text and is never converted to a date here.
    ''' </summary>
    Private approvalDateField As String

    Private approvedNameField As String

    ''' <summary>
    ''' The property CIN maps to an element spelled CIN in upper case, while the field is cINField.
    ''' XML element names are case-sensitive, so the property's casing decides what the serializer
    ''' matches.
    ''' </summary>
    Private cINField As String

    Private companyNameField As String

    '''<remarks/>
    Public Property status() As Integer
        Get
            ' Returns the stored status with no interpretation. Callers decide what each value
            ' means.
            Return Me.statusField
        End Get
        Set(ByVal value As Integer)
            Me.statusField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property approvalDate() As String
        Get
            Return Me.approvalDateField
        End Get
        Set(ByVal value As String)
            Me.approvalDateField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property approvedName() As String
        Get
            Return Me.approvedNameField
        End Get
        Set(ByVal value As String)
            ' approvedName and companyName are held separately, and nothing compares or copies one
            ' into the other.
            Me.approvedNameField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property CIN() As String
        Get
            Return Me.cINField
        End Get
        Set(ByVal value As String)
            Me.cINField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property companyName() As String
        Get
            Return Me.companyNameField
        End Get
        Set(ByVal value As String)
            Me.companyNameField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://dto.eforms.business.mydca.dca21.com")> _
Partial Public Class ProposedCompanySplitReturnDDto

    ''' <summary>
    ''' This class repeats several names from Form23CSrnReturnDDto, such as strCity and strState.
    ''' These are separate members of unrelated classes and share no storage.
    ''' </summary>
    Private strCityField As String

    Private strCompanyNameField As String

    Private strCountryField As String

    ''' <summary>
    ''' The property strPinCode uses a capital C, while Form23CSrnReturnDDto uses strPincode. They
    ''' serialize to differently named elements and are not interchangeable.
    ''' </summary>
    Private strPinCodeField As String

    Private strSec25LicenseNoField As String

    Private strStateField As String

    ''' <summary>
    ''' Three address lines are stored independently, and none are joined or padded here.
    ''' </summary>
    Private strCompanyAddressLn1Field As String

    Private strCompanyAddressLn2Field As String

    Private strCompanyAddressLn3Field As String

    ''' <summary>
    ''' The integer status sits between string members. XmlSerializer writes members in the order
    ''' the properties are declared, so reordering properties changes the element order in the XML.
    ''' </summary>
    Private iStatusField As Integer

    ''' <summary>
    ''' A state code is kept beside the state name in strStateField, and the class does not keep
    ''' them consistent.
    ''' </summary>
    Private strStateCodeField As String

    ''' <summary>
    ''' A textual flag with no restriction to fixed values; any string, empty text or Nothing is
    ''' accepted.
    ''' </summary>
    Private strPublicLtdFlagField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strCity() As String
        Get
            Return Me.strCityField
        End Get
        Set(ByVal value As String)
            Me.strCityField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strCompanyName() As String
        Get
            Return Me.strCompanyNameField
        End Get
        Set(ByVal value As String)
            Me.strCompanyNameField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strCountry() As String
        Get
            Return Me.strCountryField
        End Get
        Set(ByVal value As String)
            Me.strCountryField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strPinCode() As String
        Get
            ' With IsNullable set, a Nothing pin code is sent as nil, so the element is always
            ' present in serialized output.
            Return Me.strPinCodeField
        End Get
        Set(ByVal value As String)
            Me.strPinCodeField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strSec25LicenseNo() As String
        Get
            Return Me.strSec25LicenseNoField
        End Get
        Set(ByVal value As String)
            Me.strSec25LicenseNoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strState() As String
        Get
            Return Me.strStateField
        End Get
        Set(ByVal value As String)
            Me.strStateField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strCompanyAddressLn1() As String
        Get
            Return Me.strCompanyAddressLn1Field
        End Get
        Set(ByVal value As String)
            Me.strCompanyAddressLn1Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strCompanyAddressLn2() As String
        Get
            Return Me.strCompanyAddressLn2Field
        End Get
        Set(ByVal value As String)
            Me.strCompanyAddressLn2Field = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strCompanyAddressLn3() As String
        Get
            Return Me.strCompanyAddressLn3Field
        End Get
        Set(ByVal value As String)
            Me.strCompanyAddressLn3Field = value
        End Set
    End Property

    '''<remarks/>
    Public Property IStatus() As Integer
        Get
            Return Me.iStatusField
        End Get
        Set(ByVal value As Integer)
            ' Stores the value with no range check; negative numbers are accepted as-is.
            Me.iStatusField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strStateCode() As String
        Get
            Return Me.strStateCodeField
        End Get
        Set(ByVal value As String)
            Me.strStateCodeField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strPublicLtdFlag() As String
        Get
            Return Me.strPublicLtdFlagField
        End Get
        Set(ByVal value As String)
            ' Returns the flag text exactly as received, so comparisons against it should decide
            ' their own case handling.
            Me.strPublicLtdFlagField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://dto.eforms.business.mydca.dca21.com")> _
Partial Public Class CompanyBlockReturnSCDDto
    Inherits CompanyBlockReturnDDto

    ''' <summary>
    ''' This property has no XmlElement IsNullable attribute, so a Nothing value is left out of the
    ''' XML entirely rather than sent as nil.
    ''' </summary>
    Private isSmallCompanyField As String

    '''<remarks/>
    Public Property isSmallCompany() As String
        Get
            ' A string flag with no fixed set of values; this class does not interpret it.
            Return Me.isSmallCompanyField
        End Get
        Set(ByVal value As String)
            Me.isSmallCompanyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.Xml.Serialization.XmlIncludeAttribute(GetType(CompanyWithFrm18FlagSCReturnDDto)), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://dto.eforms.business.mydca.dca21.com")> _
Partial Public Class CompanyWithFrm18FlagReturnDDto
    Inherits CompanyBlockReturnDDto

    ''' <summary>
    ''' The XmlInclude on this class lets XmlSerializer read and write a
    ''' CompanyWithFrm18FlagSCReturnDDto wherever this type is declared, tagging it with xsi:type.
    ''' Without it, serializing such a derived instance as this type fails with an
    ''' InvalidOperationException.
    ''' </summary>
    Private frm18FlagField As String

    '''<remarks/>
    Public Property frm18Flag() As String
        Get
            Return Me.frm18FlagField
        End Get
        Set(ByVal value As String)
            ' Without an IsNullable attribute, assigning Nothing drops the frm18Flag element from
            ' the output.
            Me.frm18FlagField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://dto.eforms.business.mydca.dca21.com")> _
Partial Public Class CompanyWithFrm18FlagSCReturnDDto
    Inherits CompanyWithFrm18FlagReturnDDto

    ''' <summary>
    ''' This isSmallCompany is separate from the one in CompanyBlockReturnSCDDto, because neither
    ''' class inherits from the other. Code that reads the flag must handle each type on its own.
    ''' </summary>
    Private isSmallCompanyField As String

    '''<remarks/>
    Public Property isSmallCompany() As String
        Get
            Return Me.isSmallCompanyField
        End Get
        Set(ByVal value As String)
            ' Setting this flag leaves the inherited frm18Flag untouched; the two flags are
            ' independent.
            Me.isSmallCompanyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://dto.eforms.business.mydca.dca21.com")> _
Partial Public Class CompanyBlockReturnWithEmailSCDDto
    Inherits CompanyBlockReturnWithEmailDDto

    ''' <summary>
    ''' This is a third, independent isSmallCompany, here on the email-carrying branch of the
    ''' hierarchy. It has no IsNullable attribute, so Nothing is omitted from the XML.
    ''' </summary>
    Private isSmallCompanyField As String

    '''<remarks/>
    Public Property isSmallCompany() As String
        Get
            Return Me.isSmallCompanyField
        End Get
        Set(ByVal value As String)
            Me.isSmallCompanyField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://dto.eforms.business.mydca.dca21.com")> _
Partial Public Class CompanyDetailsForm2P6ForCINReturnDDTO
    Inherits CompanyBlockReturnWithEmailDDto

    ''' <summary>
    ''' Despite the str prefix, this holds a Nullable(Of Integer). With IsNullable set, a value of
    ''' Nothing travels as an xsi:nil element, while a value of 5 travels as the text 5.
    ''' </summary>
    Private strMaxNumOfMembersExclProposedEmpField As System.Nullable(Of Integer)

    ''' <summary>
    ''' The share capital value is held as text, not as a number, so no arithmetic or range check
    ''' can happen in this class.
    ''' </summary>
    Private strSharedCapitalValueField As String

    Private strWhetherCompanyIsField As String

    Private strCategoryField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strMaxNumOfMembersExclProposedEmp() As System.Nullable(Of Integer)
        Get
            ' Returns a Nullable whose HasValue is False when the reply carried nil or no element.
            ' Reading .Value in that case throws, so callers should test HasValue first.
            Return Me.strMaxNumOfMembersExclProposedEmpField
        End Get
        Set(ByVal value As System.Nullable(Of Integer))
            ' Accepts Nothing, which clears the value; on output that becomes an xsi:nil element.
            Me.strMaxNumOfMembersExclProposedEmpField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strSharedCapitalValue() As String
        Get
            Return Me.strSharedCapitalValueField
        End Get
        Set(ByVal value As String)
            Me.strSharedCapitalValueField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strWhetherCompanyIs() As String
        Get
            ' The text is returned exactly as stored; there is no mapping to fixed choices.
            Return Me.strWhetherCompanyIsField
        End Get
        Set(ByVal value As String)
            Me.strWhetherCompanyIsField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strCategory() As String
        Get
            Return Me.strCategoryField
        End Get
        Set(ByVal value As String)
            Me.strCategoryField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://dto.eforms.business.mydca.dca21.com")> _
Partial Public Class CompanyBlockReturnWithNameAtIncorpDDto
    Inherits CompanyBlockReturnWithEmailDDto

    ''' <summary>
    ''' Adds one name field on top of everything inherited from CompanyBlockReturnWithEmailDDto. The
    ''' inherited elements are written before this one.
    ''' </summary>
    Private strCompanyNameatIncorpField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strCompanyNameatIncorp() As String
        Get
            Return Me.strCompanyNameatIncorpField
        End Get
        Set(ByVal value As String)
            ' Stored independently of any current company name the base type may hold; nothing
            ' keeps the two in step.
            Me.strCompanyNameatIncorpField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://dto.eforms.business.mydca.dca21.com")> _
Partial Public Class CompanyBlockReturnWithNomineeNameDDto
    Inherits CompanyBlockReturnWithEmailDDto

    ''' <summary>
    ''' The member and nominee names are two separate fields, and setting one never fills in the
    ''' other.
    ''' </summary>
    Private strMemberNameField As String

    Private strNomineeNameField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strMemberName() As String
        Get
            Return Me.strMemberNameField
        End Get
        Set(ByVal value As String)
            Me.strMemberNameField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property strNomineeName() As String
        Get
            Return Me.strNomineeNameField
        End Get
        Set(ByVal value As String)
            ' Any string, including Nothing, is accepted. With IsNullable set, Nothing becomes an
            ' xsi:nil element.
            Me.strNomineeNameField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class getSecretaryNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Holds the return values of one completed call as plain objects. Result reads only element 0.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' This constructor is Friend, so only code in the same assembly can create these arguments.
    ''' Exception, cancelled and userState go to AsyncCompletedEventArgs, which exposes them as
    ''' Error, Cancelled and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base state must be set up first, because Result depends on it through
        ' RaiseExceptionIfNecessary. Visual Basic also requires MyBase.New to be the first
        ' statement.
        MyBase.New(exception, cancelled, userState)
        ' Only the array reference is stored, not a copy, so later changes to that array's
        ' elements show up through Result.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' RaiseExceptionIfNecessary throws InvalidOperationException when Cancelled is True,
            ' or TargetInvocationException wrapping Error when the call failed. A handler should
            ' check Error and Cancelled before reading Result, or catch these exceptions.
            Me.RaiseExceptionIfNecessary()
            ' CType from Object to String returns Nothing for a Nothing element. A Nothing array
            ' throws NullReferenceException, and an empty array throws IndexOutOfRangeException.
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class getCompanyDetailsNewCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' Same construction as every completion class here: Error, Cancelled and UserState go to the
    ''' base, and the reply array is kept as-is.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As CompanyBlockReturnWithEmailDDto
        Get
            Me.RaiseExceptionIfNecessary()
            ' Casting to a class type keeps the object's identity, so a derived instance such as
            ' CompanyDetailsForm2P6ForCINReturnDDTO comes back typed as the base. A TypeOf check
            ' reaches its extra members, while an unrelated type throws InvalidCastException.
            Return CType(Me.results(0), CompanyBlockReturnWithEmailDDto)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class getProposedCompanySplitDetailsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array is not inspected here; any problem with its contents surfaces only when Result
        ' is read.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As ProposedCompanySplitReturnDDto
        Get
            ' Cancellation is reported before any cast is tried, so a cancelled call never reaches
            ' results(0).
            Me.RaiseExceptionIfNecessary()
            ' A successful Result says nothing about the DTO's own IStatus. That value is 0 when
            ' the reply lacked it, and the caller must inspect it separately.
            Return CType(Me.results(0), ProposedCompanySplitReturnDDto)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class getCmpnyDtlsFor1ASharedCapitalCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Construction does no validation; Error may be set while results also holds data, and
        ' Result will still throw in that case.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As CompanyBlockReturnWithEmailDDto
        Get
            ' This check runs on every read of Result, so reading it twice after a failure throws
            ' twice.
            Me.RaiseExceptionIfNecessary()
            ' Same result type as getCompanyDetailsNewCompletedEventArgs. The object may be any
            ' class derived from it, for example CompanyBlockReturnWithNomineeNameDDto, so
            ' handlers can type-check it for the extra fields.
            Return CType(Me.results(0), CompanyBlockReturnWithEmailDDto)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class getNameApprovalDetailsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' userState reaches the base untouched. When several calls run at once, a handler can
        ' match each completion to its request by comparing UserState.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As NameApprovalReturnDDto
        Get
            ' Throws instead of returning Nothing when the call failed, so a Nothing result here
            ' means the reply itself carried no object.
            Me.RaiseExceptionIfNecessary()
            ' Returns a NameApprovalReturnDDto whose status, approvalDate and other fields are
            ' exactly as deserialized; Result adds no checks on them.
            Return CType(Me.results(0), NameApprovalReturnDDto)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class getManagerNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Kept by reference like the other results arrays; this class never resizes or clears it.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Error and cancellation are checked on every access, not cached, so the outcome
            ' depends only on base state set at construction.
            Me.RaiseExceptionIfNecessary()
            ' Same String conversion as getSecretaryNameCompletedEventArgs: a Nothing element
            ' gives Nothing, and a non-string element goes through Visual Basic's String
            ' conversion.
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class getCompanyCinforForm1CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Only element 0 of this array is ever used; any further elements are kept but never read.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As CompanyBlockReturnForForm1DDto
        Get
            Me.RaiseExceptionIfNecessary()
            ' The returned DTO may have any of its three company IDs set to Nothing, and Result
            ' does not check which ones are filled.
            Return CType(Me.results(0), CompanyBlockReturnForForm1DDto)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class getLLPForm3DetailsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Construction only records the inputs; no cast or check happens until Result is read.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As LLPForm3DetailsReturnDDto
        Get
            Me.RaiseExceptionIfNecessary()
            ' Casts element 0 to LLPForm3DetailsReturnDDto. An object of an incompatible type
            ' throws InvalidCastException at this point, not at construction.
            Return CType(Me.results(0), LLPForm3DetailsReturnDDto)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class getCompanyDetailsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The same pattern as every other completion class; no state is shared between instances.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As CompanyBlockReturnDDto
        Get
            Me.RaiseExceptionIfNecessary()
            ' An instance of CompanyBlockReturnSCDDto or CompanyWithFrm18FlagReturnDDto passes
            ' this cast unchanged, since both derive from CompanyBlockReturnDDto. A TypeOf check
            ' reaches their extra flags.
            Return CType(Me.results(0), CompanyBlockReturnDDto)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class get23CSRNDetailsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array reference stays valid for as long as this object lives, because nothing here
        ' releases it.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As Form23CSrnReturnDDto
        Get
            Me.RaiseExceptionIfNecessary()
            ' After the cast, the DTO's IStatus and errStatus hold whatever the reply set. Result
            ' does not look at them, so both still need checking.
            Return CType(Me.results(0), Form23CSrnReturnDDto)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class getStampDutyDtlsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Exception, cancellation flag and user state are passed on without change.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As StampDutyReturnDDto
        Get
            Me.RaiseExceptionIfNecessary()
            ' Casts element 0 to StampDutyReturnDDto; a Nothing element returns Nothing rather
            ' than throwing.
            Return CType(Me.results(0), StampDutyReturnDDto)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class getSRNforForm1DetailsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' userState is only carried through; this class never reads it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As SRNdeatilsforForm1ReturnDDto
        Get
            Me.RaiseExceptionIfNecessary()
            ' Element 0 is cast to SRNdeatilsforForm1ReturnDDto, using that name exactly as
            ' spelled in the type declaration.
            Return CType(Me.results(0), SRNdeatilsforForm1ReturnDDto)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class getCompanyDetailsGovPublicCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The array is shared with whoever built this object. Replacing its element 0 afterwards
        ' changes what Result returns.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As CompanyBlockReturnWithEmailDDto
        Get
            Me.RaiseExceptionIfNecessary()
            ' The third completion class returning CompanyBlockReturnWithEmailDDto. Any derived
            ' instance, such as CompanyBlockReturnWithNameAtIncorpDDto, keeps its own type after
            ' this cast.
            Return CType(Me.results(0), CompanyBlockReturnWithEmailDDto)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class getSRNDetailsfor67CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' No length check is done on the array at construction; an empty array only fails when
        ' Result reads index 0.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As SRNDetails67ReturnDDto
        Get
            Me.RaiseExceptionIfNecessary()
            ' Casts element 0 to SRNDetails67ReturnDDto after the error and cancellation check.
            Return CType(Me.results(0), SRNDetails67ReturnDDto)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class getDIN3DetailsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Error, Cancelled and UserState come only from the constructor arguments, so a caller
        ' reading them sees what the caller of this constructor supplied.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As DIN3ReturnDto
        Get
            Me.RaiseExceptionIfNecessary()
            ' Unlike the other result types here, this one is named DIN3ReturnDto; it is cast the
            ' same way, and a mismatch throws InvalidCastException.
            Return CType(Me.results(0), DIN3ReturnDto)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class getForm68CmpnyDetailsForSrnCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Stored as given; a Nothing array is allowed here but makes Result throw
        ' NullReferenceException after the status check.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As CmpnyDetailsForSrnReturnDDto
        Get
            Me.RaiseExceptionIfNecessary()
            ' Returns element 0 as CmpnyDetailsForSrnReturnDDto. Because the status check runs
            ' first, a cancelled call throws InvalidOperationException even if the array holds
            ' data.
            Return CType(Me.results(0), CmpnyDetailsForSrnReturnDDto)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class getProposedCINAddressCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' The same constructor contract as every class above: base state first, then the reply
        ' array.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As ProposedCINAddReturnDDto
        Get
            Me.RaiseExceptionIfNecessary()
            ' Casts element 0 to ProposedCINAddReturnDDto; a Nothing element comes back as Nothing
            ' without an exception.
            Return CType(Me.results(0), ProposedCINAddReturnDDto)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Partial Public Class getAuthPersonBlockDetailsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' This is the last completion class; like the others, it holds no state beyond the base
        ' fields and the results array.
        Me.results = results
    End Sub

    '''<remarks/>
    Public ReadOnly Property Result() As AuthorisedPersonsBlockReturnDDto
        Get
            Me.RaiseExceptionIfNecessary()
            ' Returns element 0 as AuthorisedPersonsBlockReturnDDto. Reading Result on a failed
            ' call throws TargetInvocationException, with the original exception available as its
            ' InnerException.
            Return CType(Me.results(0), AuthorisedPersonsBlockReturnDDto)
        End Get
    End Property
End Class

End Namespace
