' Exposes a set of remote prefill lookups as SOAP client calls, each keyed by one or two
' identifier strings and answered with a typed return object. Every operation comes in three
' shapes: a blocking function that passes its arguments to the base-class Invoke and casts the
' first result; a pair of Async overloads that start the same request through InvokeAsync; and a
' private completion handler that wraps the base-class results in operation-specific event args
' and raises the matching Completed event. The Async overloads keep one cached callback delegate
' per operation, created on first use and reused afterwards. Async callers must subscribe to the
' Completed event before the reply arrives, because the handler raises nothing when no subscriber
' is attached.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BELLERA

    Partial Public Class PrefillServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Document/literal wrapped binding: the arguments become child elements of a wrapper
        ''' element named after the operation, and the reply is read from a wrapper that holds the
        ''' Return element. The empty first argument sends an empty SOAPAction header, which
        ''' getSRNforForm2p2Details further down does not do. IsNullable on the parameter means a
        ''' Nothing company ID is sent as an explicit nil element rather than left out.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function getCompanySplitDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal strCompanyID As String) As <System.Xml.Serialization.XmlElementAttribute("getCompanySplitDetailsReturn", IsNullable:=True)> CompanyReturnDDto
            ' Invoke looks up this method's serialization metadata by the name string, so the
            ' string must match the method name exactly. The object array is matched to the
            ' declared parameters by position. The call blocks until the reply arrives, and a SOAP
            ' fault from the server surfaces here as an exception, not as a Nothing result.
            Dim results() As Object = Me.Invoke("getCompanySplitDetails", New Object() {strCompanyID})
            ' Element 0 holds the deserialized return value. A nil reply element yields Nothing,
            ' so callers should check for it before reading fields.
            Return CType(results(0),CompanyReturnDDto)
        End Function
        
        ''' <summary>
        ''' This overload passes no userState, so the Completed event reports Nothing in UserState
        ''' and cannot tell concurrent requests apart.
        ''' </summary>
        Public Overloads Sub getCompanySplitDetailsAsync(ByVal strCompanyID As String)
            Me.getCompanySplitDetailsAsync(strCompanyID, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState travels unchanged to the Completed event so a caller can match replies to
        ''' requests. The base class rejects a new call whose userState is still held by a pending
        ''' one, so use a distinct object for each outstanding request.
        ''' </summary>
        Public Overloads Sub getCompanySplitDetailsAsync(ByVal strCompanyID As String, ByVal userState As Object)
            ' The delegate is built once and kept in the field, so repeated async calls reuse one
            ' callback instead of allocating a new one each time.
            If (Me.getCompanySplitDetailsOperationCompleted Is Nothing) Then
                Me.getCompanySplitDetailsOperationCompleted = AddressOf Me.OngetCompanySplitDetailsOperationCompleted
            End If
            ' Returns at once while the base class sends the request in the background. When the
            ' reply comes, the base class calls the cached delegate through the synchronization
            ' context captured at this call, so in a UI or page context the handler runs in that
            ' context.
            Me.InvokeAsync("getCompanySplitDetails", New Object() {strCompanyID}, Me.getCompanySplitDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The argument is typed as Object because the callback is a SendOrPostCallback.
        ''' InvokeAsync passes an InvokeCompletedEventArgs, and the cast below relies on that.
        ''' </summary>
        Private Sub OngetCompanySplitDetailsOperationCompleted(ByVal arg As Object)
            ' getCompanySplitDetailsCompletedEvent is the backing field VB generates for the
            ' getCompanySplitDetailsCompleted event. Testing it skips building event args when
            ' nobody has subscribed, so such a reply, including any error it carries, is dropped
            ' silently.
            If (Not (Me.getCompanySplitDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the operation-specific
                ' args. Handlers should check Error and Cancelled before using the result.
                RaiseEvent getCompanySplitDetailsCompleted(Me, New getCompanySplitDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same wrapped literal binding and empty SOAPAction as getCompanySplitDetails.
        ''' The getChrgHolderDetailsReturn element name is part of the reply contract the serializer
        ''' expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function getChrgHolderDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal strCompanyID As String) As <System.Xml.Serialization.XmlElementAttribute("getChrgHolderDetailsReturn", IsNullable:=True)> ChrgHolderReturnDDto
            ' Takes the same kind of identifier as getCompanySplitDetails, but the reply is
            ' deserialized by this method's metadata into a ChrgHolderReturnDDto. Pointing the
            ' name string at another operation would make the cast below throw.
            Dim results() As Object = Me.Invoke("getChrgHolderDetails", New Object() {strCompanyID})
            Return CType(results(0),ChrgHolderReturnDDto)
        End Function
        
        Public Overloads Sub getChrgHolderDetailsAsync(ByVal strCompanyID As String)
            Me.getChrgHolderDetailsAsync(strCompanyID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same lazy-delegate pattern. The getChrgHolderDetailsOperationCompleted field
        ''' is separate from the other operations' fields, so each operation's completions go only
        ''' to its own handler.
        ''' </summary>
        Public Overloads Sub getChrgHolderDetailsAsync(ByVal strCompanyID As String, ByVal userState As Object)
            If (Me.getChrgHolderDetailsOperationCompleted Is Nothing) Then
                Me.getChrgHolderDetailsOperationCompleted = AddressOf Me.OngetChrgHolderDetailsOperationCompleted
            End If
            Me.InvokeAsync("getChrgHolderDetails", New Object() {strCompanyID}, Me.getChrgHolderDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetChrgHolderDetailsOperationCompleted(ByVal arg As Object)
            ' With no subscriber to getChrgHolderDetailsCompleted, the finished request is
            ' discarded here.
            If (Not (Me.getChrgHolderDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getChrgHolderDetailsCompleted(Me, New getChrgHolderDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The single parameter is strPAN, not a company ID. A Nothing value is still sent as a nil
        ''' element because IsNullable is set.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function getAuthPersonIndianDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal strPAN As String) As <System.Xml.Serialization.XmlElementAttribute("getAuthPersonIndianDetailsReturn", IsNullable:=True)> AuthorisedPersonsReturnDDto
            ' The request wrapper carries exactly one child element, built from strPAN.
            Dim results() As Object = Me.Invoke("getAuthPersonIndianDetails", New Object() {strPAN})
            Return CType(results(0),AuthorisedPersonsReturnDDto)
        End Function
        
        Public Overloads Sub getAuthPersonIndianDetailsAsync(ByVal strPAN As String)
            Me.getAuthPersonIndianDetailsAsync(strPAN, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starting a second request with the same pending userState fails in the base class before
        ''' anything is sent.
        ''' </summary>
        Public Overloads Sub getAuthPersonIndianDetailsAsync(ByVal strPAN As String, ByVal userState As Object)
            If (Me.getAuthPersonIndianDetailsOperationCompleted Is Nothing) Then
                Me.getAuthPersonIndianDetailsOperationCompleted = AddressOf Me.OngetAuthPersonIndianDetailsOperationCompleted
            End If
            Me.InvokeAsync("getAuthPersonIndianDetails", New Object() {strPAN}, Me.getAuthPersonIndianDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAuthPersonIndianDetailsOperationCompleted(ByVal arg As Object)
            ' The AuthorisedPersonsReturnDDto result reaches subscribers through
            ' getAuthPersonIndianDetailsCompletedEventArgs. That type is separate from the args of
            ' getAuthPersonForeignDetailsForCompany, even though both calls return the same type.
            If (Not (Me.getAuthPersonIndianDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAuthPersonIndianDetailsCompleted(Me, New getAuthPersonIndianDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The reply element is deserialized into CompanyBlockReturnAddressDtls, a different type
        ''' from the DDto returns of the company-ID lookups above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function getForm1AddressDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal strCompanyID As String) As <System.Xml.Serialization.XmlElementAttribute("getForm1AddressDetailsReturn", IsNullable:=True)> CompanyBlockReturnAddressDtls
            ' Blocks the calling thread for the whole round trip. In UI code, prefer
            ' getForm1AddressDetailsAsync so the thread stays free.
            Dim results() As Object = Me.Invoke("getForm1AddressDetails", New Object() {strCompanyID})
            Return CType(results(0),CompanyBlockReturnAddressDtls)
        End Function
        
        Public Overloads Sub getForm1AddressDetailsAsync(ByVal strCompanyID As String)
            Me.getForm1AddressDetailsAsync(strCompanyID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The completion delegate is created only on the first async call, and every later call
        ''' reuses it.
        ''' </summary>
        Public Overloads Sub getForm1AddressDetailsAsync(ByVal strCompanyID As String, ByVal userState As Object)
            If (Me.getForm1AddressDetailsOperationCompleted Is Nothing) Then
                Me.getForm1AddressDetailsOperationCompleted = AddressOf Me.OngetForm1AddressDetailsOperationCompleted
            End If
            Me.InvokeAsync("getForm1AddressDetails", New Object() {strCompanyID}, Me.getForm1AddressDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetForm1AddressDetailsOperationCompleted(ByVal arg As Object)
            ' If getForm1AddressDetailsCompleted has no handlers when the reply lands, the result
            ' is lost. A handler attached afterwards does not receive it.
            If (Not (Me.getForm1AddressDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getForm1AddressDetailsCompleted(Me, New getForm1AddressDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the only two-parameter operation keyed by strPAN and strCompanyID. Each
        ''' parameter is nullable on its own, so either can be sent as nil while the other carries a
        ''' value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function getAuthPersonForeignDetailsForCompany(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal strPAN As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal strCompanyID As String) As <System.Xml.Serialization.XmlElementAttribute("getAuthPersonForeignDetailsForCompanyReturn", IsNullable:=True)> AuthorisedPersonsReturnDDto
            ' The array order must follow the declared parameters: strPAN first, then
            ' strCompanyID. Swapping them would silently send the PAN in the company element and
            ' the ID in the PAN element.
            Dim results() As Object = Me.Invoke("getAuthPersonForeignDetailsForCompany", New Object() {strPAN, strCompanyID})
            Return CType(results(0),AuthorisedPersonsReturnDDto)
        End Function
        
        ''' <summary>
        ''' Forwards both identifiers in their original order and adds a Nothing userState.
        ''' </summary>
        Public Overloads Sub getAuthPersonForeignDetailsForCompanyAsync(ByVal strPAN As String, ByVal strCompanyID As String)
            Me.getAuthPersonForeignDetailsForCompanyAsync(strPAN, strCompanyID, Nothing)
        End Sub
        
        Public Overloads Sub getAuthPersonForeignDetailsForCompanyAsync(ByVal strPAN As String, ByVal strCompanyID As String, ByVal userState As Object)
            If (Me.getAuthPersonForeignDetailsForCompanyOperationCompleted Is Nothing) Then
                Me.getAuthPersonForeignDetailsForCompanyOperationCompleted = AddressOf Me.OngetAuthPersonForeignDetailsForCompanyOperationCompleted
            End If
            ' Uses the same argument order as the synchronous call. The two paths must be kept in
            ' step if parameters are ever reordered.
            Me.InvokeAsync("getAuthPersonForeignDetailsForCompany", New Object() {strPAN, strCompanyID}, Me.getAuthPersonForeignDetailsForCompanyOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAuthPersonForeignDetailsForCompanyOperationCompleted(ByVal arg As Object)
            ' The reply shares its return type with getAuthPersonIndianDetails, but it raises only
            ' getAuthPersonForeignDetailsForCompanyCompleted, so a handler on the Indian-details
            ' event never sees it.
            If (Not (Me.getAuthPersonForeignDetailsForCompanyCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAuthPersonForeignDetailsForCompanyCompleted(Me, New getAuthPersonForeignDetailsForCompanyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The single key is strForm23SRN. The reply element getResolutionDetailsReturn is read
        ''' into a ResolutionReturnDDto.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function getResolutionDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal strForm23SRN As String) As <System.Xml.Serialization.XmlElementAttribute("getResolutionDetailsReturn", IsNullable:=True)> ResolutionReturnDDto
            ' The name string selects the operation's metadata, so this string and the method name
            ' must be renamed together.
            Dim results() As Object = Me.Invoke("getResolutionDetails", New Object() {strForm23SRN})
            Return CType(results(0),ResolutionReturnDDto)
        End Function
        
        Public Overloads Sub getResolutionDetailsAsync(ByVal strForm23SRN As String)
            Me.getResolutionDetailsAsync(strForm23SRN, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reusing one pending userState across two resolution lookups is rejected by the base
        ''' class. Nothing is used when no state is given, and the base class allows that for
        ''' several requests at once.
        ''' </summary>
        Public Overloads Sub getResolutionDetailsAsync(ByVal strForm23SRN As String, ByVal userState As Object)
            If (Me.getResolutionDetailsOperationCompleted Is Nothing) Then
                Me.getResolutionDetailsOperationCompleted = AddressOf Me.OngetResolutionDetailsOperationCompleted
            End If
            Me.InvokeAsync("getResolutionDetails", New Object() {strForm23SRN}, Me.getResolutionDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetResolutionDetailsOperationCompleted(ByVal arg As Object)
            ' Skips building getResolutionDetailsCompletedEventArgs when no handler is attached,
            ' so there is no allocation in that case.
            If (Not (Me.getResolutionDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getResolutionDetailsCompleted(Me, New getResolutionDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Keyed by strDIN and returning a Form1ADtlsReturnDDto. A Nothing DIN is sent as a nil
        ''' element, and the server decides what that returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function getForm1ADetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal strDIN As String) As <System.Xml.Serialization.XmlElementAttribute("getForm1ADetailsReturn", IsNullable:=True)> Form1ADtlsReturnDDto
            ' A fault or transport failure throws from here, so a synchronous caller must catch
            ' it. The async path reports the same failure through the event's Error property
            ' instead.
            Dim results() As Object = Me.Invoke("getForm1ADetails", New Object() {strDIN})
            Return CType(results(0),Form1ADtlsReturnDDto)
        End Function
        
        Public Overloads Sub getForm1ADetailsAsync(ByVal strDIN As String)
            Me.getForm1ADetailsAsync(strDIN, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState given here is the only way a handler can tell which DIN a given
        ''' getForm1ADetailsCompleted event belongs to.
        ''' </summary>
        Public Overloads Sub getForm1ADetailsAsync(ByVal strDIN As String, ByVal userState As Object)
            If (Me.getForm1ADetailsOperationCompleted Is Nothing) Then
                Me.getForm1ADetailsOperationCompleted = AddressOf Me.OngetForm1ADetailsOperationCompleted
            End If
            Me.InvokeAsync("getForm1ADetails", New Object() {strDIN}, Me.getForm1ADetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetForm1ADetailsOperationCompleted(ByVal arg As Object)
            ' Runs on the context captured when getForm1ADetailsAsync started. The event is raised
            ' only if a subscriber exists.
            If (Not (Me.getForm1ADetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getForm1ADetailsCompleted(Me, New getForm1ADetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two nullable parameters, strSRN and strReasonForRefund, are wrapped together as sibling
        ''' elements in the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function getRefundSRNDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal strSRN As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal strReasonForRefund As String) As <System.Xml.Serialization.XmlElementAttribute("getRefundSRNDetailsReturn", IsNullable:=True)> RefundSrnReturnDDto
            ' The SRN must come first and the refund reason second to match the declared parameter
            ' order that Invoke serializes against.
            Dim results() As Object = Me.Invoke("getRefundSRNDetails", New Object() {strSRN, strReasonForRefund})
            Return CType(results(0),RefundSrnReturnDDto)
        End Function
        
        ''' <summary>
        ''' Both strings pass through unchanged. Only userState is defaulted to Nothing.
        ''' </summary>
        Public Overloads Sub getRefundSRNDetailsAsync(ByVal strSRN As String, ByVal strReasonForRefund As String)
            Me.getRefundSRNDetailsAsync(strSRN, strReasonForRefund, Nothing)
        End Sub
        
        ''' <summary>
        ''' The operation-completed field is filled on the first async refund lookup and reused
        ''' afterwards.
        ''' </summary>
        Public Overloads Sub getRefundSRNDetailsAsync(ByVal strSRN As String, ByVal strReasonForRefund As String, ByVal userState As Object)
            If (Me.getRefundSRNDetailsOperationCompleted Is Nothing) Then
                Me.getRefundSRNDetailsOperationCompleted = AddressOf Me.OngetRefundSRNDetailsOperationCompleted
            End If
            Me.InvokeAsync("getRefundSRNDetails", New Object() {strSRN, strReasonForRefund}, Me.getRefundSRNDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetRefundSRNDetailsOperationCompleted(ByVal arg As Object)
            ' A refund lookup that fails while no handler is attached raises nothing, so the
            ' failure goes unnoticed.
            If (Not (Me.getRefundSRNDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getRefundSRNDetailsCompleted(Me, New getRefundSRNDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Keyed by strForm1ARefNo. The reply is read from getProposedCompanyDetailsReturn into a
        ''' ProposedCompanyReturnDDto.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function getProposedCompanyDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal strForm1ARefNo As String) As <System.Xml.Serialization.XmlElementAttribute("getProposedCompanyDetailsReturn", IsNullable:=True)> ProposedCompanyReturnDDto
            ' A single reference string is sent. The result array again carries the return value
            ' at index 0.
            Dim results() As Object = Me.Invoke("getProposedCompanyDetails", New Object() {strForm1ARefNo})
            Return CType(results(0),ProposedCompanyReturnDDto)
        End Function
        
        Public Overloads Sub getProposedCompanyDetailsAsync(ByVal strForm1ARefNo As String)
            Me.getProposedCompanyDetailsAsync(strForm1ARefNo, Nothing)
        End Sub
        
        ''' <summary>
        ''' The async overload shares the operation name with the synchronous call, so both reach
        ''' the same remote operation.
        ''' </summary>
        Public Overloads Sub getProposedCompanyDetailsAsync(ByVal strForm1ARefNo As String, ByVal userState As Object)
            If (Me.getProposedCompanyDetailsOperationCompleted Is Nothing) Then
                Me.getProposedCompanyDetailsOperationCompleted = AddressOf Me.OngetProposedCompanyDetailsOperationCompleted
            End If
            Me.InvokeAsync("getProposedCompanyDetails", New Object() {strForm1ARefNo}, Me.getProposedCompanyDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetProposedCompanyDetailsOperationCompleted(ByVal arg As Object)
            ' Handlers receive the ProposedCompanyReturnDDto, or the error, through
            ' getProposedCompanyDetailsCompletedEventArgs.
            If (Not (Me.getProposedCompanyDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getProposedCompanyDetailsCompleted(Me, New getProposedCompanyDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Keyed by strCIN rather than a company ID. The return type is
        ''' CompanyDetailsForm2P6ForCINReturnDDTO, which ends in DDTO and not DDto, and the code
        ''' uses that spelling exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function getCompanyDetailsForm2P6ForCIN(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal strCIN As String) As <System.Xml.Serialization.XmlElementAttribute("getCompanyDetailsForm2P6ForCINReturn", IsNullable:=True)> CompanyDetailsForm2P6ForCINReturnDDTO
            ' The name string must keep the exact casing of the method, or the metadata lookup
            ' does not find this operation.
            Dim results() As Object = Me.Invoke("getCompanyDetailsForm2P6ForCIN", New Object() {strCIN})
            Return CType(results(0),CompanyDetailsForm2P6ForCINReturnDDTO)
        End Function
        
        Public Overloads Sub getCompanyDetailsForm2P6ForCINAsync(ByVal strCIN As String)
            Me.getCompanyDetailsForm2P6ForCINAsync(strCIN, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same cached-delegate pattern as the other operations. Each async call still
        ''' sends its own request.
        ''' </summary>
        Public Overloads Sub getCompanyDetailsForm2P6ForCINAsync(ByVal strCIN As String, ByVal userState As Object)
            If (Me.getCompanyDetailsForm2P6ForCINOperationCompleted Is Nothing) Then
                Me.getCompanyDetailsForm2P6ForCINOperationCompleted = AddressOf Me.OngetCompanyDetailsForm2P6ForCINOperationCompleted
            End If
            Me.InvokeAsync("getCompanyDetailsForm2P6ForCIN", New Object() {strCIN}, Me.getCompanyDetailsForm2P6ForCINOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCompanyDetailsForm2P6ForCINOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers before casting arg, so the cast and the args allocation
            ' happen only when someone listens.
            If (Not (Me.getCompanyDetailsForm2P6ForCINCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCompanyDetailsForm2P6ForCINCompleted(Me, New getCompanyDetailsForm2P6ForCINCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Keyed by strCompanyID like the earlier company lookups, but it returns a
        ''' CompanyBlockReturnWithNomineeNameDDto.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function getCompanyFullDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal strCompanyID As String) As <System.Xml.Serialization.XmlElementAttribute("getCompanyFullDetailsReturn", IsNullable:=True)> CompanyBlockReturnWithNomineeNameDDto
            ' Several operations here take strCompanyID. The operation string, not the parameter,
            ' decides which remote call and return type apply.
            Dim results() As Object = Me.Invoke("getCompanyFullDetails", New Object() {strCompanyID})
            Return CType(results(0),CompanyBlockReturnWithNomineeNameDDto)
        End Function
        
        Public Overloads Sub getCompanyFullDetailsAsync(ByVal strCompanyID As String)
            Me.getCompanyFullDetailsAsync(strCompanyID, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is optional. Pass a distinct object when several full-details lookups may be
        ''' pending together.
        ''' </summary>
        Public Overloads Sub getCompanyFullDetailsAsync(ByVal strCompanyID As String, ByVal userState As Object)
            If (Me.getCompanyFullDetailsOperationCompleted Is Nothing) Then
                Me.getCompanyFullDetailsOperationCompleted = AddressOf Me.OngetCompanyFullDetailsOperationCompleted
            End If
            Me.InvokeAsync("getCompanyFullDetails", New Object() {strCompanyID}, Me.getCompanyFullDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCompanyFullDetailsOperationCompleted(ByVal arg As Object)
            ' getCompanyFullDetailsCompletedEvent is tested directly instead of relying on
            ' RaiseEvent's own empty check, which saves building args nobody would read.
            If (Not (Me.getCompanyFullDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCompanyFullDetailsCompleted(Me, New getCompanyFullDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the other operations, this attribute sets a non-empty SOAPAction header. The
        ''' parameter and return carry no IsNullable, so a Nothing strForm2p1RefNo is left out of
        ''' the request instead of being sent as nil.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://prefill.eforms.userinterface.mydca.dca21.com/getSRNforForm2p2Details", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function getSRNforForm2p2Details(ByVal strForm2p1RefNo As String) As <System.Xml.Serialization.XmlElementAttribute("getSRNforForm2p2DetailsReturn")> SRNdetailsforForm2p2ReturnDDto
            ' The single argument is strForm2p1RefNo. Invoke serializes it under the element rules
            ' set by the attribute above.
            Dim results() As Object = Me.Invoke("getSRNforForm2p2Details", New Object() {strForm2p1RefNo})
            ' The return element is not marked nullable. If the server sends no element, the cast
            ' still gives Nothing.
            Return CType(results(0),SRNdetailsforForm2p2ReturnDDto)
        End Function
        
        Public Overloads Sub getSRNforForm2p2DetailsAsync(ByVal strForm2p1RefNo As String)
            Me.getSRNforForm2p2DetailsAsync(strForm2p1RefNo, Nothing)
        End Sub
        
        ''' <summary>
        ''' The async call sends the same SOAPAction header, because InvokeAsync reads the same
        ''' method metadata as Invoke.
        ''' </summary>
        Public Overloads Sub getSRNforForm2p2DetailsAsync(ByVal strForm2p1RefNo As String, ByVal userState As Object)
            If (Me.getSRNforForm2p2DetailsOperationCompleted Is Nothing) Then
                Me.getSRNforForm2p2DetailsOperationCompleted = AddressOf Me.OngetSRNforForm2p2DetailsOperationCompleted
            End If
            Me.InvokeAsync("getSRNforForm2p2Details", New Object() {strForm2p1RefNo}, Me.getSRNforForm2p2DetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetSRNforForm2p2DetailsOperationCompleted(ByVal arg As Object)
            ' A completed lookup with no getSRNforForm2p2DetailsCompleted subscriber is ignored
            ' here.
            If (Not (Me.getSRNforForm2p2DetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getSRNforForm2p2DetailsCompleted(Me, New getSRNforForm2p2DetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Keyed by strDIN like getForm1ADetails, but it targets a separate operation with its own
        ''' Form2P1DtlsReturnDDto reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function getForm2P1Details(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> ByVal strDIN As String) As <System.Xml.Serialization.XmlElementAttribute("getForm2P1DetailsReturn", IsNullable:=True)> Form2P1DtlsReturnDDto
            ' The DIN is sent as the only child of the wrapper. The server's reply element
            ' getForm2P1DetailsReturn supplies index 0.
            Dim results() As Object = Me.Invoke("getForm2P1Details", New Object() {strDIN})
            Return CType(results(0),Form2P1DtlsReturnDDto)
        End Function
        
        Public Overloads Sub getForm2P1DetailsAsync(ByVal strDIN As String)
            Me.getForm2P1DetailsAsync(strDIN, Nothing)
        End Sub
        
        ''' <summary>
        ''' The cached delegate and the userState work as in the other operations. A pending
        ''' userState may not be reused until its Completed event has fired.
        ''' </summary>
        Public Overloads Sub getForm2P1DetailsAsync(ByVal strDIN As String, ByVal userState As Object)
            If (Me.getForm2P1DetailsOperationCompleted Is Nothing) Then
                Me.getForm2P1DetailsOperationCompleted = AddressOf Me.OngetForm2P1DetailsOperationCompleted
            End If
            Me.InvokeAsync("getForm2P1Details", New Object() {strDIN}, Me.getForm2P1DetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetForm2P1DetailsOperationCompleted(ByVal arg As Object)
            ' Returns without action when no handler is registered on getForm2P1DetailsCompleted.
            If (Not (Me.getForm2P1DetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises on the captured context with the copied results, error, cancel flag and
                ' user state, so handlers check Error and Cancelled before reading the Form2P1
                ' result.
                RaiseEvent getForm2P1DetailsCompleted(Me, New getForm2P1DetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
