' Wraps a SOAP web service as typed .NET calls. For each remote operation there is a blocking
' function that serializes its arguments, sends the request and casts the first returned value to
' the expected result type, plus a pair of non-blocking overloads. The asynchronous path runs from
' a public Async overload through InvokeAsync to a private completion handler, which repackages
' the base class's result into that operation's own event argument and raises its Completed event.
' Each operation keeps its own completion delegate field, created on first asynchronous use and
' reused afterwards, so the proxy instance is the state shared across calls. A handler must be
' attached to a Completed event before the asynchronous call finishes, or that result is dropped.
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
        ''' This is the document/literal wrapped binding: the arguments travel as child elements of
        ''' one request element in the namespace given here, and the reply is read from the wrapper
        ''' element named in the return attribute. The operation name string passed to Invoke must
        ''' equal this method's name, because the base class uses it to find this attribute and the
        ''' parameter list.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getChargeHolderWithEmailDtls(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strChargeID As String) As <System.Xml.Serialization.XmlElementAttribute("getChargeHolderWithEmailDtlsReturn", IsNullable:=true)> CompanyBlockReturnWithEmailDDto
            ' Invoke blocks until the reply arrives. A SOAP fault surfaces as a SoapException and
            ' a transport failure as a WebException; neither is caught here, so callers see them
            ' directly. Because IsNullable is set on the parameter, a Nothing charge ID is sent as
            ' an explicit nil element rather than left out.
            Dim results() As Object = Me.Invoke("getChargeHolderWithEmailDtls", New Object() {strChargeID})
            ' results(0) holds the operation's return value, and with no ByRef parameters it is
            ' the only entry. A nil reply element yields Nothing, which CType passes through, so
            ' callers must check for Nothing before using the result.
            Return CType(results(0),CompanyBlockReturnWithEmailDDto)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the user state. The base class tracks pending asynchronous calls by
        ''' their state object, so starting a call this way while another Nothing-state call on this
        ''' proxy is still outstanding is rejected. Use the two-argument form with a distinct state
        ''' per call to run several at once.
        ''' </summary>
        Public Overloads Sub getChargeHolderWithEmailDtlsAsync(ByVal strChargeID As String)
            Me.getChargeHolderWithEmailDtlsAsync(strChargeID, Nothing)
        End Sub
        
        Public Overloads Sub getChargeHolderWithEmailDtlsAsync(ByVal strChargeID As String, ByVal userState As Object)
            ' The delegate is built only on the first asynchronous call and cached in the field,
            ' so later calls reuse one callback instead of allocating a new one each time.
            If (Me.getChargeHolderWithEmailDtlsOperationCompleted Is Nothing) Then
                Me.getChargeHolderWithEmailDtlsOperationCompleted = AddressOf Me.OngetChargeHolderWithEmailDtlsOperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply or an error arrives, the base class
            ' calls the cached delegate with an InvokeCompletedEventArgs, posted through the
            ' synchronization context captured at this call, so a caller on a UI thread gets its
            ' event back on that thread. userState comes back unchanged so the caller can match
            ' the result to this request.
            Me.InvokeAsync("getChargeHolderWithEmailDtls", New Object() {strChargeID}, Me.getChargeHolderWithEmailDtlsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the base class's completion argument. It is typed only as Object because this
        ''' method is the target of a SendOrPostCallback.
        ''' </summary>
        Private Sub OngetChargeHolderWithEmailDtlsOperationCompleted(ByVal arg As Object)
            ' The compiler-generated backing field of the Completed event is Nothing when no
            ' handler is attached. In that case the result, including any error, is silently
            ' discarded.
            If (Not (Me.getChargeHolderWithEmailDtlsCompletedEvent) Is Nothing) Then
                ' The argument comes from InvokeAsync, which supplies an InvokeCompletedEventArgs;
                ' passing this handler anything else would fail the cast.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded as they are. Handlers
                ' should check Error and Cancelled before reading the result, since after a fault
                ' or cancellation the returned values are not meaningful.
                RaiseEvent getChargeHolderWithEmailDtlsCompleted(Me, New getChargeHolderWithEmailDtlsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The binding is the same as above. The response wrapper name
        ''' getRecvrMangrDtlsForPANReturn decides where the deserializer looks for the result, so it
        ''' must match the service description exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getRecvrMangrDtlsForPAN(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strPAN As String) As <System.Xml.Serialization.XmlElementAttribute("getRecvrMangrDtlsForPANReturn", IsNullable:=true)> ReceiverManagerReturnDDto
            ' Only the PAN string is sent. getReceiverManagerDetails below also sends a charge ID
            ' and returns the same ReceiverManagerReturnDDto type through a different operation.
            Dim results() As Object = Me.Invoke("getRecvrMangrDtlsForPAN", New Object() {strPAN})
            Return CType(results(0),ReceiverManagerReturnDDto)
        End Function
        
        ''' <summary>
        ''' The same Nothing-state rule as the charge holder overload applies here: only one such
        ''' call may be pending on this proxy at a time.
        ''' </summary>
        Public Overloads Sub getRecvrMangrDtlsForPANAsync(ByVal strPAN As String)
            Me.getRecvrMangrDtlsForPANAsync(strPAN, Nothing)
        End Sub
        
        Public Overloads Sub getRecvrMangrDtlsForPANAsync(ByVal strPAN As String, ByVal userState As Object)
            If (Me.getRecvrMangrDtlsForPANOperationCompleted Is Nothing) Then
                Me.getRecvrMangrDtlsForPANOperationCompleted = AddressOf Me.OngetRecvrMangrDtlsForPANOperationCompleted
            End If
            ' The operation name string must match the one in the synchronous function exactly. A
            ' mismatch fails only at run time, when the base class cannot find the method
            ' metadata.
            Me.InvokeAsync("getRecvrMangrDtlsForPAN", New Object() {strPAN}, Me.getRecvrMangrDtlsForPANOperationCompleted, userState)
        End Sub
        
        Private Sub OngetRecvrMangrDtlsForPANOperationCompleted(ByVal arg As Object)
            ' If nothing handles getRecvrMangrDtlsForPANCompleted, a failed lookup goes unnoticed,
            ' because its error is never surfaced.
            If (Not (Me.getRecvrMangrDtlsForPANCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getRecvrMangrDtlsForPANCompleted(Me, New getRecvrMangrDtlsForPANCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' There are five nullable string parameters. Each one that is Nothing is written as a nil
        ''' element, so the service receives all five slots even when some are empty.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getBodyCorporatePartnersForm11(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal CIN As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal LLPIN As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal effectiveDate As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal typeOfBodyCorp As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal purpose As String) As <System.Xml.Serialization.XmlElementAttribute("getBodyCorporatePartnersForm11Return", IsNullable:=true)> BodyCorporateLLPForm11ReturnDDto
            ' The array order CIN, LLPIN, effectiveDate, typeOfBodyCorp, purpose must follow the
            ' signature, because the base class maps array positions onto the method's parameters;
            ' swapping two entries sends each value under the other's element name. effectiveDate
            ' is a String, so whatever format the caller built is sent unchanged.
            Dim results() As Object = Me.Invoke("getBodyCorporatePartnersForm11", New Object() {CIN, LLPIN, effectiveDate, typeOfBodyCorp, purpose})
            Return CType(results(0),BodyCorporateLLPForm11ReturnDDto)
        End Function
        
        ''' <summary>
        ''' Forwards all five values in the same order and adds Nothing as the user state.
        ''' </summary>
        Public Overloads Sub getBodyCorporatePartnersForm11Async(ByVal CIN As String, ByVal LLPIN As String, ByVal effectiveDate As String, ByVal typeOfBodyCorp As String, ByVal purpose As String)
            Me.getBodyCorporatePartnersForm11Async(CIN, LLPIN, effectiveDate, typeOfBodyCorp, purpose, Nothing)
        End Sub
        
        Public Overloads Sub getBodyCorporatePartnersForm11Async(ByVal CIN As String, ByVal LLPIN As String, ByVal effectiveDate As String, ByVal typeOfBodyCorp As String, ByVal purpose As String, ByVal userState As Object)
            If (Me.getBodyCorporatePartnersForm11OperationCompleted Is Nothing) Then
                Me.getBodyCorporatePartnersForm11OperationCompleted = AddressOf Me.OngetBodyCorporatePartnersForm11OperationCompleted
            End If
            ' This five-element argument array must stay in the same order as in the synchronous
            ' call, since both are serialized against the parameter list of
            ' getBodyCorporatePartnersForm11.
            Me.InvokeAsync("getBodyCorporatePartnersForm11", New Object() {CIN, LLPIN, effectiveDate, typeOfBodyCorp, purpose}, Me.getBodyCorporatePartnersForm11OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' For example, a call started with userState "A" raises the event with UserState "A" and a
        ''' one-entry Results array holding the BodyCorporateLLPForm11ReturnDDto, or an Error if the
        ''' call failed.
        ''' </summary>
        Private Sub OngetBodyCorporatePartnersForm11OperationCompleted(ByVal arg As Object)
            If (Not (Me.getBodyCorporatePartnersForm11CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getBodyCorporatePartnersForm11Completed(Me, New getBodyCorporatePartnersForm11CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same charge ID input as getChargeHolderWithEmailDtls, but it calls a separate
        ''' operation with its own return type, CompanyReturnDDto.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getChargeHolderDtls(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strChargeID As String) As <System.Xml.Serialization.XmlElementAttribute("getChargeHolderDtlsReturn", IsNullable:=true)> CompanyReturnDDto
            ' Nothing here validates the charge ID: an empty or Nothing value is still sent, and
            ' any checking is left to the service.
            Dim results() As Object = Me.Invoke("getChargeHolderDtls", New Object() {strChargeID})
            Return CType(results(0),CompanyReturnDDto)
        End Function
        
        Public Overloads Sub getChargeHolderDtlsAsync(ByVal strChargeID As String)
            Me.getChargeHolderDtlsAsync(strChargeID, Nothing)
        End Sub
        
        Public Overloads Sub getChargeHolderDtlsAsync(ByVal strChargeID As String, ByVal userState As Object)
            ' Each operation has its own cached delegate, so the first asynchronous use of this
            ' call does not depend on whether another operation has already run asynchronously.
            If (Me.getChargeHolderDtlsOperationCompleted Is Nothing) Then
                Me.getChargeHolderDtlsOperationCompleted = AddressOf Me.OngetChargeHolderDtlsOperationCompleted
            End If
            Me.InvokeAsync("getChargeHolderDtls", New Object() {strChargeID}, Me.getChargeHolderDtlsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetChargeHolderDtlsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getChargeHolderDtlsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getChargeHolderDtlsCompleted(Me, New getChargeHolderDtlsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes an SRN string and returns an LLPForm1SrnReturnDDto. get23CSRNNewDetails and
        ''' getLLPForm25SRNDetails below follow the same single-SRN shape, each with its own
        ''' operation and result type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getForm1LLPSRNDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strSRN As String) As <System.Xml.Serialization.XmlElementAttribute("getForm1LLPSRNDetailsReturn", IsNullable:=true)> LLPForm1SrnReturnDDto
            ' The SRN is sent as given, with no trimming or format check.
            Dim results() As Object = Me.Invoke("getForm1LLPSRNDetails", New Object() {strSRN})
            Return CType(results(0),LLPForm1SrnReturnDDto)
        End Function
        
        Public Overloads Sub getForm1LLPSRNDetailsAsync(ByVal strSRN As String)
            Me.getForm1LLPSRNDetailsAsync(strSRN, Nothing)
        End Sub
        
        Public Overloads Sub getForm1LLPSRNDetailsAsync(ByVal strSRN As String, ByVal userState As Object)
            If (Me.getForm1LLPSRNDetailsOperationCompleted Is Nothing) Then
                Me.getForm1LLPSRNDetailsOperationCompleted = AddressOf Me.OngetForm1LLPSRNDetailsOperationCompleted
            End If
            Me.InvokeAsync("getForm1LLPSRNDetails", New Object() {strSRN}, Me.getForm1LLPSRNDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetForm1LLPSRNDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getForm1LLPSRNDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getForm1LLPSRNDetailsCompleted(Me, New getForm1LLPSRNDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' In the wrapped style, the request element is named after this method, so renaming the
        ''' method changes what the service receives and breaks the call.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function get23CSRNNewDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strSRN As String) As <System.Xml.Serialization.XmlElementAttribute("get23CSRNNewDetailsReturn", IsNullable:=true)> Form23CSrnNewReturnDDto
            ' The cast to Form23CSrnNewReturnDDto relies on the serializer having built that type
            ' from the get23CSRNNewDetailsReturn element; a reply shaped differently fails during
            ' deserialization, before this cast.
            Dim results() As Object = Me.Invoke("get23CSRNNewDetails", New Object() {strSRN})
            Return CType(results(0),Form23CSrnNewReturnDDto)
        End Function
        
        Public Overloads Sub get23CSRNNewDetailsAsync(ByVal strSRN As String)
            Me.get23CSRNNewDetailsAsync(strSRN, Nothing)
        End Sub
        
        Public Overloads Sub get23CSRNNewDetailsAsync(ByVal strSRN As String, ByVal userState As Object)
            If (Me.get23CSRNNewDetailsOperationCompleted Is Nothing) Then
                Me.get23CSRNNewDetailsOperationCompleted = AddressOf Me.Onget23CSRNNewDetailsOperationCompleted
            End If
            ' The state object passed here is also the key the base class uses if the caller later
            ' cancels this pending call.
            Me.InvokeAsync("get23CSRNNewDetails", New Object() {strSRN}, Me.get23CSRNNewDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub Onget23CSRNNewDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.get23CSRNNewDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent get23CSRNNewDetailsCompleted(Me, New get23CSRNNewDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a company ID rather than a charge ID and returns a ChrgHolderReturnDDto.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getChrgHolderAddressWitCond(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strCompanyID As String) As <System.Xml.Serialization.XmlElementAttribute("getChrgHolderAddressWitCondReturn", IsNullable:=true)> ChrgHolderReturnDDto
            ' The company ID is sent exactly as supplied; nothing here filters or checks it.
            Dim results() As Object = Me.Invoke("getChrgHolderAddressWitCond", New Object() {strCompanyID})
            Return CType(results(0),ChrgHolderReturnDDto)
        End Function
        
        Public Overloads Sub getChrgHolderAddressWitCondAsync(ByVal strCompanyID As String)
            Me.getChrgHolderAddressWitCondAsync(strCompanyID, Nothing)
        End Sub
        
        Public Overloads Sub getChrgHolderAddressWitCondAsync(ByVal strCompanyID As String, ByVal userState As Object)
            If (Me.getChrgHolderAddressWitCondOperationCompleted Is Nothing) Then
                Me.getChrgHolderAddressWitCondOperationCompleted = AddressOf Me.OngetChrgHolderAddressWitCondOperationCompleted
            End If
            ' This starts the call under the operation name getChrgHolderAddressWitCond; the
            ' completion handler below turns the base result into
            ' getChrgHolderAddressWitCondCompletedEventArgs.
            Me.InvokeAsync("getChrgHolderAddressWitCond", New Object() {strCompanyID}, Me.getChrgHolderAddressWitCondOperationCompleted, userState)
        End Sub
        
        Private Sub OngetChrgHolderAddressWitCondOperationCompleted(ByVal arg As Object)
            If (Not (Me.getChrgHolderAddressWitCondCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getChrgHolderAddressWitCondCompleted(Me, New getChrgHolderAddressWitCondCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getLLPForm25SRNDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strSRN As String) As <System.Xml.Serialization.XmlElementAttribute("getLLPForm25SRNDetailsReturn", IsNullable:=true)> LLPForm25SRNDetailsReturnDDto
            ' The single SRN is wrapped in a one-element argument array; the result is cast to
            ' LLPForm25SRNDetailsReturnDDto.
            Dim results() As Object = Me.Invoke("getLLPForm25SRNDetails", New Object() {strSRN})
            Return CType(results(0),LLPForm25SRNDetailsReturnDDto)
        End Function
        
        Public Overloads Sub getLLPForm25SRNDetailsAsync(ByVal strSRN As String)
            Me.getLLPForm25SRNDetailsAsync(strSRN, Nothing)
        End Sub
        
        Public Overloads Sub getLLPForm25SRNDetailsAsync(ByVal strSRN As String, ByVal userState As Object)
            If (Me.getLLPForm25SRNDetailsOperationCompleted Is Nothing) Then
                Me.getLLPForm25SRNDetailsOperationCompleted = AddressOf Me.OngetLLPForm25SRNDetailsOperationCompleted
            End If
            Me.InvokeAsync("getLLPForm25SRNDetails", New Object() {strSRN}, Me.getLLPForm25SRNDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetLLPForm25SRNDetailsOperationCompleted(ByVal arg As Object)
            ' As with the other operations, an unhandled completion drops both the result and any
            ' error.
            If (Not (Me.getLLPForm25SRNDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getLLPForm25SRNDetailsCompleted(Me, New getLLPForm25SRNDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a PAN, like getRecvrMangrDtlsForPAN and getDirectorDetails, but returns
        ''' AuthorisedPersonsReturnDDto through its own operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAuthPersonForeignDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strPAN As String) As <System.Xml.Serialization.XmlElementAttribute("getAuthPersonForeignDetailsReturn", IsNullable:=true)> AuthorisedPersonsReturnDDto
            ' A Nothing PAN is sent as a nil element and reaches the service; no local check stops
            ' it.
            Dim results() As Object = Me.Invoke("getAuthPersonForeignDetails", New Object() {strPAN})
            Return CType(results(0),AuthorisedPersonsReturnDDto)
        End Function
        
        Public Overloads Sub getAuthPersonForeignDetailsAsync(ByVal strPAN As String)
            Me.getAuthPersonForeignDetailsAsync(strPAN, Nothing)
        End Sub
        
        Public Overloads Sub getAuthPersonForeignDetailsAsync(ByVal strPAN As String, ByVal userState As Object)
            If (Me.getAuthPersonForeignDetailsOperationCompleted Is Nothing) Then
                Me.getAuthPersonForeignDetailsOperationCompleted = AddressOf Me.OngetAuthPersonForeignDetailsOperationCompleted
            End If
            Me.InvokeAsync("getAuthPersonForeignDetails", New Object() {strPAN}, Me.getAuthPersonForeignDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAuthPersonForeignDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getAuthPersonForeignDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAuthPersonForeignDetailsCompleted(Me, New getAuthPersonForeignDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Keyed by strPANNo and returns DirectorReturnDDto. The parameter name becomes the XML
        ''' element name in the request, so renaming the parameter changes the message.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getDirectorDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strPANNo As String) As <System.Xml.Serialization.XmlElementAttribute("getDirectorDetailsReturn", IsNullable:=true)> DirectorReturnDDto
            ' Errors from the service are not translated here and reach the caller as exceptions
            ' from Invoke.
            Dim results() As Object = Me.Invoke("getDirectorDetails", New Object() {strPANNo})
            Return CType(results(0),DirectorReturnDDto)
        End Function
        
        Public Overloads Sub getDirectorDetailsAsync(ByVal strPANNo As String)
            Me.getDirectorDetailsAsync(strPANNo, Nothing)
        End Sub
        
        Public Overloads Sub getDirectorDetailsAsync(ByVal strPANNo As String, ByVal userState As Object)
            If (Me.getDirectorDetailsOperationCompleted Is Nothing) Then
                Me.getDirectorDetailsOperationCompleted = AddressOf Me.OngetDirectorDetailsOperationCompleted
            End If
            ' The call runs in the background; the caller learns the outcome only through
            ' getDirectorDetailsCompleted.
            Me.InvokeAsync("getDirectorDetails", New Object() {strPANNo}, Me.getDirectorDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDirectorDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDirectorDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDirectorDetailsCompleted(Me, New getDirectorDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the other operations, neither the array parameter nor the result sets IsNullable.
        ''' Each CIN is written as its own repeated arrCIN element, so an array of three CINs
        ''' produces three sibling arrCIN elements in the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCompanyNameList(<System.Xml.Serialization.XmlElementAttribute("arrCIN")> ByVal arrCIN() As String) As <System.Xml.Serialization.XmlElementAttribute("getCompanyNameListReturn")> String()
            ' The String array is wrapped in a one-element Object array so it is treated as one
            ' parameter. Passing arrCIN directly would make each CIN a separate argument through
            ' array covariance.
            Dim results() As Object = Me.Invoke("getCompanyNameList", New Object() {arrCIN})
            ' The returned names arrive as repeated getCompanyNameListReturn elements collected
            ' into one String array; nothing here pairs each name with its input CIN by position.
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub getCompanyNameListAsync(ByVal arrCIN() As String)
            Me.getCompanyNameListAsync(arrCIN, Nothing)
        End Sub
        
        Public Overloads Sub getCompanyNameListAsync(ByVal arrCIN() As String, ByVal userState As Object)
            If (Me.getCompanyNameListOperationCompleted Is Nothing) Then
                Me.getCompanyNameListOperationCompleted = AddressOf Me.OngetCompanyNameListOperationCompleted
            End If
            ' The same one-element wrapping of the array is needed here for the asynchronous path.
            Me.InvokeAsync("getCompanyNameList", New Object() {arrCIN}, Me.getCompanyNameListOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCompanyNameListOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCompanyNameListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCompanyNameListCompleted(Me, New getCompanyNameListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends two parameters, PAN then charge ID, and shares the ReceiverManagerReturnDDto
        ''' result type with getRecvrMangrDtlsForPAN.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getReceiverManagerDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strPAN As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strChargeID As String) As <System.Xml.Serialization.XmlElementAttribute("getReceiverManagerDetailsReturn", IsNullable:=true)> ReceiverManagerReturnDDto
            ' The order strPAN, strChargeID must match the signature; swapping them would send
            ' each value under the other's element name with no local error.
            Dim results() As Object = Me.Invoke("getReceiverManagerDetails", New Object() {strPAN, strChargeID})
            Return CType(results(0),ReceiverManagerReturnDDto)
        End Function
        
        Public Overloads Sub getReceiverManagerDetailsAsync(ByVal strPAN As String, ByVal strChargeID As String)
            Me.getReceiverManagerDetailsAsync(strPAN, strChargeID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Both identifiers travel with the user state, which comes back unchanged in
        ''' getReceiverManagerDetailsCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub getReceiverManagerDetailsAsync(ByVal strPAN As String, ByVal strChargeID As String, ByVal userState As Object)
            If (Me.getReceiverManagerDetailsOperationCompleted Is Nothing) Then
                Me.getReceiverManagerDetailsOperationCompleted = AddressOf Me.OngetReceiverManagerDetailsOperationCompleted
            End If
            Me.InvokeAsync("getReceiverManagerDetails", New Object() {strPAN, strChargeID}, Me.getReceiverManagerDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetReceiverManagerDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getReceiverManagerDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getReceiverManagerDetailsCompleted(Me, New getReceiverManagerDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a single CIN and returns a CompanyNameChangeBlockReturnatIncorpDto, read from the
        ''' getChangedNameWithNameatIncorpReturn element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getChangedNameWithNameatIncorp(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strCIN As String) As <System.Xml.Serialization.XmlElementAttribute("getChangedNameWithNameatIncorpReturn", IsNullable:=true)> CompanyNameChangeBlockReturnatIncorpDto
            ' A nil reply becomes Nothing after the cast, just as in the other operations.
            Dim results() As Object = Me.Invoke("getChangedNameWithNameatIncorp", New Object() {strCIN})
            Return CType(results(0),CompanyNameChangeBlockReturnatIncorpDto)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as the state, so only one such pending call is allowed on
        ''' the proxy at a time.
        ''' </summary>
        Public Overloads Sub getChangedNameWithNameatIncorpAsync(ByVal strCIN As String)
            Me.getChangedNameWithNameatIncorpAsync(strCIN, Nothing)
        End Sub
        
        Public Overloads Sub getChangedNameWithNameatIncorpAsync(ByVal strCIN As String, ByVal userState As Object)
            ' The cached delegate targets OngetChangedNameWithNameatIncorpOperationCompleted,
            ' following the same pattern as every other operation in this class.
            If (Me.getChangedNameWithNameatIncorpOperationCompleted Is Nothing) Then
                Me.getChangedNameWithNameatIncorpOperationCompleted = AddressOf Me.OngetChangedNameWithNameatIncorpOperationCompleted
            End If
            ' userState is handed back unchanged with the completion argument, which lets callers
            ' tell apart overlapping name lookups started with distinct state objects.
            Me.InvokeAsync("getChangedNameWithNameatIncorp", New Object() {strCIN}, Me.getChangedNameWithNameatIncorpOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
