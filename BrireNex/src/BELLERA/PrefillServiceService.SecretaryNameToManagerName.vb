' Acts as a typed SOAP client for a remote prefill service, exposing six operations that each send
' one string key and get back either a string or a data object. Every operation has three parts: a
' blocking function that calls Invoke and casts the first result, a pair of Async overloads that
' start the same call through InvokeAsync, and a private handler that turns the completion
' arguments into a typed event. The Async overloads and the handler share per-operation state: a
' cached callback delegate and the event's subscriber list. To receive an asynchronous result, a
' caller must attach to the matching Completed event before the call finishes.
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
        ''' Literal use with Wrapped style means the request body is one element named after the
        ''' operation, holding a single nillable strPAN element. The reply likewise wraps one
        ''' getSecretaryNameReturn element, whose value becomes the function's result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function getSecretaryName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strPAN As String) As <System.Xml.Serialization.XmlElementAttribute("getSecretaryNameReturn", IsNullable:=true)> String
            ' Invoke serializes the argument array in order, sends the request and blocks until
            ' the reply is parsed. A SOAP fault from the server surfaces here as a SoapException
            ' rather than as a return value.
            Dim results() As Object = Me.Invoke("getSecretaryName", New Object() {strPAN})
            ' The wrapped reply yields one return value, so index 0 is the whole result. If the
            ' service sends a nil element, results(0) is Nothing and CType passes Nothing back to
            ' the caller.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This is a convenience overload. With no userState the completion event cannot tell this
        ''' call apart from other pending calls to the same operation.
        ''' </summary>
        Public Overloads Sub getSecretaryNameAsync(ByVal strPAN As String)
            Me.getSecretaryNameAsync(strPAN, Nothing)
        End Sub
        
        ''' <summary>
        ''' The method returns at once. The reply arrives later through
        ''' OngetSecretaryNameOperationCompleted and the getSecretaryNameCompleted event, carrying
        ''' userState back unchanged so the caller can match replies to requests.
        ''' </summary>
        Public Overloads Sub getSecretaryNameAsync(ByVal strPAN As String, ByVal userState As Object)
            ' The callback delegate is built only on the first async call and then reused, so
            ' repeated calls do not allocate a new delegate each time.
            If (Me.getSecretaryNameOperationCompleted Is Nothing) Then
                Me.getSecretaryNameOperationCompleted = AddressOf Me.OngetSecretaryNameOperationCompleted
            End If
            ' The operation name and argument array must match the synchronous Invoke call
            ' exactly, or the async path would send a different request.
            Me.InvokeAsync("getSecretaryName", New Object() {strPAN}, Me.getSecretaryNameOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The library calls this with an InvokeCompletedEventArgs boxed as Object. It repackages
        ''' those arguments into the typed event-args class the caller sees.
        ''' </summary>
        Private Sub OngetSecretaryNameOperationCompleted(ByVal arg As Object)
            ' The getSecretaryNameCompletedEvent field is the backing delegate Visual Basic
            ' creates for the event, and it is Nothing while no handler is attached. In that case
            ' the result is dropped, including any error.
            If (Not (Me.getSecretaryNameCompletedEvent) Is Nothing) Then
                ' The direct cast relies on InvokeAsync always passing this argument type. Any
                ' other object would throw InvalidCastException here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded as a group. A failed or
                ' cancelled call still raises the event, and the handler must check Error and
                ' Cancelled before reading the result.
                RaiseEvent getSecretaryNameCompleted(Me, New getSecretaryNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This uses the same wrapped literal binding as getSecretaryName. The only differences are
        ''' the strCompanyID parameter and the getCompanyDetailsNewReturn element, which is
        ''' deserialized into a CompanyBlockReturnWithEmailDDto.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function getCompanyDetailsNew(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strCompanyID As String) As <System.Xml.Serialization.XmlElementAttribute("getCompanyDetailsNewReturn", IsNullable:=true)> CompanyBlockReturnWithEmailDDto
            Dim results() As Object = Me.Invoke("getCompanyDetailsNew", New Object() {strCompanyID})
            ' A nil return element gives Nothing. A reply whose element does not match the
            ' expected type fails inside Invoke during deserialization, before this cast runs.
            Return CType(results(0),CompanyBlockReturnWithEmailDDto)
        End Function
        
        Public Overloads Sub getCompanyDetailsNewAsync(ByVal strCompanyID As String)
            Me.getCompanyDetailsNewAsync(strCompanyID, Nothing)
        End Sub
        
        Public Overloads Sub getCompanyDetailsNewAsync(ByVal strCompanyID As String, ByVal userState As Object)
            If (Me.getCompanyDetailsNewOperationCompleted Is Nothing) Then
                Me.getCompanyDetailsNewOperationCompleted = AddressOf Me.OngetCompanyDetailsNewOperationCompleted
            End If
            ' The delegate field checked above is specific to this operation, so completions of
            ' different operations never share a callback.
            Me.InvokeAsync("getCompanyDetailsNew", New Object() {strCompanyID}, Me.getCompanyDetailsNewOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCompanyDetailsNewOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCompanyDetailsNewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCompanyDetailsNewCompleted(Me, New getCompanyDetailsNewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The key here is a strForm1ARefNo string rather than a company ID, and the reply element
        ''' is read as a ProposedCompanySplitReturnDDto.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function getProposedCompanySplitDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strForm1ARefNo As String) As <System.Xml.Serialization.XmlElementAttribute("getProposedCompanySplitDetailsReturn", IsNullable:=true)> ProposedCompanySplitReturnDDto
            Dim results() As Object = Me.Invoke("getProposedCompanySplitDetails", New Object() {strForm1ARefNo})
            ' Index 0 holds the single unwrapped return value. It is Nothing when the service
            ' returns a nil element.
            Return CType(results(0),ProposedCompanySplitReturnDDto)
        End Function
        
        Public Overloads Sub getProposedCompanySplitDetailsAsync(ByVal strForm1ARefNo As String)
            Me.getProposedCompanySplitDetailsAsync(strForm1ARefNo, Nothing)
        End Sub
        
        Public Overloads Sub getProposedCompanySplitDetailsAsync(ByVal strForm1ARefNo As String, ByVal userState As Object)
            If (Me.getProposedCompanySplitDetailsOperationCompleted Is Nothing) Then
                Me.getProposedCompanySplitDetailsOperationCompleted = AddressOf Me.OngetProposedCompanySplitDetailsOperationCompleted
            End If
            Me.InvokeAsync("getProposedCompanySplitDetails", New Object() {strForm1ARefNo}, Me.getProposedCompanySplitDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetProposedCompanySplitDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getProposedCompanySplitDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This follows the same rule as the other handlers: the event fires only when at
                ' least one subscriber exists, and errors travel inside the event args instead of
                ' being thrown.
                RaiseEvent getProposedCompanySplitDetailsCompleted(Me, New getProposedCompanySplitDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This returns the same CompanyBlockReturnWithEmailDDto type as getCompanyDetailsNew for
        ''' the same strCompanyID key, but it calls a different remote operation. The two results
        ''' are not interchangeable by name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function getCmpnyDtlsFor1ASharedCapital(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strCompanyID As String) As <System.Xml.Serialization.XmlElementAttribute("getCmpnyDtlsFor1ASharedCapitalReturn", IsNullable:=true)> CompanyBlockReturnWithEmailDDto
            Dim results() As Object = Me.Invoke("getCmpnyDtlsFor1ASharedCapital", New Object() {strCompanyID})
            Return CType(results(0),CompanyBlockReturnWithEmailDDto)
        End Function
        
        Public Overloads Sub getCmpnyDtlsFor1ASharedCapitalAsync(ByVal strCompanyID As String)
            Me.getCmpnyDtlsFor1ASharedCapitalAsync(strCompanyID, Nothing)
        End Sub
        
        Public Overloads Sub getCmpnyDtlsFor1ASharedCapitalAsync(ByVal strCompanyID As String, ByVal userState As Object)
            If (Me.getCmpnyDtlsFor1ASharedCapitalOperationCompleted Is Nothing) Then
                Me.getCmpnyDtlsFor1ASharedCapitalOperationCompleted = AddressOf Me.OngetCmpnyDtlsFor1ASharedCapitalOperationCompleted
            End If
            ' The remote operation name passed here must stay identical to the name used by
            ' getCmpnyDtlsFor1ASharedCapital, since the service dispatches on it.
            Me.InvokeAsync("getCmpnyDtlsFor1ASharedCapital", New Object() {strCompanyID}, Me.getCmpnyDtlsFor1ASharedCapitalOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCmpnyDtlsFor1ASharedCapitalOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCmpnyDtlsFor1ASharedCapitalCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCmpnyDtlsFor1ASharedCapitalCompleted(Me, New getCmpnyDtlsFor1ASharedCapitalCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is keyed by strForm1ARefNo like getProposedCompanySplitDetails, and its reply
        ''' element is read as a NameApprovalReturnDDto.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function getNameApprovalDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strForm1ARefNo As String) As <System.Xml.Serialization.XmlElementAttribute("getNameApprovalDetailsReturn", IsNullable:=true)> NameApprovalReturnDDto
            Dim results() As Object = Me.Invoke("getNameApprovalDetails", New Object() {strForm1ARefNo})
            Return CType(results(0),NameApprovalReturnDDto)
        End Function
        
        Public Overloads Sub getNameApprovalDetailsAsync(ByVal strForm1ARefNo As String)
            Me.getNameApprovalDetailsAsync(strForm1ARefNo, Nothing)
        End Sub
        
        Public Overloads Sub getNameApprovalDetailsAsync(ByVal strForm1ARefNo As String, ByVal userState As Object)
            If (Me.getNameApprovalDetailsOperationCompleted Is Nothing) Then
                Me.getNameApprovalDetailsOperationCompleted = AddressOf Me.OngetNameApprovalDetailsOperationCompleted
            End If
            ' userState is stored with the pending call and returned in
            ' getNameApprovalDetailsCompletedEventArgs, so it can be any object the caller wants
            ' to correlate.
            Me.InvokeAsync("getNameApprovalDetails", New Object() {strForm1ARefNo}, Me.getNameApprovalDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetNameApprovalDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getNameApprovalDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getNameApprovalDetailsCompleted(Me, New getNameApprovalDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like getSecretaryName, this takes a strPAN key and returns a plain nillable string. A
        ''' missing or nil return element gives Nothing, not an empty string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function getManagerName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strPAN As String) As <System.Xml.Serialization.XmlElementAttribute("getManagerNameReturn", IsNullable:=true)> String
            Dim results() As Object = Me.Invoke("getManagerName", New Object() {strPAN})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub getManagerNameAsync(ByVal strPAN As String)
            Me.getManagerNameAsync(strPAN, Nothing)
        End Sub
        
        Public Overloads Sub getManagerNameAsync(ByVal strPAN As String, ByVal userState As Object)
            If (Me.getManagerNameOperationCompleted Is Nothing) Then
                Me.getManagerNameOperationCompleted = AddressOf Me.OngetManagerNameOperationCompleted
            End If
            ' This operation has its own delegate field and event, so a handler attached to
            ' getSecretaryNameCompleted never sees these replies even though both take the same
            ' strPAN key.
            Me.InvokeAsync("getManagerName", New Object() {strPAN}, Me.getManagerNameOperationCompleted, userState)
        End Sub
        
        Private Sub OngetManagerNameOperationCompleted(ByVal arg As Object)
            If (Not (Me.getManagerNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This is the last of the six handlers. Adding a new operation means repeating all
                ' three parts, with its own delegate field, event and event-args type, following
                ' the same pattern.
                RaiseEvent getManagerNameCompleted(Me, New getManagerNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
