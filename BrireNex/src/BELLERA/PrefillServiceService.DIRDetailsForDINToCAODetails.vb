' Client-side SOAP calls to a prefill web service, with each remote operation exposed as a
' blocking function plus two event-based asynchronous overloads. A blocking call hands its
' arguments to the inherited Invoke, which builds a document/literal wrapped request, posts it,
' and returns the reply; its first element is then cast to the operation's return type. An
' asynchronous call creates one completion delegate per operation on first use, keeps it in a
' field that later calls reuse, and passes it to InvokeAsync. When the reply arrives, that
' delegate turns the outcome into operation-specific event arguments and raises the matching
' Completed event if a handler is attached. For every operation, the name string given to Invoke
' and InvokeAsync must equal the attributed function's name, because the base class finds the SOAP
' metadata by that name.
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
        ''' The empty first argument sends an empty SOAPAction header. Request and response bodies
        ''' are wrapped in elements named after the operation and qualified by the given namespace,
        ''' so editing either namespace string stops replies from matching what this proxy expects
        ''' to read.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function getDIRDetailsForDIN(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strDIN As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strCIN As String) As <System.Xml.Serialization.XmlElementAttribute("getDIRDetailsForDINReturn", IsNullable:=true)> DirectorDetailsForDINReturnDDTO
            ' Invoke finds this method's SOAP metadata by the name string, and the array must list
            ' arguments in declared order. Because both parameters are nullable elements, a
            ' Nothing DIN or CIN is sent as an explicit nil element rather than left out. A SOAP
            ' fault or a transport failure surfaces here as an exception, not as a Nothing result.
            Dim results() As Object = Me.Invoke("getDIRDetailsForDIN", New Object() {strDIN, strCIN})
            ' results(0) holds the unwrapped getDIRDetailsForDINReturn element. Since that element
            ' is nullable, a nil reply makes the cast yield Nothing, so callers must check before
            ' reading fields.
            Return CType(results(0),DirectorDetailsForDINReturnDDTO)
        End Function
        
        ''' <summary>
        ''' Passing Nothing as userState means the Completed handler cannot tell overlapping calls
        ''' to this operation apart by their state.
        ''' </summary>
        Public Overloads Sub getDIRDetailsForDINAsync(ByVal strDIN As String, ByVal strCIN As String)
            Me.getDIRDetailsForDINAsync(strDIN, strCIN, Nothing)
        End Sub
        
        Public Overloads Sub getDIRDetailsForDINAsync(ByVal strDIN As String, ByVal strCIN As String, ByVal userState As Object)
            ' The delegate is created on the first asynchronous call and reused afterward, so
            ' every asynchronous call to this operation reports through the same handler.
            If (Me.getDIRDetailsForDINOperationCompleted Is Nothing) Then
                Me.getDIRDetailsForDINOperationCompleted = AddressOf Me.OngetDIRDetailsForDINOperationCompleted
            End If
            ' InvokeAsync returns at once; userState travels with the request and comes back in
            ' the event arguments. A non-Nothing userState already tied to a pending call on this
            ' proxy is rejected, so each overlapping call needs its own state object.
            Me.InvokeAsync("getDIRDetailsForDIN", New Object() {strDIN, strCIN}, Me.getDIRDetailsForDINOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous request ends, whether it succeeded, failed or was cancelled;
        ''' arg carries the outcome built by the base class.
        ''' </summary>
        Private Sub OngetDIRDetailsForDINOperationCompleted(ByVal arg As Object)
            ' getDIRDetailsForDINCompletedEvent is the backing field Visual Basic generates for
            ' the getDIRDetailsForDINCompleted event. With no handler attached, the outcome is
            ' dropped without building event arguments.
            If (Not (Me.getDIRDetailsForDINCompletedEvent) Is Nothing) Then
                ' The cast assumes arg is the InvokeCompletedEventArgs that InvokeAsync passes to
                ' its callback; any other object would throw InvalidCastException here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged. A failed call
                ' arrives with Error set instead of throwing here, so handlers must check Error
                ' and Cancelled before using the result.
                RaiseEvent getDIRDetailsForDINCompleted(Me, New getDIRDetailsForDINCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding settings as getDIRDetailsForDIN, and the same DIN and CIN inputs and result
        ''' type, but this targets the separate remote operation getDIRDetailsForDIN11, whose reply
        ''' element is getDIRDetailsForDIN11Return.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function getDIRDetailsForDIN11(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strDIN As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strCIN As String) As <System.Xml.Serialization.XmlElementAttribute("getDIRDetailsForDIN11Return", IsNullable:=true)> DirectorDetailsForDINReturnDDTO
            ' Both operations share argument and return types, so only this name string decides
            ' which remote operation is reached; passing the other name would still compile and
            ' cast without error.
            Dim results() As Object = Me.Invoke("getDIRDetailsForDIN11", New Object() {strDIN, strCIN})
            ' A nil reply element gives Nothing, exactly as in the sibling operation.
            Return CType(results(0),DirectorDetailsForDINReturnDDTO)
        End Function
        
        Public Overloads Sub getDIRDetailsForDIN11Async(ByVal strDIN As String, ByVal strCIN As String)
            Me.getDIRDetailsForDIN11Async(strDIN, strCIN, Nothing)
        End Sub
        
        ''' <summary>
        ''' Shares nothing with the getDIRDetailsForDIN async path, so the two operations raise
        ''' separate Completed events even though their payload type is the same.
        ''' </summary>
        Public Overloads Sub getDIRDetailsForDIN11Async(ByVal strDIN As String, ByVal strCIN As String, ByVal userState As Object)
            If (Me.getDIRDetailsForDIN11OperationCompleted Is Nothing) Then
                ' Created once per proxy instance and kept for later calls to this operation.
                Me.getDIRDetailsForDIN11OperationCompleted = AddressOf Me.OngetDIRDetailsForDIN11OperationCompleted
            End If
            Me.InvokeAsync("getDIRDetailsForDIN11", New Object() {strDIN, strCIN}, Me.getDIRDetailsForDIN11OperationCompleted, userState)
        End Sub
        
        Private Sub OngetDIRDetailsForDIN11OperationCompleted(ByVal arg As Object)
            ' Skips building event arguments when nothing listens to
            ' getDIRDetailsForDIN11Completed.
            If (Not (Me.getDIRDetailsForDIN11CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDIRDetailsForDIN11Completed(Me, New getDIRDetailsForDIN11CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both inputs are plain strings sent as nullable elements. The identifiers are passed
        ''' through as given, with no trimming or format check on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function getFrgnLLPApplicantDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strFLLPIN As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strAppDPINPAN As String) As <System.Xml.Serialization.XmlElementAttribute("getFrgnLLPApplicantDetailsReturn", IsNullable:=true)> FrgnLLPApplicantDtlsReturnDDto
            ' Array order decides which wrapped child element each value fills: strFLLPIN first,
            ' then strAppDPINPAN. Swapping the two arguments at a call site still compiles,
            ' because both are String.
            Dim results() As Object = Me.Invoke("getFrgnLLPApplicantDetails", New Object() {strFLLPIN, strAppDPINPAN})
            Return CType(results(0),FrgnLLPApplicantDtlsReturnDDto)
        End Function
        
        Public Overloads Sub getFrgnLLPApplicantDetailsAsync(ByVal strFLLPIN As String, ByVal strAppDPINPAN As String)
            Me.getFrgnLLPApplicantDetailsAsync(strFLLPIN, strAppDPINPAN, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern as the other asynchronous overloads: one lazily created
        ''' delegate, then InvokeAsync with the caller's state.
        ''' </summary>
        Public Overloads Sub getFrgnLLPApplicantDetailsAsync(ByVal strFLLPIN As String, ByVal strAppDPINPAN As String, ByVal userState As Object)
            If (Me.getFrgnLLPApplicantDetailsOperationCompleted Is Nothing) Then
                Me.getFrgnLLPApplicantDetailsOperationCompleted = AddressOf Me.OngetFrgnLLPApplicantDetailsOperationCompleted
            End If
            Me.InvokeAsync("getFrgnLLPApplicantDetails", New Object() {strFLLPIN, strAppDPINPAN}, Me.getFrgnLLPApplicantDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetFrgnLLPApplicantDetailsOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the reply is discarded, so a caller using only the asynchronous
            ' form must attach a handler before calling.
            If (Not (Me.getFrgnLLPApplicantDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getFrgnLLPApplicantDetailsCompleted(Me, New getFrgnLLPApplicantDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three string inputs. The year and the financial start date are sent as text with no
        ''' parsing here, so their format is whatever the server accepts, and a malformed value
        ''' fails only on the server side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function getLLPForm11Details(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strCINLLPIN As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strAnnYear As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal FinStartDate As String) As <System.Xml.Serialization.XmlElementAttribute("getLLPForm11DetailsReturn", IsNullable:=true)> LLPForm11ReturnDDto
            ' For example, getLLPForm11Details("X", Nothing, "Y") sends a getLLPForm11Details
            ' element with children strCINLLPIN, strAnnYear marked nil, and FinStartDate, in that
            ' order.
            Dim results() As Object = Me.Invoke("getLLPForm11Details", New Object() {strCINLLPIN, strAnnYear, FinStartDate})
            Return CType(results(0),LLPForm11ReturnDDto)
        End Function
        
        Public Overloads Sub getLLPForm11DetailsAsync(ByVal strCINLLPIN As String, ByVal strAnnYear As String, ByVal FinStartDate As String)
            Me.getLLPForm11DetailsAsync(strCINLLPIN, strAnnYear, FinStartDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is opaque to this class and only travels through to the Completed event
        ''' arguments.
        ''' </summary>
        Public Overloads Sub getLLPForm11DetailsAsync(ByVal strCINLLPIN As String, ByVal strAnnYear As String, ByVal FinStartDate As String, ByVal userState As Object)
            If (Me.getLLPForm11DetailsOperationCompleted Is Nothing) Then
                Me.getLLPForm11DetailsOperationCompleted = AddressOf Me.OngetLLPForm11DetailsOperationCompleted
            End If
            ' The argument array must keep the same three-item order as the synchronous call, or
            ' the server receives the values under the wrong element names.
            Me.InvokeAsync("getLLPForm11Details", New Object() {strCINLLPIN, strAnnYear, FinStartDate}, Me.getLLPForm11DetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetLLPForm11DetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getLLPForm11DetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Event arguments are built from the base class results without inspecting them
                ' here.
                RaiseEvent getLLPForm11DetailsCompleted(Me, New getLLPForm11DetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A single-input operation that takes a charge identifier. Its result type differs from
        ''' getChargeHolderBlockDtls, although both take the same kind of input.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function getChargeDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strChargeID As String) As <System.Xml.Serialization.XmlElementAttribute("getChargeDetailsReturn", IsNullable:=true)> ChargeReturnDDto
            ' Even with one argument, the values go in an array whose length must match the
            ' method's parameter count.
            Dim results() As Object = Me.Invoke("getChargeDetails", New Object() {strChargeID})
            ' The cast fails only if the reply deserializes to another type; a nil reply gives
            ' Nothing.
            Return CType(results(0),ChargeReturnDDto)
        End Function
        
        Public Overloads Sub getChargeDetailsAsync(ByVal strChargeID As String)
            Me.getChargeDetailsAsync(strChargeID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overlapping calls may share the one completion delegate; each is told apart only by its
        ''' userState.
        ''' </summary>
        Public Overloads Sub getChargeDetailsAsync(ByVal strChargeID As String, ByVal userState As Object)
            If (Me.getChargeDetailsOperationCompleted Is Nothing) Then
                Me.getChargeDetailsOperationCompleted = AddressOf Me.OngetChargeDetailsOperationCompleted
            End If
            ' The request runs in the background; the outcome comes back only through
            ' getChargeDetailsCompleted.
            Me.InvokeAsync("getChargeDetails", New Object() {strChargeID}, Me.getChargeDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetChargeDetailsOperationCompleted(ByVal arg As Object)
            ' Checks the event backing field so no work is done when nothing is subscribed.
            If (Not (Me.getChargeDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getChargeDetailsCompleted(Me, New getChargeDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes one identifier named strCinFcrn and returns a ClssSrnReturnDDto, or Nothing for a
        ''' nil reply element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function getCLSSSRNDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strCinFcrn As String) As <System.Xml.Serialization.XmlElementAttribute("getCLSSSRNDetailsReturn", IsNullable:=true)> ClssSrnReturnDDto
            ' The name string selects both the remote operation and the metadata used to read the
            ' getCLSSSRNDetailsReturn element.
            Dim results() As Object = Me.Invoke("getCLSSSRNDetails", New Object() {strCinFcrn})
            Return CType(results(0),ClssSrnReturnDDto)
        End Function
        
        Public Overloads Sub getCLSSSRNDetailsAsync(ByVal strCinFcrn As String)
            Me.getCLSSSRNDetailsAsync(strCinFcrn, Nothing)
        End Sub
        
        ''' <summary>
        ''' A Nothing strCinFcrn is not rejected here; it is sent as a nil element like any other
        ''' nullable argument.
        ''' </summary>
        Public Overloads Sub getCLSSSRNDetailsAsync(ByVal strCinFcrn As String, ByVal userState As Object)
            If (Me.getCLSSSRNDetailsOperationCompleted Is Nothing) Then
                Me.getCLSSSRNDetailsOperationCompleted = AddressOf Me.OngetCLSSSRNDetailsOperationCompleted
            End If
            Me.InvokeAsync("getCLSSSRNDetails", New Object() {strCinFcrn}, Me.getCLSSSRNDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCLSSSRNDetailsOperationCompleted(ByVal arg As Object)
            ' Error, Cancelled and Results from the base class pass straight into
            ' getCLSSSRNDetailsCompletedEventArgs.
            If (Not (Me.getCLSSSRNDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCLSSSRNDetailsCompleted(Me, New getCLSSSRNDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three independent string inputs. Nothing here checks which combination is filled in, so
        ''' any field left as Nothing is sent as nil and the server decides what a partial set
        ''' means.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function getDetailsOfBodyCorporateLLP(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strTypeBodyCorporate As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strLLPIN As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strCINLLPIN As String) As <System.Xml.Serialization.XmlElementAttribute("getDetailsOfBodyCorporateLLPReturn", IsNullable:=true)> DetailsOfBodyCorporateLLPReturnDDto
            ' The order is strTypeBodyCorporate, strLLPIN, strCINLLPIN; because two of the names
            ' look alike, swapping them is an easy mistake that the compiler will not catch.
            Dim results() As Object = Me.Invoke("getDetailsOfBodyCorporateLLP", New Object() {strTypeBodyCorporate, strLLPIN, strCINLLPIN})
            Return CType(results(0),DetailsOfBodyCorporateLLPReturnDDto)
        End Function
        
        Public Overloads Sub getDetailsOfBodyCorporateLLPAsync(ByVal strTypeBodyCorporate As String, ByVal strLLPIN As String, ByVal strCINLLPIN As String)
            Me.getDetailsOfBodyCorporateLLPAsync(strTypeBodyCorporate, strLLPIN, strCINLLPIN, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily wires OngetDetailsOfBodyCorporateLLPOperationCompleted once, then starts the call
        ''' with the caller's state.
        ''' </summary>
        Public Overloads Sub getDetailsOfBodyCorporateLLPAsync(ByVal strTypeBodyCorporate As String, ByVal strLLPIN As String, ByVal strCINLLPIN As String, ByVal userState As Object)
            If (Me.getDetailsOfBodyCorporateLLPOperationCompleted Is Nothing) Then
                Me.getDetailsOfBodyCorporateLLPOperationCompleted = AddressOf Me.OngetDetailsOfBodyCorporateLLPOperationCompleted
            End If
            Me.InvokeAsync("getDetailsOfBodyCorporateLLP", New Object() {strTypeBodyCorporate, strLLPIN, strCINLLPIN}, Me.getDetailsOfBodyCorporateLLPOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDetailsOfBodyCorporateLLPOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDetailsOfBodyCorporateLLPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the sender as Me, so one handler can serve several proxy
                ' instances by checking the sender.
                RaiseEvent getDetailsOfBodyCorporateLLPCompleted(Me, New getDetailsOfBodyCorporateLLPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single PAN input; returns a ReceiverManagerBlockReturnDDto, which is Nothing when the
        ''' reply element is nil.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function getRecvrMangrBlockDtlsForPAN(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strPAN As String) As <System.Xml.Serialization.XmlElementAttribute("getRecvrMangrBlockDtlsForPANReturn", IsNullable:=true)> ReceiverManagerBlockReturnDDto
            ' Any SOAP fault is raised to the caller as an exception from this line.
            Dim results() As Object = Me.Invoke("getRecvrMangrBlockDtlsForPAN", New Object() {strPAN})
            Return CType(results(0),ReceiverManagerBlockReturnDDto)
        End Function
        
        Public Overloads Sub getRecvrMangrBlockDtlsForPANAsync(ByVal strPAN As String)
            Me.getRecvrMangrBlockDtlsForPANAsync(strPAN, Nothing)
        End Sub
        
        Public Overloads Sub getRecvrMangrBlockDtlsForPANAsync(ByVal strPAN As String, ByVal userState As Object)
            ' The delegate field is per operation, so initializing it here does not affect the
            ' other operations' callbacks.
            If (Me.getRecvrMangrBlockDtlsForPANOperationCompleted Is Nothing) Then
                Me.getRecvrMangrBlockDtlsForPANOperationCompleted = AddressOf Me.OngetRecvrMangrBlockDtlsForPANOperationCompleted
            End If
            Me.InvokeAsync("getRecvrMangrBlockDtlsForPAN", New Object() {strPAN}, Me.getRecvrMangrBlockDtlsForPANOperationCompleted, userState)
        End Sub
        
        Private Sub OngetRecvrMangrBlockDtlsForPANOperationCompleted(ByVal arg As Object)
            ' With no subscriber to getRecvrMangrBlockDtlsForPANCompleted, the completed result is
            ' silently lost.
            If (Not (Me.getRecvrMangrBlockDtlsForPANCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getRecvrMangrBlockDtlsForPANCompleted(Me, New getRecvrMangrBlockDtlsForPANCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a charge identifier like getChargeDetails, but maps to a different operation that
        ''' returns a CompanyBlockReturnDDto.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function getChargeHolderBlockDtls(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strChargeID As String) As <System.Xml.Serialization.XmlElementAttribute("getChargeHolderBlockDtlsReturn", IsNullable:=true)> CompanyBlockReturnDDto
            ' If the name string were changed to getChargeDetails, the reply would deserialize as
            ' a ChargeReturnDDto and the cast on the next line would throw.
            Dim results() As Object = Me.Invoke("getChargeHolderBlockDtls", New Object() {strChargeID})
            Return CType(results(0),CompanyBlockReturnDDto)
        End Function
        
        Public Overloads Sub getChargeHolderBlockDtlsAsync(ByVal strChargeID As String)
            Me.getChargeHolderBlockDtlsAsync(strChargeID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup as the other operations; the first asynchronous call on a proxy
        ''' pays the one-time cost.
        ''' </summary>
        Public Overloads Sub getChargeHolderBlockDtlsAsync(ByVal strChargeID As String, ByVal userState As Object)
            If (Me.getChargeHolderBlockDtlsOperationCompleted Is Nothing) Then
                Me.getChargeHolderBlockDtlsOperationCompleted = AddressOf Me.OngetChargeHolderBlockDtlsOperationCompleted
            End If
            Me.InvokeAsync("getChargeHolderBlockDtls", New Object() {strChargeID}, Me.getChargeHolderBlockDtlsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetChargeHolderBlockDtlsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getChargeHolderBlockDtlsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results go into getChargeHolderBlockDtlsCompletedEventArgs unchanged; reading
                ' the result when Error is set is the handler's responsibility.
                RaiseEvent getChargeHolderBlockDtlsCompleted(Me, New getChargeHolderBlockDtlsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' One applicant identifier in, one LLPForm8ApplicantDetailsReturnDDto out, or Nothing for
        ''' a nil reply element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function getLLPForm8ApplicantDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strApplicantDPIN As String) As <System.Xml.Serialization.XmlElementAttribute("getLLPForm8ApplicantDetailsReturn", IsNullable:=true)> LLPForm8ApplicantDetailsReturnDDto
            ' Argument array and name string follow the same rules as every other operation on
            ' this proxy.
            Dim results() As Object = Me.Invoke("getLLPForm8ApplicantDetails", New Object() {strApplicantDPIN})
            Return CType(results(0),LLPForm8ApplicantDetailsReturnDDto)
        End Function
        
        Public Overloads Sub getLLPForm8ApplicantDetailsAsync(ByVal strApplicantDPIN As String)
            Me.getLLPForm8ApplicantDetailsAsync(strApplicantDPIN, Nothing)
        End Sub
        
        ''' <summary>
        ''' State passed here comes back unchanged in getLLPForm8ApplicantDetailsCompleted.
        ''' </summary>
        Public Overloads Sub getLLPForm8ApplicantDetailsAsync(ByVal strApplicantDPIN As String, ByVal userState As Object)
            If (Me.getLLPForm8ApplicantDetailsOperationCompleted Is Nothing) Then
                Me.getLLPForm8ApplicantDetailsOperationCompleted = AddressOf Me.OngetLLPForm8ApplicantDetailsOperationCompleted
            End If
            Me.InvokeAsync("getLLPForm8ApplicantDetails", New Object() {strApplicantDPIN}, Me.getLLPForm8ApplicantDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetLLPForm8ApplicantDetailsOperationCompleted(ByVal arg As Object)
            ' The cast and the event raise happen only when a handler exists.
            If (Not (Me.getLLPForm8ApplicantDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getLLPForm8ApplicantDetailsCompleted(Me, New getLLPForm8ApplicantDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four string inputs, including two AGM dates kept as text. No date conversion happens on
        ''' this side, so the caller must supply the form the server expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function getDINDetailsNew(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strDIN As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strCIN As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal dateAGM As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal dueDateAGM As String) As <System.Xml.Serialization.XmlElementAttribute("getDINDetailsNewReturn", IsNullable:=true)> DINDtlsNewReturnDDto
            ' For example, getDINDetailsNew("A", "B", Nothing, "C") sends children strDIN, strCIN,
            ' dateAGM marked nil, and dueDateAGM, in that order.
            Dim results() As Object = Me.Invoke("getDINDetailsNew", New Object() {strDIN, strCIN, dateAGM, dueDateAGM})
            Return CType(results(0),DINDtlsNewReturnDDto)
        End Function
        
        Public Overloads Sub getDINDetailsNewAsync(ByVal strDIN As String, ByVal strCIN As String, ByVal dateAGM As String, ByVal dueDateAGM As String)
            ' Forwards to the five-argument overload with userState set to Nothing.
            Me.getDINDetailsNewAsync(strDIN, strCIN, dateAGM, dueDateAGM, Nothing)
        End Sub
        
        ''' <summary>
        ''' The signature mirrors the synchronous call plus userState; the argument order must stay
        ''' aligned with the array built below.
        ''' </summary>
        Public Overloads Sub getDINDetailsNewAsync(ByVal strDIN As String, ByVal strCIN As String, ByVal dateAGM As String, ByVal dueDateAGM As String, ByVal userState As Object)
            If (Me.getDINDetailsNewOperationCompleted Is Nothing) Then
                Me.getDINDetailsNewOperationCompleted = AddressOf Me.OngetDINDetailsNewOperationCompleted
            End If
            ' The four values are packed in the same order as in getDINDetailsNew, so both paths
            ' send identical request bodies.
            Me.InvokeAsync("getDINDetailsNew", New Object() {strDIN, strCIN, dateAGM, dueDateAGM}, Me.getDINDetailsNewOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDINDetailsNewOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDINDetailsNewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards every outcome field into getDINDetailsNewCompletedEventArgs for
                ' subscribers.
                RaiseEvent getDINDetailsNewCompleted(Me, New getDINDetailsNewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two string inputs passed as given. The year stays text, and strChar is sent without any
        ''' length or content check on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function getCAODetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strChar As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strYear As String) As <System.Xml.Serialization.XmlElementAttribute("getCAODetailsReturn", IsNullable:=true)> CAOBlockReturnDDto
            ' The reply element getCAODetailsReturn is cast to CAOBlockReturnDDto; a nil reply
            ' gives Nothing.
            Dim results() As Object = Me.Invoke("getCAODetails", New Object() {strChar, strYear})
            Return CType(results(0),CAOBlockReturnDDto)
        End Function
        
        Public Overloads Sub getCAODetailsAsync(ByVal strChar As String, ByVal strYear As String)
            Me.getCAODetailsAsync(strChar, strYear, Nothing)
        End Sub
        
        ''' <summary>
        ''' As with every operation here, a reused non-Nothing userState while a call is pending is
        ''' refused by the base class.
        ''' </summary>
        Public Overloads Sub getCAODetailsAsync(ByVal strChar As String, ByVal strYear As String, ByVal userState As Object)
            If (Me.getCAODetailsOperationCompleted Is Nothing) Then
                Me.getCAODetailsOperationCompleted = AddressOf Me.OngetCAODetailsOperationCompleted
            End If
            ' Starts the background request; the result is delivered only through
            ' getCAODetailsCompleted.
            Me.InvokeAsync("getCAODetails", New Object() {strChar, strYear}, Me.getCAODetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCAODetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCAODetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers get the sender and the wrapped outcome, including Cancelled when the
                ' call was cancelled before it finished.
                RaiseEvent getCAODetailsCompleted(Me, New getCAODetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
