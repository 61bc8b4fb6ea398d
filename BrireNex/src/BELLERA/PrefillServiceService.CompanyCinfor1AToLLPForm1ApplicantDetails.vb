' Exposes the operations of a remote SOAP prefill service as methods on a client proxy, each in
' two shapes. The blocking shape hands the operation name and an argument array to the base
' class's Invoke. Invoke sends the request and returns the response parts as an object array, and
' the first element is cast to the typed result. The non-blocking shape hands the same name and
' arguments to InvokeAsync along with a cached completion callback, which wraps the outcome in
' typed event args and raises that operation's Completed event. Callers must therefore attach a
' handler before starting an asynchronous call, or the result is dropped.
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
        
        '''<remarks/>
        Public Overloads Sub getStmpWithDocDtlsAsync(ByVal strSrn As String, ByVal userState As Object)
            ' The completion delegate is built only on the first asynchronous call and kept in a
            ' field, so later calls on this proxy reuse the same callback instead of allocating a
            ' new one each time.
            If (Me.getStmpWithDocDtlsOperationCompleted Is Nothing) Then
                ' AddressOf binds to this instance's handler, so every completion reports back
                ' through the same proxy object that started the call.
                Me.getStmpWithDocDtlsOperationCompleted = AddressOf Me.OngetStmpWithDocDtlsOperationCompleted
            End If
            ' The string must equal the name of the proxy method that carries this operation's
            ' SOAP metadata, because the base class looks that metadata up by name. userState
            ' travels unchanged to the completion handler so the caller can match replies to
            ' requests.
            Me.InvokeAsync("getStmpWithDocDtls", New Object() {strSrn}, Me.getStmpWithDocDtlsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the base class finishes the request started above; arg is the
        ''' InvokeCompletedEventArgs that InvokeAsync produces for the callback.
        ''' </summary>
        Private Sub OngetStmpWithDocDtlsOperationCompleted(ByVal arg As Object)
            ' In Visual Basic the hidden backing field of an event is the event name plus Event,
            ' and it is Nothing while no handler is attached. In that case the outcome, including
            ' any error, is silently discarded.
            If (Not (Me.getStmpWithDocDtlsCompletedEvent) Is Nothing) Then
                ' The cast narrows the untyped callback argument back to the completion data that
                ' InvokeAsync supplied.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded as they are. Subscribers
                ' can then tell a failed or cancelled call from a successful one and recover the
                ' state object given when the call began.
                RaiseEvent getStmpWithDocDtlsCompleted(Me, New getStmpWithDocDtlsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCompanyCinfor1A(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strCompanyID As String) As <System.Xml.Serialization.XmlElementAttribute("getCompanyCinfor1AReturn", IsNullable:=true)> CompanyBlockReturnName1AtDDto
            ' The argument array is positional: element 0 is serialized as this method's
            ' strCompanyID parameter. Because IsNullable is true, a Nothing argument is sent as an
            ' element marked nil rather than being left out. With no ByRef parameters, the
            ' returned array holds only the return value.
            Dim results() As Object = Me.Invoke("getCompanyCinfor1A", New Object() {strCompanyID})
            ' When the service answers with a nil getCompanyCinfor1AReturn element, results(0) is
            ' Nothing and CType passes Nothing through, so callers must check for it. A SOAP fault
            ' makes Invoke throw before this line is reached.
            Return CType(results(0),CompanyBlockReturnName1AtDDto)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCompanyCinfor1AAsync(ByVal strCompanyID As String)
            ' Passing Nothing as the state means completions started by this overload carry no
            ' token for telling overlapping calls apart.
            Me.getCompanyCinfor1AAsync(strCompanyID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCompanyCinfor1AAsync(ByVal strCompanyID As String, ByVal userState As Object)
            ' The callback field for getCompanyCinfor1A is filled only on first use, just as for
            ' every other operation in this class.
            If (Me.getCompanyCinfor1AOperationCompleted Is Nothing) Then
                Me.getCompanyCinfor1AOperationCompleted = AddressOf Me.OngetCompanyCinfor1AOperationCompleted
            End If
            ' The name string and the argument packing must stay identical to the blocking
            ' getCompanyCinfor1A call, because both paths serialize against the same method
            ' metadata.
            Me.InvokeAsync("getCompanyCinfor1A", New Object() {strCompanyID}, Me.getCompanyCinfor1AOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCompanyCinfor1AOperationCompleted(ByVal arg As Object)
            ' Nothing is raised unless some code has subscribed to getCompanyCinfor1ACompleted.
            If (Not (Me.getCompanyCinfor1ACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is handed to the typed event args, which receive the
                ' deserialized CompanyBlockReturnName1AtDDto as its first element on success.
                RaiseEvent getCompanyCinfor1ACompleted(Me, New getCompanyCinfor1ACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getForeignCompanyDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strCompanyID As String) As <System.Xml.Serialization.XmlElementAttribute("getForeignCompanyDetailsReturn", IsNullable:=true)> CompanyBlockReturnDDto
            ' The request has the same shape as getCompanyCinfor1A and differs only in operation
            ' name. The server picks the data from that name, and the XmlSerializer builds a
            ' CompanyBlockReturnDDto from the getForeignCompanyDetailsReturn element.
            Dim results() As Object = Me.Invoke("getForeignCompanyDetails", New Object() {strCompanyID})
            ' If the response element is renamed on the server without updating the return
            ' attribute above, the value is not mapped and this cast yields Nothing.
            Return CType(results(0),CompanyBlockReturnDDto)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getForeignCompanyDetailsAsync(ByVal strCompanyID As String)
            ' Delegates to the two-argument overload with no state object.
            Me.getForeignCompanyDetailsAsync(strCompanyID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getForeignCompanyDetailsAsync(ByVal strCompanyID As String, ByVal userState As Object)
            ' getForeignCompanyDetails keeps its own callback field, so its completions never
            ' reach another operation's event.
            If (Me.getForeignCompanyDetailsOperationCompleted Is Nothing) Then
                Me.getForeignCompanyDetailsOperationCompleted = AddressOf Me.OngetForeignCompanyDetailsOperationCompleted
            End If
            ' Each call is queued independently, so several lookups can be outstanding at once;
            ' userState is the only way the shown code can tell them apart.
            Me.InvokeAsync("getForeignCompanyDetails", New Object() {strCompanyID}, Me.getForeignCompanyDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetForeignCompanyDetailsOperationCompleted(ByVal arg As Object)
            ' The completion is dropped when getForeignCompanyDetailsCompleted has no subscriber.
            If (Not (Me.getForeignCompanyDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is non-empty when the call failed, so handlers should check it before
                ' trusting the forwarded results.
                RaiseEvent getForeignCompanyDetailsCompleted(Me, New getForeignCompanyDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCompanyDetailsWithNameatIncorp(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strCompanyID As String) As <System.Xml.Serialization.XmlElementAttribute("getCompanyDetailsWithNameatIncorpReturn", IsNullable:=true)> CompanyBlockReturnWithNameAtIncorpDDto
            ' The operation name, the strCompanyID element and the
            ' getCompanyDetailsWithNameatIncorpReturn element must all match the service contract,
            ' because the wrapped literal style writes each of them into the XML.
            Dim results() As Object = Me.Invoke("getCompanyDetailsWithNameatIncorp", New Object() {strCompanyID})
            ' The first response element is cast to CompanyBlockReturnWithNameAtIncorpDDto, or
            ' Nothing when the service returned nil.
            Return CType(results(0),CompanyBlockReturnWithNameAtIncorpDDto)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCompanyDetailsWithNameatIncorpAsync(ByVal strCompanyID As String)
            ' Convenience overload that supplies Nothing as the state.
            Me.getCompanyDetailsWithNameatIncorpAsync(strCompanyID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCompanyDetailsWithNameatIncorpAsync(ByVal strCompanyID As String, ByVal userState As Object)
            ' Lazily builds and caches the completion callback for
            ' getCompanyDetailsWithNameatIncorp.
            If (Me.getCompanyDetailsWithNameatIncorpOperationCompleted Is Nothing) Then
                Me.getCompanyDetailsWithNameatIncorpOperationCompleted = AddressOf Me.OngetCompanyDetailsWithNameatIncorpOperationCompleted
            End If
            ' Hands the company identifier to the same operation as the blocking call but returns
            ' at once; the outcome arrives later through the Completed event.
            Me.InvokeAsync("getCompanyDetailsWithNameatIncorp", New Object() {strCompanyID}, Me.getCompanyDetailsWithNameatIncorpOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCompanyDetailsWithNameatIncorpOperationCompleted(ByVal arg As Object)
            ' Skipped when no handler listens to getCompanyDetailsWithNameatIncorpCompleted.
            If (Not (Me.getCompanyDetailsWithNameatIncorpCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome so subscribers read it through the operation-specific event
                ' args type.
                RaiseEvent getCompanyDetailsWithNameatIncorpCompleted(Me, New getCompanyDetailsWithNameatIncorpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAmalgamatedCompanyDate(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strCompanyID As String) As <System.Xml.Serialization.XmlElementAttribute("getAmalgamatedCompanyDateReturn", IsNullable:=true)> AmalgamatedCompanyBlockReturnDDto
            ' Sends the single company identifier to getAmalgamatedCompanyDate and waits for the
            ' reply.
            Dim results() As Object = Me.Invoke("getAmalgamatedCompanyDate", New Object() {strCompanyID})
            ' Casts the payload to AmalgamatedCompanyBlockReturnDDto; a nil reply gives Nothing.
            Return CType(results(0),AmalgamatedCompanyBlockReturnDDto)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getAmalgamatedCompanyDateAsync(ByVal strCompanyID As String)
            ' Starts the call with Nothing as the state token.
            Me.getAmalgamatedCompanyDateAsync(strCompanyID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAmalgamatedCompanyDateAsync(ByVal strCompanyID As String, ByVal userState As Object)
            ' The getAmalgamatedCompanyDate callback is created once and then reused.
            If (Me.getAmalgamatedCompanyDateOperationCompleted Is Nothing) Then
                Me.getAmalgamatedCompanyDateOperationCompleted = AddressOf Me.OngetAmalgamatedCompanyDateOperationCompleted
            End If
            ' The argument array has one element, mirroring the synchronous method's single
            ' parameter.
            Me.InvokeAsync("getAmalgamatedCompanyDate", New Object() {strCompanyID}, Me.getAmalgamatedCompanyDateOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAmalgamatedCompanyDateOperationCompleted(ByVal arg As Object)
            ' A completion with no subscriber is discarded.
            If (Not (Me.getAmalgamatedCompanyDateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the context the base class chooses for completions, carrying the
                ' forwarded error, cancel flag and state.
                RaiseEvent getAmalgamatedCompanyDateCompleted(Me, New getAmalgamatedCompanyDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getProposedCompanyName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strForm1ASRN As String) As <System.Xml.Serialization.XmlElementAttribute("getProposedCompanyNameReturn", IsNullable:=true)> String
            ' This is the only operation in this class whose result is a plain String, read from
            ' the getProposedCompanyNameReturn element. Its argument is a reference number rather
            ' than a company identifier.
            Dim results() As Object = Me.Invoke("getProposedCompanyName", New Object() {strForm1ASRN})
            ' CType to String on a nil response gives Nothing, not an empty string, so callers
            ' comparing against an empty string will miss that case.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getProposedCompanyNameAsync(ByVal strForm1ASRN As String)
            ' Supplies Nothing as the state for getProposedCompanyName.
            Me.getProposedCompanyNameAsync(strForm1ASRN, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getProposedCompanyNameAsync(ByVal strForm1ASRN As String, ByVal userState As Object)
            ' Caches the getProposedCompanyName completion callback on first use.
            If (Me.getProposedCompanyNameOperationCompleted Is Nothing) Then
                Me.getProposedCompanyNameOperationCompleted = AddressOf Me.OngetProposedCompanyNameOperationCompleted
            End If
            ' Sends strForm1ASRN as the single positional argument, matching the blocking method.
            Me.InvokeAsync("getProposedCompanyName", New Object() {strForm1ASRN}, Me.getProposedCompanyNameOperationCompleted, userState)
        End Sub
        
        Private Sub OngetProposedCompanyNameOperationCompleted(ByVal arg As Object)
            ' Drops the result when no one handles getProposedCompanyNameCompleted.
            If (Not (Me.getProposedCompanyNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The string result stays inside Results until the typed event args read it.
                RaiseEvent getProposedCompanyNameCompleted(Me, New getProposedCompanyNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getPymntDetailsForSrn(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strSRN As String) As <System.Xml.Serialization.XmlElementAttribute("getPymntDetailsForSrnReturn", IsNullable:=true)> PymntDetailForSrnReturnDDto
            ' Sends strSRN to getPymntDetailsForSrn and blocks until the reply or a fault arrives.
            Dim results() As Object = Me.Invoke("getPymntDetailsForSrn", New Object() {strSRN})
            ' The deserialized PymntDetailForSrnReturnDDto is returned, or Nothing for a nil
            ' reply.
            Return CType(results(0),PymntDetailForSrnReturnDDto)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getPymntDetailsForSrnAsync(ByVal strSRN As String)
            ' No state object is attached to calls made through this overload.
            Me.getPymntDetailsForSrnAsync(strSRN, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getPymntDetailsForSrnAsync(ByVal strSRN As String, ByVal userState As Object)
            ' The callback for getPymntDetailsForSrn is built once per proxy instance.
            If (Me.getPymntDetailsForSrnOperationCompleted Is Nothing) Then
                Me.getPymntDetailsForSrnOperationCompleted = AddressOf Me.OngetPymntDetailsForSrnOperationCompleted
            End If
            ' Same operation name and argument order as the synchronous method.
            Me.InvokeAsync("getPymntDetailsForSrn", New Object() {strSRN}, Me.getPymntDetailsForSrnOperationCompleted, userState)
        End Sub
        
        Private Sub OngetPymntDetailsForSrnOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the completion has no effect.
            If (Not (Me.getPymntDetailsForSrnCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the outcome of getPymntDetailsForSrn to its subscribers.
                RaiseEvent getPymntDetailsForSrnCompleted(Me, New getPymntDetailsForSrnCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getProposedCompanyGovDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strForm1ARefNo As String) As <System.Xml.Serialization.XmlElementAttribute("getProposedCompanyGovDetailsReturn", IsNullable:=true)> PrpsdCmpnyReturnGovPubDDto
            ' The form reference number is sent as strForm1ARefNo, the element name taken from the
            ' parameter because the attribute gives none.
            Dim results() As Object = Me.Invoke("getProposedCompanyGovDetails", New Object() {strForm1ARefNo})
            ' Casts the reply to PrpsdCmpnyReturnGovPubDDto; Nothing when nil.
            Return CType(results(0),PrpsdCmpnyReturnGovPubDDto)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getProposedCompanyGovDetailsAsync(ByVal strForm1ARefNo As String)
            ' Forwards to the overload with a Nothing state.
            Me.getProposedCompanyGovDetailsAsync(strForm1ARefNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getProposedCompanyGovDetailsAsync(ByVal strForm1ARefNo As String, ByVal userState As Object)
            ' The completion callback for getProposedCompanyGovDetails is built lazily.
            If (Me.getProposedCompanyGovDetailsOperationCompleted Is Nothing) Then
                Me.getProposedCompanyGovDetailsOperationCompleted = AddressOf Me.OngetProposedCompanyGovDetailsOperationCompleted
            End If
            ' Starts the request without waiting; results come back through
            ' getProposedCompanyGovDetailsCompleted.
            Me.InvokeAsync("getProposedCompanyGovDetails", New Object() {strForm1ARefNo}, Me.getProposedCompanyGovDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetProposedCompanyGovDetailsOperationCompleted(ByVal arg As Object)
            ' The event is raised only if it has handlers.
            If (Not (Me.getProposedCompanyGovDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are forwarded unchanged alongside Results.
                RaiseEvent getProposedCompanyGovDetailsCompleted(Me, New getProposedCompanyGovDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getLLPForm8ContriDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strLLPIN As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strAnnYear As String) As <System.Xml.Serialization.XmlElementAttribute("getLLPForm8ContriDetailsReturn", IsNullable:=true)> LLPForm8ContriDetailsReturnDDto
            ' This operation takes two arguments, and the array order must be strLLPIN then
            ' strAnnYear, as in the parameter list. For a call with strLLPIN = "A" and strAnnYear
            ' = "B", the wrapped request holds a strLLPIN element containing A followed by a
            ' strAnnYear element containing B; swapping the array entries would silently send them
            ' under the wrong names.
            Dim results() As Object = Me.Invoke("getLLPForm8ContriDetails", New Object() {strLLPIN, strAnnYear})
            ' Casts the single returned part to LLPForm8ContriDetailsReturnDDto.
            Return CType(results(0),LLPForm8ContriDetailsReturnDDto)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getLLPForm8ContriDetailsAsync(ByVal strLLPIN As String, ByVal strAnnYear As String)
            ' Passes both identifiers through unchanged and adds a Nothing state.
            Me.getLLPForm8ContriDetailsAsync(strLLPIN, strAnnYear, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getLLPForm8ContriDetailsAsync(ByVal strLLPIN As String, ByVal strAnnYear As String, ByVal userState As Object)
            ' Builds the getLLPForm8ContriDetails callback only on the first asynchronous call.
            If (Me.getLLPForm8ContriDetailsOperationCompleted Is Nothing) Then
                Me.getLLPForm8ContriDetailsOperationCompleted = AddressOf Me.OngetLLPForm8ContriDetailsOperationCompleted
            End If
            ' Both values are packed in the same order as in the blocking call, since InvokeAsync
            ' serializes by position against the same method metadata.
            Me.InvokeAsync("getLLPForm8ContriDetails", New Object() {strLLPIN, strAnnYear}, Me.getLLPForm8ContriDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetLLPForm8ContriDetailsOperationCompleted(ByVal arg As Object)
            ' A finished request with no subscriber is ignored.
            If (Not (Me.getLLPForm8ContriDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Both input values are gone by this point; only UserState links the reply to the
                ' request that produced it.
                RaiseEvent getLLPForm8ContriDetailsCompleted(Me, New getLLPForm8ContriDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getForeignCompanyDetailsNew(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strCompanyID As String) As <System.Xml.Serialization.XmlElementAttribute("getForeignCompanyDetailsNewReturn", IsNullable:=true)> CompanyBlockReturnWithEmailDDto
            ' This is a different remote operation from getForeignCompanyDetails, with its own
            ' callback field and event. Its reply deserializes into
            ' CompanyBlockReturnWithEmailDDto instead.
            Dim results() As Object = Me.Invoke("getForeignCompanyDetailsNew", New Object() {strCompanyID})
            ' Returns the typed reply, or Nothing when the service sent nil.
            Return CType(results(0),CompanyBlockReturnWithEmailDDto)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getForeignCompanyDetailsNewAsync(ByVal strCompanyID As String)
            ' Adds a Nothing state and forwards.
            Me.getForeignCompanyDetailsNewAsync(strCompanyID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getForeignCompanyDetailsNewAsync(ByVal strCompanyID As String, ByVal userState As Object)
            ' The getForeignCompanyDetailsNew callback is cached after the first asynchronous
            ' call.
            If (Me.getForeignCompanyDetailsNewOperationCompleted Is Nothing) Then
                Me.getForeignCompanyDetailsNewOperationCompleted = AddressOf Me.OngetForeignCompanyDetailsNewOperationCompleted
            End If
            ' The name must match the getForeignCompanyDetailsNew function exactly; calling
            ' getForeignCompanyDetails here would return the other data type.
            Me.InvokeAsync("getForeignCompanyDetailsNew", New Object() {strCompanyID}, Me.getForeignCompanyDetailsNewOperationCompleted, userState)
        End Sub
        
        Private Sub OngetForeignCompanyDetailsNewOperationCompleted(ByVal arg As Object)
            ' Does nothing when getForeignCompanyDetailsNewCompleted has no handlers.
            If (Not (Me.getForeignCompanyDetailsNewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Delivers the outcome through the typed event args for this operation.
                RaiseEvent getForeignCompanyDetailsNewCompleted(Me, New getForeignCompanyDetailsNewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getProposedCompanyNameWthROCCode(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strForm1ARefNo As String) As <System.Xml.Serialization.XmlElementAttribute("getProposedCompanyNameWthROCCodeReturn", IsNullable:=true)> ProposedCompanyWithRocCodeReturnDDto
            ' Sends the form reference number to getProposedCompanyNameWthROCCode and waits for
            ' the reply.
            Dim results() As Object = Me.Invoke("getProposedCompanyNameWthROCCode", New Object() {strForm1ARefNo})
            ' Casts to ProposedCompanyWithRocCodeReturnDDto rather than the plain String that
            ' getProposedCompanyName returns.
            Return CType(results(0),ProposedCompanyWithRocCodeReturnDDto)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getProposedCompanyNameWthROCCodeAsync(ByVal strForm1ARefNo As String)
            ' Overload without a state token.
            Me.getProposedCompanyNameWthROCCodeAsync(strForm1ARefNo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getProposedCompanyNameWthROCCodeAsync(ByVal strForm1ARefNo As String, ByVal userState As Object)
            ' Caches the getProposedCompanyNameWthROCCode callback on first use.
            If (Me.getProposedCompanyNameWthROCCodeOperationCompleted Is Nothing) Then
                Me.getProposedCompanyNameWthROCCodeOperationCompleted = AddressOf Me.OngetProposedCompanyNameWthROCCodeOperationCompleted
            End If
            ' Same name and positional argument as the synchronous method.
            Me.InvokeAsync("getProposedCompanyNameWthROCCode", New Object() {strForm1ARefNo}, Me.getProposedCompanyNameWthROCCodeOperationCompleted, userState)
        End Sub
        
        Private Sub OngetProposedCompanyNameWthROCCodeOperationCompleted(ByVal arg As Object)
            ' Silently drops the completion when nobody subscribed.
            If (Not (Me.getProposedCompanyNameWthROCCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the operation's Completed event with the forwarded fields.
                RaiseEvent getProposedCompanyNameWthROCCodeCompleted(Me, New getProposedCompanyNameWthROCCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCmpnyFinancialParameters(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strCmpnyId As String) As <System.Xml.Serialization.XmlElementAttribute("getCmpnyFinancialParametersReturn", IsNullable:=true)> FinancialParameterReturnDDto
            ' Sends strCmpnyId as the only element of the wrapped request.
            Dim results() As Object = Me.Invoke("getCmpnyFinancialParameters", New Object() {strCmpnyId})
            ' Casts the reply to FinancialParameterReturnDDto, or Nothing when it is nil.
            Return CType(results(0),FinancialParameterReturnDDto)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCmpnyFinancialParametersAsync(ByVal strCmpnyId As String)
            ' Forwards with Nothing as the state.
            Me.getCmpnyFinancialParametersAsync(strCmpnyId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCmpnyFinancialParametersAsync(ByVal strCmpnyId As String, ByVal userState As Object)
            ' The getCmpnyFinancialParameters callback is created lazily and then reused.
            If (Me.getCmpnyFinancialParametersOperationCompleted Is Nothing) Then
                Me.getCmpnyFinancialParametersOperationCompleted = AddressOf Me.OngetCmpnyFinancialParametersOperationCompleted
            End If
            ' Queues the request and returns at once.
            Me.InvokeAsync("getCmpnyFinancialParameters", New Object() {strCmpnyId}, Me.getCmpnyFinancialParametersOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCmpnyFinancialParametersOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached.
            If (Not (Me.getCmpnyFinancialParametersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive Results along with the error, cancel flag and state.
                RaiseEvent getCmpnyFinancialParametersCompleted(Me, New getCmpnyFinancialParametersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getLLPForm1ApplicantDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strApplicantDPIN As String) As <System.Xml.Serialization.XmlElementAttribute("getLLPForm1ApplicantDetailsReturn", IsNullable:=true)> LLPForm1ApplicantDetailsReturnDDto
            ' The applicant identifier is sent as strApplicantDPIN, and the reply is read from the
            ' getLLPForm1ApplicantDetailsReturn element.
            Dim results() As Object = Me.Invoke("getLLPForm1ApplicantDetails", New Object() {strApplicantDPIN})
            ' Casts the reply to LLPForm1ApplicantDetailsReturnDDto; a nil reply gives Nothing.
            Return CType(results(0),LLPForm1ApplicantDetailsReturnDDto)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getLLPForm1ApplicantDetailsAsync(ByVal strApplicantDPIN As String)
            ' No state object is attached by this overload.
            Me.getLLPForm1ApplicantDetailsAsync(strApplicantDPIN, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getLLPForm1ApplicantDetailsAsync(ByVal strApplicantDPIN As String, ByVal userState As Object)
            ' Builds the getLLPForm1ApplicantDetails callback on first use.
            If (Me.getLLPForm1ApplicantDetailsOperationCompleted Is Nothing) Then
                Me.getLLPForm1ApplicantDetailsOperationCompleted = AddressOf Me.OngetLLPForm1ApplicantDetailsOperationCompleted
            End If
            ' Starts the request with the same name and argument as the blocking call.
            Me.InvokeAsync("getLLPForm1ApplicantDetails", New Object() {strApplicantDPIN}, Me.getLLPForm1ApplicantDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetLLPForm1ApplicantDetailsOperationCompleted(ByVal arg As Object)
            ' The completion is discarded if getLLPForm1ApplicantDetailsCompleted has no
            ' subscribers.
            If (Not (Me.getLLPForm1ApplicantDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the outcome as typed event args, just as the other operations do.
                RaiseEvent getLLPForm1ApplicantDetailsCompleted(Me, New getLLPForm1ApplicantDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
