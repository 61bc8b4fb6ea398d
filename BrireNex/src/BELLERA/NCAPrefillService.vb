' Provides a SOAP client for two remote prefill operations, along with the XML-serializable
' request and response shapes they exchange. NCAPrefillService inherits SoapHttpClientProtocol and
' reads its endpoint from application settings. It exposes each operation as a blocking call and
' as an event-based asynchronous pair; a private completion handler turns the framework's untyped
' result into a typed event. The endpoint URL and the default-credentials setting share state: a
' localhost URL on port 1024 or higher switches default credentials on, and moving to another host
' switches them off again unless a caller chose them. The DTO classes are field-backed properties
' that XmlSerializer maps to unqualified child elements, and optional numbers and dates carry a
' paired Specified flag that decides whether they appear in the XML.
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
    ''' The binding attribute ties this proxy to a named port binding. Every call goes through the
    ''' base Invoke or InvokeAsync, which build the SOAP envelope from the method attributes below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="NCAPrefillServicePortBinding", [Namespace]:="http://ncaprifill.org/wsdl")>  _
    Public Class NCAPrefillService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion delegate for the async prefill call. It is created on the first async request
        ''' and reused for every later one, so each call does not allocate a new delegate.
        ''' </summary>
        Private getNCAPrefillDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Same lazily created, reused completion delegate, here for the stamp duty call.
        ''' </summary>
        Private getNCAStampDutyPrefillDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Becomes True once a caller assigns UseDefaultCredentials, or when the starting endpoint
        ''' is not local. While it is False, moving Url from a local endpoint to a remote one
        ''' switches default credentials back off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' In the local branch the order of steps matters. Assigning UseDefaultCredentials through
        ''' the shadowed property sets the explicit flag to True, so the flag is reset to False
        ''' afterwards to mark the choice as automatic.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' This assignment goes through the shadowed Url setter below. The reset check there
            ' looks at the URL held before this assignment.
            Me.Url = My.MySettings.Default.BrireNex_BELLERA_PrefillServiceService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local starting endpoint counts as an explicit choice, so later Url changes
                ' never alter the credentials setting.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that a change of endpoint can undo default credentials that were
        ''' switched on automatically.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Credentials are reset only on a move from a local URL to a non-local one, and
                ' only if nobody set them. For example, going from a localhost URL on port 8080 to
                ' a remote host turns them off, while going between two localhost URLs on high
                ' ports leaves them on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the explicit flag stays False.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property so that any assignment from a caller is recorded as explicit
        ''' and stops the automatic reset in the Url setter.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by the completion handler below once getNCAPrefillDetailsAsync finishes, whether
        ''' it succeeded, failed or was cancelled. The event arguments carry the error, the cancel
        ''' flag and the user state taken from InvokeCompletedEventArgs.
        ''' </summary>
        Public Event getNCAPrefillDetailsCompleted As getNCAPrefillDetailsCompletedEventHandler
        
        Public Event getNCAStampDutyPrefillDetailsCompleted As getNCAStampDutyPrefillDetailsCompletedEventHandler
        
        ''' <summary>
        ''' A document/literal wrapped call with an empty SOAPAction. The request element carries
        ''' the operation name in the service namespace, the argument is written as an unqualified
        ''' child, and the unqualified return element of the reply is read back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ncaprifill.org/wsdl", ResponseNamespace:="http://ncaprifill.org/wsdl", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getNCAPrefillDetails(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal NCAPrefillProcessorDTO As ncaPrefillRequestDTO) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ncaPrefillResponseDTO
            ' Invoke blocks until the reply arrives and returns the deserialized values, with the
            ' return value in element 0. SOAP faults and transport failures surface as exceptions
            ' from this call.
            Dim results() As Object = Me.Invoke("getNCAPrefillDetails", New Object() {NCAPrefillProcessorDTO})
            ' CType of Nothing gives Nothing, so callers should be ready for a null response
            ' object.
            Return CType(results(0),ncaPrefillResponseDTO)
        End Function
        
        ''' <summary>
        ''' Overload with no user state. Calls made through it all share the Nothing token, so the
        ''' completed event can't tell them apart.
        ''' </summary>
        Public Overloads Sub getNCAPrefillDetailsAsync(ByVal NCAPrefillProcessorDTO As ncaPrefillRequestDTO)
            Me.getNCAPrefillDetailsAsync(NCAPrefillProcessorDTO, Nothing)
        End Sub
        
        Public Overloads Sub getNCAPrefillDetailsAsync(ByVal NCAPrefillProcessorDTO As ncaPrefillRequestDTO, ByVal userState As Object)
            ' The delegate is built only once and then kept in the field for later calls.
            If (Me.getNCAPrefillDetailsOperationCompleted Is Nothing) Then
                Me.getNCAPrefillDetailsOperationCompleted = AddressOf Me.OngetNCAPrefillDetailsOperationCompleted
            End If
            ' Returns at once while the request runs in the background. The callback later
            ' receives an InvokeCompletedEventArgs holding the results, the error, the cancel flag
            ' and the userState.
            Me.InvokeAsync("getNCAPrefillDetails", New Object() {NCAPrefillProcessorDTO}, Me.getNCAPrefillDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Adapts the untyped completion callback into the typed event. When no handler is
        ''' attached, the result is dropped.
        ''' </summary>
        Private Sub OngetNCAPrefillDetailsOperationCompleted(ByVal arg As Object)
            ' getNCAPrefillDetailsCompletedEvent is the hidden delegate field Visual Basic creates
            ' for the event, and Nothing means there are no subscribers.
            If (Not (Me.getNCAPrefillDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is passed on, leaving the event arguments class to pick
                ' the return value out of it.
                RaiseEvent getNCAPrefillDetailsCompleted(Me, New getNCAPrefillDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped document/literal mapping as the first operation, using the stamp duty
        ''' request and response types.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://ncaprifill.org/wsdl", ResponseNamespace:="http://ncaprifill.org/wsdl", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getNCAStampDutyPrefillDetails(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal NCAStampDutyPrefillProcessorDTO As ncaStampDutyPrefillRequestDTO) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ncaStampDutyPrefillResponseDTO
            ' Blocks until the reply arrives; element 0 holds the deserialized return value, and
            ' faults surface as exceptions.
            Dim results() As Object = Me.Invoke("getNCAStampDutyPrefillDetails", New Object() {NCAStampDutyPrefillProcessorDTO})
            Return CType(results(0),ncaStampDutyPrefillResponseDTO)
        End Function
        
        ''' <summary>
        ''' Overload with no user state, so concurrent calls made through it can't be told apart
        ''' when they complete.
        ''' </summary>
        Public Overloads Sub getNCAStampDutyPrefillDetailsAsync(ByVal NCAStampDutyPrefillProcessorDTO As ncaStampDutyPrefillRequestDTO)
            Me.getNCAStampDutyPrefillDetailsAsync(NCAStampDutyPrefillProcessorDTO, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern as the first async operation, with its own completion delegate
        ''' and event.
        ''' </summary>
        Public Overloads Sub getNCAStampDutyPrefillDetailsAsync(ByVal NCAStampDutyPrefillProcessorDTO As ncaStampDutyPrefillRequestDTO, ByVal userState As Object)
            If (Me.getNCAStampDutyPrefillDetailsOperationCompleted Is Nothing) Then
                Me.getNCAStampDutyPrefillDetailsOperationCompleted = AddressOf Me.OngetNCAStampDutyPrefillDetailsOperationCompleted
            End If
            ' Returns immediately; completion arrives later through the stored callback.
            Me.InvokeAsync("getNCAStampDutyPrefillDetails", New Object() {NCAStampDutyPrefillProcessorDTO}, Me.getNCAStampDutyPrefillDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed stamp duty event only when a handler is attached, and otherwise drops
        ''' the result.
        ''' </summary>
        Private Sub OngetNCAStampDutyPrefillDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getNCAStampDutyPrefillDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getNCAStampDutyPrefillDetailsCompleted(Me, New getNCAStampDutyPrefillDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending async call that was started with the same userState object. That
        ''' call's completed event then reports cancellation instead of a result.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' A URL counts as local only when its host is literally localhost, compared without regard
        ''' to case, and its port is 1024 or above. For example, localhost on port 8080 is local,
        ''' the same host on default port 80 is not, and a loopback IP address is not either.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' Relative or malformed text makes the Uri constructor throw, and that exception
            ' passes out of whichever member asked.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' A URL with no explicit port reports its scheme's default port here, such as 80 for
            ' http, so it fails the 1024 test.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Argument of getNCAPrefillDetails. All eleven members are strings, so an unset member stays
    ''' Nothing and XmlSerializer leaves its element out of the request rather than sending an empty
    ''' one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ncaprifill.org/wsdl")>  _
    Public Class ncaPrefillRequestDTO
        
        Private callIDField As String
        
        Private chargeIdField As String
        
        Private cinField As String
        
        Private dinField As String
        
        Private fcrnField As String
        
        Private formIDField As String
        
        Private inputField As String
        
        Private panPassportField As String
        
        Private purposeRField As String
        
        Private sidField As String
        
        Private srnField As String
        
        ''' <summary>
        ''' Each property in this class only stores and returns its backing field. The attribute
        ''' writes the value as an unqualified element named after the property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property callID() As String
            Get
                Return Me.callIDField
            End Get
            Set
                Me.callIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property chargeId() As String
            Get
                Return Me.chargeIdField
            End Get
            Set
                Me.chargeIdField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property cin() As String
            Get
                Return Me.cinField
            End Get
            Set
                Me.cinField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property din() As String
            Get
                Return Me.dinField
            End Get
            Set
                Me.dinField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property fcrn() As String
            Get
                Return Me.fcrnField
            End Get
            Set
                Me.fcrnField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property formID() As String
            Get
                Return Me.formIDField
            End Get
            Set
                Me.formIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property input() As String
            Get
                Return Me.inputField
            End Get
            Set
                Me.inputField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property panPassport() As String
            Get
                Return Me.panPassportField
            End Get
            Set
                Me.panPassportField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property purposeR() As String
            Get
                Return Me.purposeRField
            End Get
            Set
                Me.purposeRField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property sid() As String
            Get
                Return Me.sidField
            End Get
            Set
                Me.sidField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property srn() As String
            Get
                Return Me.srnField
            End Get
            Set
                Me.srnField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Reply of getNCAStampDutyPrefillDetails. XmlSerializer sets each amount's Specified flag to
    ''' True only when that element was present. A False flag therefore means the amount was absent
    ''' and the Decimal holds its default 0, not a returned zero.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ncaprifill.org/wsdl")>  _
    Public Class ncaStampDutyPrefillResponseDTO
        
        ''' <summary>
        ''' Has no Specified partner, so an absent element and a returned 0 both read as 0.
        ''' </summary>
        Private flagField As Short
        
        ''' <summary>
        ''' Each message is a separate messageDtails element directly under the response, with no
        ''' wrapping element. A reply without messages can leave this array Nothing, so check for
        ''' Nothing before looping.
        ''' </summary>
        Private messageDtailsField() As messageTabItemDetailsDTO
        
        Private stampAoAAmtField As Decimal
        
        Private stampAoAAmtFieldSpecified As Boolean
        
        Private stampDutyAmtField As Decimal
        
        Private stampDutyAmtFieldSpecified As Boolean
        
        Private stampMoAAmtField As Decimal
        
        Private stampMoAAmtFieldSpecified As Boolean
        
        Private statusField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property flag() As Short
            Get
                Return Me.flagField
            End Get
            Set
                Me.flagField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable lets an entry travel as an xsi:nil element, so individual entries in the
        ''' array may be Nothing as well.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("messageDtails", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property messageDtails() As messageTabItemDetailsDTO()
            Get
                Return Me.messageDtailsField
            End Get
            Set
                Me.messageDtailsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property stampAoAAmt() As Decimal
            Get
                Return Me.stampAoAAmtField
            End Get
            Set
                Me.stampAoAAmtField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer uses it only to decide
        ''' whether stampAoAAmt is written, and reports through it whether the amount was read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property stampAoAAmtSpecified() As Boolean
            Get
                Return Me.stampAoAAmtFieldSpecified
            End Get
            Set
                Me.stampAoAAmtFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property stampDutyAmt() As Decimal
            Get
                Return Me.stampDutyAmtField
            End Get
            Set
                Me.stampDutyAmtField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Check this flag before trusting stampDutyAmt; when it is False, the zero value only
        ''' means the element was missing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property stampDutyAmtSpecified() As Boolean
            Get
                Return Me.stampDutyAmtFieldSpecified
            End Get
            Set
                Me.stampDutyAmtFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property stampMoAAmt() As Decimal
            Get
                Return Me.stampMoAAmtField
            End Get
            Set
                Me.stampMoAAmtField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The same presence rule applies to stampMoAAmt.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property stampMoAAmtSpecified() As Boolean
            Get
                Return Me.stampMoAAmtFieldSpecified
            End Get
            Set
                Me.stampMoAAmtFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One entry of the response's messageDtails list. All four members are strings that stay
    ''' Nothing when their element is absent from the reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ncaprifill.org/wsdl")>  _
    Public Class messageTabItemDetailsDTO
        
        Private idField As String
        
        Private messageNumberField As String
        
        Private messageTextField As String
        
        Private typeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property messageNumber() As String
            Get
                Return Me.messageNumberField
            End Get
            Set
                Me.messageNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property messageText() As String
            Get
                Return Me.messageTextField
            End Get
            Set
                Me.messageTextField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property type() As String
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Argument of getNCAStampDutyPrefillDetails. The date and both share capital values are sent
    ''' only when their Specified flag is True. Setting the value alone leaves the element out, so a
    ''' caller must set both the value and its flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ncaprifill.org/wsdl")>  _
    Public Class ncaStampDutyPrefillRequestDTO
        
        Private cinField As String
        
        ''' <summary>
        ''' Holds the default Date value until assigned, and is written only when dateOneSpecified
        ''' is True.
        ''' </summary>
        Private dateOneField As Date
        
        ''' <summary>
        ''' Must be set to True alongside dateOne, or the date is silently omitted from the request.
        ''' </summary>
        Private dateOneFieldSpecified As Boolean
        
        ''' <summary>
        ''' Sent only when existingShareCapitalSpecified is True. Otherwise the service gets no
        ''' element at all, which is different from sending a zero.
        ''' </summary>
        Private existingShareCapitalField As Decimal
        
        Private existingShareCapitalFieldSpecified As Boolean
        
        Private formIDField As String
        
        ''' <summary>
        ''' Paired with revisedShareCapitalSpecified under the same rule: the value and its flag
        ''' have to be set together.
        ''' </summary>
        Private revisedShareCapitalField As Decimal
        
        Private revisedShareCapitalFieldSpecified As Boolean
        
        Private shareCapitalFlagField As String
        
        Private srnField As String
        
        Private stateCodeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property cin() As String
            Get
                Return Me.cinField
            End Get
            Set
                Me.cinField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property dateOne() As Date
            Get
                Return Me.dateOneField
            End Get
            Set
                Me.dateOneField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML; the serializer only reads it to decide whether
        ''' dateOne is written.
        ''' </summary>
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
        Public Property existingShareCapital() As Decimal
            Get
                Return Me.existingShareCapitalField
            End Get
            Set
                Me.existingShareCapitalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Controls whether existingShareCapital is written, and is never sent itself.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property existingShareCapitalSpecified() As Boolean
            Get
                Return Me.existingShareCapitalFieldSpecified
            End Get
            Set
                Me.existingShareCapitalFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property formID() As String
            Get
                Return Me.formIDField
            End Get
            Set
                Me.formIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property revisedShareCapital() As Decimal
            Get
                Return Me.revisedShareCapitalField
            End Get
            Set
                Me.revisedShareCapitalField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Controls whether revisedShareCapital is written, and is never sent itself.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property revisedShareCapitalSpecified() As Boolean
            Get
                Return Me.revisedShareCapitalFieldSpecified
            End Get
            Set
                Me.revisedShareCapitalFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain string with no Specified partner; when it is Nothing its element is simply left
        ''' out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property shareCapitalFlag() As String
            Get
                Return Me.shareCapitalFlagField
            End Get
            Set
                Me.shareCapitalFlagField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property srn() As String
            Get
                Return Me.srnField
            End Get
            Set
                Me.srnField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like the other string members, a value of Nothing omits the element instead of sending
        ''' an empty one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property stateCode() As String
            Get
                Return Me.stateCodeField
            End Get
            Set
                Me.stateCodeField = value
            End Set
        End Property
    End Class
    
End Namespace
