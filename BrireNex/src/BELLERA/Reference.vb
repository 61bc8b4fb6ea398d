' Calls a remote SOAP service over HTTP through a client class that exposes ten operations, and
' defines one serializable data class that carries company contact and status strings. Each
' operation comes in three pieces. A blocking method serializes its one string argument, waits for
' the reply and casts the first deserialized result to the operation's return type. A pair of
' Async overloads starts the same request without blocking. A private callback turns the
' completion into the matching Completed event. The callback fields and the event backing fields
' are the only per-instance state. Handlers must be attached to an event before its call finishes,
' and the endpoint comes from the inherited Url property.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BELLERA
    
    Partial Public Class PrefillServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' This field and the nine after it each cache one completion delegate per operation. Each
        ''' one is created on the first Async call for its operation and then reused, so repeated
        ''' async calls share a single delegate instead of allocating a new one each time.
        ''' </summary>
        Private getCompanyDetailsWithFrm18FlagOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCompanyDetailsNew_SCOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCompanyDetails_SCOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCINLLPINDetails_SCOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCompanyDetailsGovPublic_SCOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCompanyDetailsForCIN_SCOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCompanyDetailsWithFrm18Flag_SCOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDisqualifiedDINforCompany_SCOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getForm23CCRA2SRNDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDetailsAOC4NonXbrlOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Event getCompanyDetailsWithFrm18FlagCompleted As getCompanyDetailsWithFrm18FlagCompletedEventHandler
        
        '''<remarks/>
        Public Event getCompanyDetailsNew_SCCompleted As getCompanyDetailsNew_SCCompletedEventHandler
        
        '''<remarks/>
        Public Event getCompanyDetails_SCCompleted As getCompanyDetails_SCCompletedEventHandler
        
        '''<remarks/>
        Public Event getCINLLPINDetails_SCCompleted As getCINLLPINDetails_SCCompletedEventHandler
        
        '''<remarks/>
        Public Event getCompanyDetailsGovPublic_SCCompleted As getCompanyDetailsGovPublic_SCCompletedEventHandler
        
        '''<remarks/>
        Public Event getCompanyDetailsForCIN_SCCompleted As getCompanyDetailsForCIN_SCCompletedEventHandler
        
        '''<remarks/>
        Public Event getCompanyDetailsWithFrm18Flag_SCCompleted As getCompanyDetailsWithFrm18Flag_SCCompletedEventHandler
        
        '''<remarks/>
        Public Event getDisqualifiedDINforCompany_SCCompleted As getDisqualifiedDINforCompany_SCCompletedEventHandler
        
        '''<remarks/>
        Public Event getForm23CCRA2SRNDetailsCompleted As getForm23CCRA2SRNDetailsCompletedEventHandler
        
        '''<remarks/>
        Public Event getDetailsAOC4NonXbrlCompleted As getDetailsAOC4NonXbrlCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://prefill.eforms.userinterface.mydca.dca21.com/getCompanyDetailsWithFrm18Flag", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCompanyDetailsWithFrm18Flag(ByVal strCompanyID As String) As <System.Xml.Serialization.XmlElementAttribute("getCompanyDetailsWithFrm18FlagReturn")> CompanyWithFrm18FlagReturnDDto
            ' The string must equal this method's own name, because the base class looks up the
            ' SOAP attributes above by that name. Renaming the method without changing the string
            ' makes the call fail. With the wrapped style, strCompanyID is sent as a child element
            ' named after the parameter, so renaming the parameter changes the request XML. The
            ' call blocks until the reply arrives, and a SOAP fault comes back as a SoapException.
            Dim results() As Object = Me.Invoke("getCompanyDetailsWithFrm18Flag", New Object() {strCompanyID})
            ' The first result is the reply element named getCompanyDetailsWithFrm18FlagReturn. If
            ' the reply has no such element, the value is Nothing and CType passes Nothing
            ' through, so callers must check before using it. If the element deserializes to some
            ' other type, CType throws InvalidCastException.
            Return CType(results(0),CompanyWithFrm18FlagReturnDDto)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCompanyDetailsWithFrm18FlagAsync(ByVal strCompanyID As String)
            ' Passes Nothing as the user state, so the completion event reports no state and the
            ' caller has no object to hand to CancelAsync for this call.
            Me.getCompanyDetailsWithFrm18FlagAsync(strCompanyID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCompanyDetailsWithFrm18FlagAsync(ByVal strCompanyID As String, ByVal userState As Object)
            ' The delegate is built only once per instance. Later calls find the field set and
            ' skip straight to InvokeAsync.
            If (Me.getCompanyDetailsWithFrm18FlagOperationCompleted Is Nothing) Then
                Me.getCompanyDetailsWithFrm18FlagOperationCompleted = AddressOf Me.OngetCompanyDetailsWithFrm18FlagOperationCompleted
            End If
            ' Returns at once. The base class captures the caller's synchronization context here
            ' and later posts the cached callback through it, so in a UI application the Completed
            ' event runs on the thread that started the call.
            Me.InvokeAsync("getCompanyDetailsWithFrm18Flag", New Object() {strCompanyID}, Me.getCompanyDetailsWithFrm18FlagOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the async request finishes, whether it succeeded, failed or was cancelled. It
        ''' translates the base class's generic completion into this operation's own event.
        ''' </summary>
        Private Sub OngetCompanyDetailsWithFrm18FlagOperationCompleted(ByVal arg As Object)
            ' getCompanyDetailsWithFrm18FlagCompletedEvent is the hidden field Visual Basic
            ' creates behind the event. When it is Nothing, no handler is attached, and the cast
            ' and the event-args allocation are skipped. A handler attached after this point never
            ' learns of the completion.
            If (Not (Me.getCompanyDetailsWithFrm18FlagCompletedEvent) Is Nothing) Then
                ' The base class hands this callback an InvokeCompletedEventArgs, so the cast
                ' holds for every call started through the Async overload above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. When the
                ' call failed, Error holds the exception and Results does not carry a reply, so
                ' handlers should test Error and Cancelled before reading any result.
                RaiseEvent getCompanyDetailsWithFrm18FlagCompleted(Me, New getCompanyDetailsWithFrm18FlagCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://prefill.eforms.userinterface.mydca.dca21.com/getCompanyDetailsNew_SC", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCompanyDetailsNew_SC(ByVal strCompanyID As String) As <System.Xml.Serialization.XmlElementAttribute("getCompanyDetailsNewSCReturn")> CompanyBlockReturnWithEmailSCDDto
            ' Same pattern as the call above. The string argument must stay equal to the method
            ' name, and the request element is named strCompanyID.
            Dim results() As Object = Me.Invoke("getCompanyDetailsNew_SC", New Object() {strCompanyID})
            ' The reply element is read under the name getCompanyDetailsNewSCReturn, which drops
            ' the underscore in the method name. The attribute on the return type, not the method
            ' name, decides which element is deserialized, so it must match the service's reply
            ' exactly.
            Return CType(results(0),CompanyBlockReturnWithEmailSCDDto)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCompanyDetailsNew_SCAsync(ByVal strCompanyID As String)
            Me.getCompanyDetailsNew_SCAsync(strCompanyID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCompanyDetailsNew_SCAsync(ByVal strCompanyID As String, ByVal userState As Object)
            ' Lazily builds and caches this operation's completion delegate in its own field. It
            ' is kept separate from the other operations so that each completion raises only its
            ' own event.
            If (Me.getCompanyDetailsNew_SCOperationCompleted Is Nothing) Then
                Me.getCompanyDetailsNew_SCOperationCompleted = AddressOf Me.OngetCompanyDetailsNew_SCOperationCompleted
            End If
            ' The user state given here comes back unchanged in the event arguments, and the same
            ' object identifies this call to CancelAsync.
            Me.InvokeAsync("getCompanyDetailsNew_SC", New Object() {strCompanyID}, Me.getCompanyDetailsNew_SCOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCompanyDetailsNew_SCOperationCompleted(ByVal arg As Object)
            ' This test skips building event arguments when nobody listens for
            ' getCompanyDetailsNew_SCCompleted.
            If (Not (Me.getCompanyDetailsNew_SCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCompanyDetailsNew_SCCompleted(Me, New getCompanyDetailsNew_SCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://prefill.eforms.userinterface.mydca.dca21.com/getCompanyDetails_SC", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCompanyDetails_SC(ByVal strCompanyID As String) As <System.Xml.Serialization.XmlElementAttribute("getCompanyDetailsSCReturn")> CompanyBlockReturnSCDDto
            ' Sends strCompanyID wrapped in a getCompanyDetails_SC request element and blocks for
            ' the reply.
            Dim results() As Object = Me.Invoke("getCompanyDetails_SC", New Object() {strCompanyID})
            ' Reads the getCompanyDetailsSCReturn element. A missing element yields Nothing rather
            ' than an exception.
            Return CType(results(0),CompanyBlockReturnSCDDto)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCompanyDetails_SCAsync(ByVal strCompanyID As String)
            Me.getCompanyDetails_SCAsync(strCompanyID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCompanyDetails_SCAsync(ByVal strCompanyID As String, ByVal userState As Object)
            ' The first call on an instance assigns the delegate. Every later call reuses it.
            If (Me.getCompanyDetails_SCOperationCompleted Is Nothing) Then
                Me.getCompanyDetails_SCOperationCompleted = AddressOf Me.OngetCompanyDetails_SCOperationCompleted
            End If
            Me.InvokeAsync("getCompanyDetails_SC", New Object() {strCompanyID}, Me.getCompanyDetails_SCOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCompanyDetails_SCOperationCompleted(ByVal arg As Object)
            ' As with the other callbacks, the event is raised only when a handler is attached at
            ' completion time.
            If (Not (Me.getCompanyDetails_SCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCompanyDetails_SCCompleted(Me, New getCompanyDetails_SCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://prefill.eforms.userinterface.mydca.dca21.com/getCINLLPINDetails_SC", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCINLLPINDetails_SC(ByVal strCINLLPIN As String) As <System.Xml.Serialization.XmlElementAttribute("getCINLLPINDetailsSCReturn")> LLPCINLLPINDetailsReturnSCDDto
            ' The argument element is named strCINLLPIN after the parameter. Unlike most
            ' operations here, this one does not take strCompanyID, so its request element has a
            ' different name.
            Dim results() As Object = Me.Invoke("getCINLLPINDetails_SC", New Object() {strCINLLPIN})
            ' The reply element getCINLLPINDetailsSCReturn is cast to
            ' LLPCINLLPINDetailsReturnSCDDto. A missing element gives Nothing.
            Return CType(results(0),LLPCINLLPINDetailsReturnSCDDto)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCINLLPINDetails_SCAsync(ByVal strCINLLPIN As String)
            Me.getCINLLPINDetails_SCAsync(strCINLLPIN, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCINLLPINDetails_SCAsync(ByVal strCINLLPIN As String, ByVal userState As Object)
            ' Caches this operation's callback on first use, in the same way as the other Async
            ' overloads.
            If (Me.getCINLLPINDetails_SCOperationCompleted Is Nothing) Then
                Me.getCINLLPINDetails_SCOperationCompleted = AddressOf Me.OngetCINLLPINDetails_SCOperationCompleted
            End If
            Me.InvokeAsync("getCINLLPINDetails_SC", New Object() {strCINLLPIN}, Me.getCINLLPINDetails_SCOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCINLLPINDetails_SCOperationCompleted(ByVal arg As Object)
            ' No handler attached means no arguments are built and the completion is dropped.
            If (Not (Me.getCINLLPINDetails_SCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCINLLPINDetails_SCCompleted(Me, New getCINLLPINDetails_SCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://prefill.eforms.userinterface.mydca.dca21.com/getCompanyDetailsGovPublic_SC", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCompanyDetailsGovPublic_SC(ByVal strCompanyID As String) As <System.Xml.Serialization.XmlElementAttribute("getCompanyDetailsGovPublicSCReturn")> CompanyBlockReturnWithEmailSCDDto
            ' Sends the company identifier under the getCompanyDetailsGovPublic_SC action.
            Dim results() As Object = Me.Invoke("getCompanyDetailsGovPublic_SC", New Object() {strCompanyID})
            ' Returns the same class as getCompanyDetailsNew_SC, read from the element
            ' getCompanyDetailsGovPublicSCReturn. Callers can therefore handle both replies with
            ' the same code.
            Return CType(results(0),CompanyBlockReturnWithEmailSCDDto)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCompanyDetailsGovPublic_SCAsync(ByVal strCompanyID As String)
            Me.getCompanyDetailsGovPublic_SCAsync(strCompanyID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCompanyDetailsGovPublic_SCAsync(ByVal strCompanyID As String, ByVal userState As Object)
            ' Lazy creation keeps one delegate per instance for this operation.
            If (Me.getCompanyDetailsGovPublic_SCOperationCompleted Is Nothing) Then
                Me.getCompanyDetailsGovPublic_SCOperationCompleted = AddressOf Me.OngetCompanyDetailsGovPublic_SCOperationCompleted
            End If
            Me.InvokeAsync("getCompanyDetailsGovPublic_SC", New Object() {strCompanyID}, Me.getCompanyDetailsGovPublic_SCOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCompanyDetailsGovPublic_SCOperationCompleted(ByVal arg As Object)
            ' The completion is raised only when getCompanyDetailsGovPublic_SCCompleted has at
            ' least one handler.
            If (Not (Me.getCompanyDetailsGovPublic_SCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCompanyDetailsGovPublic_SCCompleted(Me, New getCompanyDetailsGovPublic_SCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://prefill.eforms.userinterface.mydca.dca21.com/getCompanyDetailsForCIN_SC", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCompanyDetailsForCIN_SC(ByVal strCIN As String) As <System.Xml.Serialization.XmlElementAttribute("getCompanyDetailsForCINSCReturn")> CompanyDetailsForCINSCReturnDDTO
            ' The parameter is named strCIN, so the request element is strCIN rather than
            ' strCompanyID.
            Dim results() As Object = Me.Invoke("getCompanyDetailsForCIN_SC", New Object() {strCIN})
            ' Casts the getCompanyDetailsForCINSCReturn element. A reply without it yields
            ' Nothing.
            Return CType(results(0),CompanyDetailsForCINSCReturnDDTO)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCompanyDetailsForCIN_SCAsync(ByVal strCIN As String)
            Me.getCompanyDetailsForCIN_SCAsync(strCIN, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCompanyDetailsForCIN_SCAsync(ByVal strCIN As String, ByVal userState As Object)
            ' The delegate is created once and then reused for every later call on this instance.
            If (Me.getCompanyDetailsForCIN_SCOperationCompleted Is Nothing) Then
                Me.getCompanyDetailsForCIN_SCOperationCompleted = AddressOf Me.OngetCompanyDetailsForCIN_SCOperationCompleted
            End If
            Me.InvokeAsync("getCompanyDetailsForCIN_SC", New Object() {strCIN}, Me.getCompanyDetailsForCIN_SCOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCompanyDetailsForCIN_SCOperationCompleted(ByVal arg As Object)
            ' Skips building arguments when no handler is attached.
            If (Not (Me.getCompanyDetailsForCIN_SCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCompanyDetailsForCIN_SCCompleted(Me, New getCompanyDetailsForCIN_SCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://prefill.eforms.userinterface.mydca.dca21.com/getCompanyDetailsWithFrm18Flag_SC", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCompanyDetailsWithFrm18Flag_SC(ByVal strCompanyID As String) As <System.Xml.Serialization.XmlElementAttribute("getCompanyDetailsWithFrm18FlagSCReturn")> CompanyWithFrm18FlagSCReturnDDto
            ' Uses the action getCompanyDetailsWithFrm18Flag_SC, which is distinct from
            ' getCompanyDetailsWithFrm18Flag, with the same strCompanyID element.
            Dim results() As Object = Me.Invoke("getCompanyDetailsWithFrm18Flag_SC", New Object() {strCompanyID})
            ' The return class CompanyWithFrm18FlagSCReturnDDto differs from the one returned by
            ' getCompanyDetailsWithFrm18Flag, so the two replies cannot be cast to each other's
            ' type.
            Return CType(results(0),CompanyWithFrm18FlagSCReturnDDto)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCompanyDetailsWithFrm18Flag_SCAsync(ByVal strCompanyID As String)
            Me.getCompanyDetailsWithFrm18Flag_SCAsync(strCompanyID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCompanyDetailsWithFrm18Flag_SCAsync(ByVal strCompanyID As String, ByVal userState As Object)
            ' Caches the callback for this operation on first use.
            If (Me.getCompanyDetailsWithFrm18Flag_SCOperationCompleted Is Nothing) Then
                Me.getCompanyDetailsWithFrm18Flag_SCOperationCompleted = AddressOf Me.OngetCompanyDetailsWithFrm18Flag_SCOperationCompleted
            End If
            Me.InvokeAsync("getCompanyDetailsWithFrm18Flag_SC", New Object() {strCompanyID}, Me.getCompanyDetailsWithFrm18Flag_SCOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCompanyDetailsWithFrm18Flag_SCOperationCompleted(ByVal arg As Object)
            ' Raises the event only when a handler is present.
            If (Not (Me.getCompanyDetailsWithFrm18Flag_SCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCompanyDetailsWithFrm18Flag_SCCompleted(Me, New getCompanyDetailsWithFrm18Flag_SCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://prefill.eforms.userinterface.mydca.dca21.com/getDisqualifiedDINforCompany_SC", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getDisqualifiedDINforCompany_SC(ByVal strCIN As String) As <System.Xml.Serialization.XmlElementAttribute("getCompanyDetailsGovPublicSCReturn")> DirectorsAssociatedWithCINSCDDto
            ' Sends strCIN under the getDisqualifiedDINforCompany_SC action and blocks for the
            ' reply.
            Dim results() As Object = Me.Invoke("getDisqualifiedDINforCompany_SC", New Object() {strCIN})
            ' The first deserialized result is cast to DirectorsAssociatedWithCINSCDDto. Nothing
            ' passes through when the element is absent.
            Return CType(results(0),DirectorsAssociatedWithCINSCDDto)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDisqualifiedDINforCompany_SCAsync(ByVal strCIN As String)
            Me.getDisqualifiedDINforCompany_SCAsync(strCIN, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDisqualifiedDINforCompany_SCAsync(ByVal strCIN As String, ByVal userState As Object)
            ' Lazily assigns this operation's completion delegate.
            If (Me.getDisqualifiedDINforCompany_SCOperationCompleted Is Nothing) Then
                Me.getDisqualifiedDINforCompany_SCOperationCompleted = AddressOf Me.OngetDisqualifiedDINforCompany_SCOperationCompleted
            End If
            Me.InvokeAsync("getDisqualifiedDINforCompany_SC", New Object() {strCIN}, Me.getDisqualifiedDINforCompany_SCOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDisqualifiedDINforCompany_SCOperationCompleted(ByVal arg As Object)
            ' No subscriber means the completion is dropped without allocating arguments.
            If (Not (Me.getDisqualifiedDINforCompany_SCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDisqualifiedDINforCompany_SCCompleted(Me, New getDisqualifiedDINforCompany_SCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://prefill.eforms.userinterface.mydca.dca21.com/getForm23CCRA2SRNDetails", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getForm23CCRA2SRNDetails(ByVal strSRN As String) As <System.Xml.Serialization.XmlElementAttribute("getForm23CCRA2SRNDetailsReturn")> Form23CCRA2SRNDetailsDDto
            ' Takes an SRN string instead of a company identifier. It is sent as an element named
            ' strSRN.
            Dim results() As Object = Me.Invoke("getForm23CCRA2SRNDetails", New Object() {strSRN})
            ' Reads the getForm23CCRA2SRNDetailsReturn element as Form23CCRA2SRNDetailsDDto.
            Return CType(results(0),Form23CCRA2SRNDetailsDDto)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getForm23CCRA2SRNDetailsAsync(ByVal strSRN As String)
            Me.getForm23CCRA2SRNDetailsAsync(strSRN, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getForm23CCRA2SRNDetailsAsync(ByVal strSRN As String, ByVal userState As Object)
            ' The callback is created on the first async call and kept for the instance's
            ' lifetime.
            If (Me.getForm23CCRA2SRNDetailsOperationCompleted Is Nothing) Then
                Me.getForm23CCRA2SRNDetailsOperationCompleted = AddressOf Me.OngetForm23CCRA2SRNDetailsOperationCompleted
            End If
            Me.InvokeAsync("getForm23CCRA2SRNDetails", New Object() {strSRN}, Me.getForm23CCRA2SRNDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetForm23CCRA2SRNDetailsOperationCompleted(ByVal arg As Object)
            ' Raises getForm23CCRA2SRNDetailsCompleted only when a handler is attached.
            If (Not (Me.getForm23CCRA2SRNDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getForm23CCRA2SRNDetailsCompleted(Me, New getForm23CCRA2SRNDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getDetailsAOC4NonXbrl(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strSRN As String) As <System.Xml.Serialization.XmlElementAttribute("getDetailsAOC4NonXbrlReturn")> DtlsOfAOC4NonXbrlReturnDDto
            ' Only this operation marks its parameter IsNullable. A strSRN of Nothing is therefore
            ' sent as an empty strSRN element with xsi:nil set to true. For the other operations,
            ' a Nothing argument leaves the element out of the request entirely.
            Dim results() As Object = Me.Invoke("getDetailsAOC4NonXbrl", New Object() {strSRN})
            ' Casts the getDetailsAOC4NonXbrlReturn element to DtlsOfAOC4NonXbrlReturnDDto, and
            ' yields Nothing when it is missing.
            Return CType(results(0),DtlsOfAOC4NonXbrlReturnDDto)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDetailsAOC4NonXbrlAsync(ByVal strSRN As String)
            ' Starts the call with no user state.
            Me.getDetailsAOC4NonXbrlAsync(strSRN, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDetailsAOC4NonXbrlAsync(ByVal strSRN As String, ByVal userState As Object)
            ' Creates this operation's delegate once per instance.
            If (Me.getDetailsAOC4NonXbrlOperationCompleted Is Nothing) Then
                Me.getDetailsAOC4NonXbrlOperationCompleted = AddressOf Me.OngetDetailsAOC4NonXbrlOperationCompleted
            End If
            ' Posts completion back through the context captured at this call.
            Me.InvokeAsync("getDetailsAOC4NonXbrl", New Object() {strSRN}, Me.getDetailsAOC4NonXbrlOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDetailsAOC4NonXbrlOperationCompleted(ByVal arg As Object)
            ' As with every callback here, the event fires only when someone is subscribed.
            If (Not (Me.getDetailsAOC4NonXbrlCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDetailsAOC4NonXbrlCompleted(Me, New getDetailsAOC4NonXbrlCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Cancels the pending async call that was started with this same userState object. Its
            ' Completed event then reports Cancelled as True. Shadows hides the inherited member
            ' so that the method appears on this class.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Reports whether a URL points at a service on the local machine.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing url, or the exact String.Empty instance, returns False before any parsing
            ' is attempted.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws UriFormatException for relative or malformed text, so
            ' only absolute URLs get past this line.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both conditions must hold. A URL whose host is LOCALHOST and whose port is 8080
            ' returns True, because the host match ignores case. The same host on port 80 returns
            ' False, because the port is below 1024. Other hosts return False even when they
            ' resolve to the local machine.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3053"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://dto.eforms.business.mydca.dca21.com"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CompanyBlockReturnWithEmailSCDDto)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CompanyBlockReturnWithNomineeNameDDto)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CompanyBlockReturnWithNameAtIncorpDDto)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(CompanyDetailsForm2P6ForCINReturnDDTO))>  _
    Public Class CompanyBlockReturnWithEmailDDto
        Inherits CompanyBlockReturnDDto
        
        ''' <summary>
        ''' Extends the inherited company block with seven contact and status strings. The
        ''' XmlInclude attributes let the serializer read and write the four listed subclasses
        ''' through xsi:type wherever this type is declared. The class lives in its own XML
        ''' namespace, which differs from the one the service operations use. Every property is a
        ''' plain pass-through to its backing field, with no validation.
        ''' </summary>
        Private strEmailField As String
        
        ''' <summary>
        ''' Phone values are kept exactly as received, with no format checks.
        ''' </summary>
        Private strPhoneField As String
        
        Private strGovernmentOrNotField As String
        
        Private strPublicOrPrivateField As String
        
        Private strStateField As String
        
        ''' <summary>
        ''' The incorporation date is held as text and never parsed here. Its format is whatever the
        ''' service sends, so callers that need a date must parse it themselves.
        ''' </summary>
        Private strIncorporationDateField As String
        
        Private strSharedCapitalFlagField As String
        
        ''' <summary>
        ''' Kept as a string like the incorporation date, so no date conversion happens on read or
        ''' write.
        ''' </summary>
        Private drmntDateField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strEmail() As String
            Get
                ' Returns whatever the serializer or a caller last stored. An xsi:nil element in
                ' the XML deserializes to Nothing.
                Return Me.strEmailField
            End Get
            Set
                ' Any value is accepted. Because of IsNullable, storing Nothing makes the element
                ' serialize with xsi:nil instead of being left out.
                Me.strEmailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strPhone() As String
            Get
                Return Me.strPhoneField
            End Get
            Set
                Me.strPhoneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strGovernmentOrNot() As String
            Get
                Return Me.strGovernmentOrNotField
            End Get
            Set
                Me.strGovernmentOrNotField = value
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
        Public Property strIncorporationDate() As String
            Get
                ' Returns the raw incorporation-date text.
                Return Me.strIncorporationDateField
            End Get
            Set
                Me.strIncorporationDateField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property strSharedCapitalFlag() As String
            Get
                Return Me.strSharedCapitalFlagField
            End Get
            Set
                ' The setter does no check on the flag's value.
                Me.strSharedCapitalFlagField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property drmntDate() As String
            Get
                Return Me.drmntDateField
            End Get
            Set
                ' Stores the raw text. Nothing is written back out as a nil element.
                Me.drmntDateField = value
            End Set
        End Property
    End Class
    
End Namespace
