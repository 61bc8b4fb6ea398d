' Wraps a set of remote SOAP operations as methods of an HTTP SOAP client proxy, offering each one
' as a blocking call and as an event-based asynchronous call. A blocking call passes the operation
' name and its arguments, packed in parameter order, to the inherited Invoke. It then casts the
' first element of the returned array to the declared result type. An asynchronous call goes
' through InvokeAsync with a callback field for that operation, which is created on first use and
' reused afterwards. When the response arrives, a private handler unpacks InvokeCompletedEventArgs
' and raises a typed Completed event; the name string, callback field and event of each operation
' must be changed together.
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
        ''' Runs when an asynchronous getChangedNameWithNameatIncorp call finishes. The test on the
        ''' event's implicit backing field skips all work when nobody has subscribed, so an
        ''' unobserved completion is dropped silently, together with any error it carried.
        ''' </summary>
        Private Sub OngetChangedNameWithNameatIncorpOperationCompleted(ByVal arg As Object)
            If (Not (Me.getChangedNameWithNameatIncorpCompletedEvent) Is Nothing) Then
                ' The base class hands the callback a plain Object, and InvokeAsync supplies an
                ' InvokeCompletedEventArgs there, so this cast recovers the results, error,
                ' cancellation flag and state of the finished call.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged. A subscriber
                ' must check Error and Cancelled before reading the result, and can match this
                ' completion to its request through UserState.
                RaiseEvent getChangedNameWithNameatIncorpCompleted(Me, New getChangedNameWithNameatIncorpCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getChargeIdDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strChargeID As String) As <System.Xml.Serialization.XmlElementAttribute("getChargeIdDetailsReturn", IsNullable:=true)> ChargeIdDetailsReturnDDto
            ' Invoke blocks until the reply arrives and looks up the attributed method by this
            ' name string, so the string must equal the function's own name; renaming one without
            ' the other fails at run time. A SOAP fault returned by the server surfaces as an
            ' exception thrown from here, not as a return value.
            Dim results() As Object = Me.Invoke("getChargeIdDetails", New Object() {strChargeID})
            ' Element 0 holds the deserialized getChargeIdDetailsReturn element. Because that
            ' element is nillable, a nil reply comes back as Nothing, which CType passes through,
            ' so callers must test for Nothing before use.
            Return CType(results(0),ChargeIdDetailsReturnDDto)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getChargeIdDetailsAsync(ByVal strChargeID As String)
            ' getChargeIdDetailsAsync("X") behaves exactly like getChargeIdDetailsAsync("X",
            ' Nothing), so its completion event arrives with UserState set to Nothing and cannot
            ' be told apart from other calls made without state.
            Me.getChargeIdDetailsAsync(strChargeID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getChargeIdDetailsAsync(ByVal strChargeID As String, ByVal userState As Object)
            ' The callback delegate is built on the first asynchronous call and kept in a field,
            ' so later calls reuse the same instance instead of allocating a new one each time.
            If (Me.getChargeIdDetailsOperationCompleted Is Nothing) Then
                Me.getChargeIdDetailsOperationCompleted = AddressOf Me.OngetChargeIdDetailsOperationCompleted
            End If
            ' InvokeAsync returns at once, and the outcome arrives later through the callback. A
            ' non-Nothing userState must differ from that of every call still outstanding on this
            ' instance, or the base class rejects the request; Nothing may be reused freely.
            Me.InvokeAsync("getChargeIdDetails", New Object() {strChargeID}, Me.getChargeIdDetailsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is the completion path for getChargeIdDetailsAsync and ends in the
        ''' getChargeIdDetailsCompleted event; the typed args object wraps the same Results array
        ''' that the blocking call reads from index 0.
        ''' </summary>
        Private Sub OngetChargeIdDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getChargeIdDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getChargeIdDetailsCompleted(Me, New getChargeIdDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getLLPForm11IndividualsDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strIndividualsID As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strLLPin As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal eventDate As String) As <System.Xml.Serialization.XmlElementAttribute("getLLPForm11IndividualsDetailsReturn", IsNullable:=true)> LLPForm11IndividualsDetailsReturnDDto
            ' The three arguments go into the array in declared order (identifier, LLPin, then
            ' eventDate) because Invoke serializes them by position against this function's
            ' parameters. eventDate travels as a plain string, and no date parsing or validation
            ' happens on this side.
            Dim results() As Object = Me.Invoke("getLLPForm11IndividualsDetails", New Object() {strIndividualsID, strLLPin, eventDate})
            ' The nillable getLLPForm11IndividualsDetailsReturn element may yield Nothing, so
            ' callers get either a populated LLPForm11IndividualsDetailsReturnDDto or Nothing.
            Return CType(results(0),LLPForm11IndividualsDetailsReturnDDto)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getLLPForm11IndividualsDetailsAsync(ByVal strIndividualsID As String, ByVal strLLPin As String, ByVal eventDate As String)
            ' Supplies Nothing as userState and keeps the same three-argument order as the
            ' blocking call.
            Me.getLLPForm11IndividualsDetailsAsync(strIndividualsID, strLLPin, eventDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getLLPForm11IndividualsDetailsAsync(ByVal strIndividualsID As String, ByVal strLLPin As String, ByVal eventDate As String, ByVal userState As Object)
            ' Each operation has its own callback field, so a completion is routed to the handler,
            ' and therefore the typed event, of the operation that started it.
            If (Me.getLLPForm11IndividualsDetailsOperationCompleted Is Nothing) Then
                Me.getLLPForm11IndividualsDetailsOperationCompleted = AddressOf Me.OngetLLPForm11IndividualsDetailsOperationCompleted
            End If
            ' This array must match the one built in getLLPForm11IndividualsDetails, since both
            ' are serialized against that function's signature; reordering either one alone would
            ' swap values on the wire.
            Me.InvokeAsync("getLLPForm11IndividualsDetails", New Object() {strIndividualsID, strLLPin, eventDate}, Me.getLLPForm11IndividualsDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetLLPForm11IndividualsDetailsOperationCompleted(ByVal arg As Object)
            ' The getLLPForm11IndividualsDetailsCompleted event is raised only while at least one
            ' handler is attached at the moment the reply comes back.
            If (Not (Me.getLLPForm11IndividualsDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getLLPForm11IndividualsDetailsCompleted(Me, New getLLPForm11IndividualsDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCompanyNameAsString(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strCIN As String) As <System.Xml.Serialization.XmlElementAttribute("getCompanyNameAsStringReturn", IsNullable:=true)> String
            ' The operation takes a single CIN string and returns a bare string rather than a DTO,
            ' so Results carries just that one value.
            Dim results() As Object = Me.Invoke("getCompanyNameAsString", New Object() {strCIN})
            ' CType to String leaves a nil reply as Nothing, so callers that concatenate or
            ' compare the name should allow for Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCompanyNameAsStringAsync(ByVal strCIN As String)
            ' With a Nothing state, several getCompanyNameAsString calls may be outstanding at
            ' once, but their completions can only be matched to their requests through the
            ' Result.
            Me.getCompanyNameAsStringAsync(strCIN, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCompanyNameAsStringAsync(ByVal strCIN As String, ByVal userState As Object)
            If (Me.getCompanyNameAsStringOperationCompleted Is Nothing) Then
                Me.getCompanyNameAsStringOperationCompleted = AddressOf Me.OngetCompanyNameAsStringOperationCompleted
            End If
            ' The operation name string here and in getCompanyNameAsString must stay identical,
            ' because both the blocking and the asynchronous path resolve the same attributed
            ' method by that name.
            Me.InvokeAsync("getCompanyNameAsString", New Object() {strCIN}, Me.getCompanyNameAsStringOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCompanyNameAsStringOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event args object is built and the result of this
            ' asynchronous call is discarded.
            If (Not (Me.getCompanyNameAsStringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCompanyNameAsStringCompleted(Me, New getCompanyNameAsStringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCompanyDirectorDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strCompanyID As String) As <System.Xml.Serialization.XmlElementAttribute("getCompanyDirectorDetailsReturn", IsNullable:=true)> DirectorListReturnDDto
            ' strCompanyID is sent as the single wrapped request element; Invoke throws if the
            ' transport or the server fails.
            Dim results() As Object = Me.Invoke("getCompanyDirectorDetails", New Object() {strCompanyID})
            ' The reply is cast to DirectorListReturnDDto; a nil getCompanyDirectorDetailsReturn
            ' yields Nothing rather than an empty list object.
            Return CType(results(0),DirectorListReturnDDto)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCompanyDirectorDetailsAsync(ByVal strCompanyID As String)
            ' Forwards to the overload with state, with Nothing as userState.
            Me.getCompanyDirectorDetailsAsync(strCompanyID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCompanyDirectorDetailsAsync(ByVal strCompanyID As String, ByVal userState As Object)
            ' The delegate field is filled on the first getCompanyDirectorDetailsAsync call only;
            ' later calls find it set and skip creation.
            If (Me.getCompanyDirectorDetailsOperationCompleted Is Nothing) Then
                Me.getCompanyDirectorDetailsOperationCompleted = AddressOf Me.OngetCompanyDirectorDetailsOperationCompleted
            End If
            Me.InvokeAsync("getCompanyDirectorDetails", New Object() {strCompanyID}, Me.getCompanyDirectorDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCompanyDirectorDetailsOperationCompleted(ByVal arg As Object)
            ' The same check, cast and forward sequence as the other handlers leads to
            ' getCompanyDirectorDetailsCompleted.
            If (Not (Me.getCompanyDirectorDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCompanyDirectorDetailsCompleted(Me, New getCompanyDirectorDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getDirectorName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strPAN As String) As <System.Xml.Serialization.XmlElementAttribute("getDirectorNameReturn", IsNullable:=true)> String
            ' getDirectorName and getSignatoryName share the same single-string signature and
            ' return type, so only the operation name string decides which remote operation
            ' receives strPAN.
            Dim results() As Object = Me.Invoke("getDirectorName", New Object() {strPAN})
            ' Returns the raw string or Nothing; no trimming or defaulting is applied.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDirectorNameAsync(ByVal strPAN As String)
            ' Stateless convenience overload for getDirectorNameAsync.
            Me.getDirectorNameAsync(strPAN, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDirectorNameAsync(ByVal strPAN As String, ByVal userState As Object)
            ' The delegate is created lazily for this operation alone.
            If (Me.getDirectorNameOperationCompleted Is Nothing) Then
                Me.getDirectorNameOperationCompleted = AddressOf Me.OngetDirectorNameOperationCompleted
            End If
            Me.InvokeAsync("getDirectorName", New Object() {strPAN}, Me.getDirectorNameOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDirectorNameOperationCompleted(ByVal arg As Object)
            ' A completion raises getDirectorNameCompleted only when a handler is attached.
            If (Not (Me.getDirectorNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDirectorNameCompleted(Me, New getDirectorNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getReceiverManagerBlockDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strPAN As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strChargeID As String) As <System.Xml.Serialization.XmlElementAttribute("getReceiverManagerBlockDetailsReturn", IsNullable:=true)> ReceiverManagerBlockReturnDDto
            ' The argument order is strPAN first, then strChargeID, matching the parameter order;
            ' passing the two strings the other way round would still compile, since both are
            ' String, but would send each value in the other's element.
            Dim results() As Object = Me.Invoke("getReceiverManagerBlockDetails", New Object() {strPAN, strChargeID})
            ' The result is a ReceiverManagerBlockReturnDDto, or Nothing on a nil reply.
            Return CType(results(0),ReceiverManagerBlockReturnDDto)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getReceiverManagerBlockDetailsAsync(ByVal strPAN As String, ByVal strChargeID As String)
            ' Keeps the strPAN, strChargeID order when forwarding with a Nothing state.
            Me.getReceiverManagerBlockDetailsAsync(strPAN, strChargeID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getReceiverManagerBlockDetailsAsync(ByVal strPAN As String, ByVal strChargeID As String, ByVal userState As Object)
            If (Me.getReceiverManagerBlockDetailsOperationCompleted Is Nothing) Then
                Me.getReceiverManagerBlockDetailsOperationCompleted = AddressOf Me.OngetReceiverManagerBlockDetailsOperationCompleted
            End If
            ' The asynchronous array repeats the blocking call's two-element order so both paths
            ' serialize alike.
            Me.InvokeAsync("getReceiverManagerBlockDetails", New Object() {strPAN, strChargeID}, Me.getReceiverManagerBlockDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetReceiverManagerBlockDetailsOperationCompleted(ByVal arg As Object)
            ' The event goes only to handlers attached when the reply arrives; a handler attached
            ' later misses it.
            If (Not (Me.getReceiverManagerBlockDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getReceiverManagerBlockDetailsCompleted(Me, New getReceiverManagerBlockDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getSignatoryName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strPAN As String) As <System.Xml.Serialization.XmlElementAttribute("getSignatoryNameReturn", IsNullable:=true)> String
            ' The same shape as getDirectorName, with a distinct operation name and
            ' getSignatoryNameReturn as the response element.
            Dim results() As Object = Me.Invoke("getSignatoryName", New Object() {strPAN})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getSignatoryNameAsync(ByVal strPAN As String)
            ' Stateless overload for getSignatoryNameAsync.
            Me.getSignatoryNameAsync(strPAN, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getSignatoryNameAsync(ByVal strPAN As String, ByVal userState As Object)
            If (Me.getSignatoryNameOperationCompleted Is Nothing) Then
                Me.getSignatoryNameOperationCompleted = AddressOf Me.OngetSignatoryNameOperationCompleted
            End If
            ' Started without blocking; the result comes back through
            ' OngetSignatoryNameOperationCompleted.
            Me.InvokeAsync("getSignatoryName", New Object() {strPAN}, Me.getSignatoryNameOperationCompleted, userState)
        End Sub
        
        Private Sub OngetSignatoryNameOperationCompleted(ByVal arg As Object)
            ' If there are no subscribers, the reply is ignored.
            If (Not (Me.getSignatoryNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getSignatoryNameCompleted(Me, New getSignatoryNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCompanyDetailsForCIN(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strCIN As String) As <System.Xml.Serialization.XmlElementAttribute("getCompanyDetailsForCINReturn", IsNullable:=true)> CompanyDetailsForCINReturnDDTO
            ' The single CIN argument selects the company record, and the reply is deserialized
            ' into CompanyDetailsForCINReturnDDTO.
            Dim results() As Object = Me.Invoke("getCompanyDetailsForCIN", New Object() {strCIN})
            ' Nothing comes back when the response element is nil, so callers must check before
            ' reading its members.
            Return CType(results(0),CompanyDetailsForCINReturnDDTO)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCompanyDetailsForCINAsync(ByVal strCIN As String)
            ' Forwards with Nothing as state.
            Me.getCompanyDetailsForCINAsync(strCIN, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCompanyDetailsForCINAsync(ByVal strCIN As String, ByVal userState As Object)
            If (Me.getCompanyDetailsForCINOperationCompleted Is Nothing) Then
                Me.getCompanyDetailsForCINOperationCompleted = AddressOf Me.OngetCompanyDetailsForCINOperationCompleted
            End If
            ' Returns immediately; errors from this request reach the caller only through the
            ' Error property of the completed event, not as an exception thrown here.
            Me.InvokeAsync("getCompanyDetailsForCIN", New Object() {strCIN}, Me.getCompanyDetailsForCINOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCompanyDetailsForCINOperationCompleted(ByVal arg As Object)
            ' Raises getCompanyDetailsForCINCompleted when handled.
            If (Not (Me.getCompanyDetailsForCINCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCompanyDetailsForCINCompleted(Me, New getCompanyDetailsForCINCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getDetailsOfPartnerDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strDPINs As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strLLPIN As String) As <System.Xml.Serialization.XmlElementAttribute("getDetailsOfPartnerDetailsReturn", IsNullable:=true)> DetailsOfPartnersReturnDDto
            ' strDPINs is sent as one string; any grouping of several values inside it is left to
            ' the caller and the server, and nothing here splits or validates it.
            Dim results() As Object = Me.Invoke("getDetailsOfPartnerDetails", New Object() {strDPINs, strLLPIN})
            ' The cast yields DetailsOfPartnersReturnDDto, or Nothing.
            Return CType(results(0),DetailsOfPartnersReturnDDto)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDetailsOfPartnerDetailsAsync(ByVal strDPINs As String, ByVal strLLPIN As String)
            ' Keeps the strDPINs, strLLPIN order when forwarding with a Nothing state.
            Me.getDetailsOfPartnerDetailsAsync(strDPINs, strLLPIN, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDetailsOfPartnerDetailsAsync(ByVal strDPINs As String, ByVal strLLPIN As String, ByVal userState As Object)
            If (Me.getDetailsOfPartnerDetailsOperationCompleted Is Nothing) Then
                Me.getDetailsOfPartnerDetailsOperationCompleted = AddressOf Me.OngetDetailsOfPartnerDetailsOperationCompleted
            End If
            ' The two-element array mirrors the blocking call's order.
            Me.InvokeAsync("getDetailsOfPartnerDetails", New Object() {strDPINs, strLLPIN}, Me.getDetailsOfPartnerDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDetailsOfPartnerDetailsOperationCompleted(ByVal arg As Object)
            ' Raises getDetailsOfPartnerDetailsCompleted only for attached handlers.
            If (Not (Me.getDetailsOfPartnerDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDetailsOfPartnerDetailsCompleted(Me, New getDetailsOfPartnerDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getChangedName(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strCIN As String) As <System.Xml.Serialization.XmlElementAttribute("getChangedNameReturn", IsNullable:=true)> String
            ' Sends one CIN string and returns the string held in getChangedNameReturn.
            Dim results() As Object = Me.Invoke("getChangedName", New Object() {strCIN})
            ' A nil reply becomes Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getChangedNameAsync(ByVal strCIN As String)
            ' Stateless overload for getChangedNameAsync.
            Me.getChangedNameAsync(strCIN, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getChangedNameAsync(ByVal strCIN As String, ByVal userState As Object)
            If (Me.getChangedNameOperationCompleted Is Nothing) Then
                Me.getChangedNameOperationCompleted = AddressOf Me.OngetChangedNameOperationCompleted
            End If
            ' The request is queued without waiting; completion is routed through
            ' OngetChangedNameOperationCompleted.
            Me.InvokeAsync("getChangedName", New Object() {strCIN}, Me.getChangedNameOperationCompleted, userState)
        End Sub
        
        Private Sub OngetChangedNameOperationCompleted(ByVal arg As Object)
            ' The handler fires only when something listens.
            If (Not (Me.getChangedNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getChangedNameCompleted(Me, New getChangedNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getBankDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strFormId As String) As <System.Xml.Serialization.XmlElementAttribute("getBankDetailsReturn", IsNullable:=true)> BankDetailsReturnDDto
            ' strFormId is the only input, and the reply becomes a BankDetailsReturnDDto.
            Dim results() As Object = Me.Invoke("getBankDetails", New Object() {strFormId})
            ' Returns Nothing for a nil getBankDetailsReturn.
            Return CType(results(0),BankDetailsReturnDDto)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getBankDetailsAsync(ByVal strFormId As String)
            ' Forwards with Nothing as state.
            Me.getBankDetailsAsync(strFormId, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getBankDetailsAsync(ByVal strFormId As String, ByVal userState As Object)
            If (Me.getBankDetailsOperationCompleted Is Nothing) Then
                Me.getBankDetailsOperationCompleted = AddressOf Me.OngetBankDetailsOperationCompleted
            End If
            ' The getBankDetails name string must stay in step with the blocking method's name.
            Me.InvokeAsync("getBankDetails", New Object() {strFormId}, Me.getBankDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetBankDetailsOperationCompleted(ByVal arg As Object)
            ' Raises getBankDetailsCompleted when handled.
            If (Not (Me.getBankDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getBankDetailsCompleted(Me, New getBankDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getForm32DINDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strDIN As String) As <System.Xml.Serialization.XmlElementAttribute("getForm32DINDetailsReturn", IsNullable:=true)> Form32DINDtlsReturnDDto
            ' strDIN is the only input, and the reply is a Form32DINDtlsReturnDDto.
            Dim results() As Object = Me.Invoke("getForm32DINDetails", New Object() {strDIN})
            ' Nothing is possible on a nil response.
            Return CType(results(0),Form32DINDtlsReturnDDto)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getForm32DINDetailsAsync(ByVal strDIN As String)
            ' Stateless overload for getForm32DINDetailsAsync.
            Me.getForm32DINDetailsAsync(strDIN, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getForm32DINDetailsAsync(ByVal strDIN As String, ByVal userState As Object)
            If (Me.getForm32DINDetailsOperationCompleted Is Nothing) Then
                Me.getForm32DINDetailsOperationCompleted = AddressOf Me.OngetForm32DINDetailsOperationCompleted
            End If
            ' Started without blocking, with the shared lazily built callback.
            Me.InvokeAsync("getForm32DINDetails", New Object() {strDIN}, Me.getForm32DINDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetForm32DINDetailsOperationCompleted(ByVal arg As Object)
            ' The event is raised only for attached handlers.
            If (Not (Me.getForm32DINDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getForm32DINDetailsCompleted(Me, New getForm32DINDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCINLLPINDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strCINLLPIN As String) As <System.Xml.Serialization.XmlElementAttribute("getCINLLPINDetailsReturn", IsNullable:=true)> LLPCINLLPINDetailsReturnDDto
            ' One combined identifier string is sent, and the reply is cast to
            ' LLPCINLLPINDetailsReturnDDto.
            Dim results() As Object = Me.Invoke("getCINLLPINDetails", New Object() {strCINLLPIN})
            ' A nil getCINLLPINDetailsReturn yields Nothing.
            Return CType(results(0),LLPCINLLPINDetailsReturnDDto)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCINLLPINDetailsAsync(ByVal strCINLLPIN As String)
            ' Forwards with Nothing as userState.
            Me.getCINLLPINDetailsAsync(strCINLLPIN, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCINLLPINDetailsAsync(ByVal strCINLLPIN As String, ByVal userState As Object)
            If (Me.getCINLLPINDetailsOperationCompleted Is Nothing) Then
                Me.getCINLLPINDetailsOperationCompleted = AddressOf Me.OngetCINLLPINDetailsOperationCompleted
            End If
            ' The getCINLLPINDetails name string must match the blocking method so both paths
            ' reach the same attributed method.
            Me.InvokeAsync("getCINLLPINDetails", New Object() {strCINLLPIN}, Me.getCINLLPINDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCINLLPINDetailsOperationCompleted(ByVal arg As Object)
            ' This last handler follows the same rule: no subscriber means the result and any
            ' error are discarded.
            If (Not (Me.getCINLLPINDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled and Error are passed through so a subscriber of
                ' getCINLLPINDetailsCompleted can tell a failed or cancelled request from a
                ' successful one.
                RaiseEvent getCINLLPINDetailsCompleted(Me, New getCINLLPINDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
