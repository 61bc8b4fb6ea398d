' Client-side SOAP calls to a remote prefill service that looks up company, LLP, SRN, DIN, stamp
' duty, address and authorised-person details, each returning a typed DTO. Each operation has a
' synchronous function that sends its arguments through Invoke and casts the first result element,
' plus Async overloads that start the same request through InvokeAsync. Where a private completion
' handler is shown, it converts the framework's untyped InvokeCompletedEventArgs into an
' operation-specific Completed event. The per-operation callback delegate fields are shared
' instance state: each is built on the first asynchronous call and reused afterwards. Asynchronous
' results reach callers only through those events, so a handler must be attached before the call
' completes.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BELLERA
    
    Partial Public Class PrefillServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Document/literal wrapped binding: the three IDs are written as child elements of a
        ''' wrapper named after the operation, and the reply is read from the
        ''' getCompanyCinforForm1Return element. IsNullable:=true makes a Nothing argument travel as
        ''' an element marked xsi:nil instead of being left out. For example, setting only
        ''' strCompanyID1 sends one value and two nil elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCompanyCinforForm1(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strCompanyID1 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strCompanyID2 As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strCompanyID3 As String) As <System.Xml.Serialization.XmlElementAttribute("getCompanyCinforForm1Return", IsNullable:=true)> CompanyBlockReturnForForm1DDto
            ' Invoke blocks until the reply arrives and maps array positions to the declared
            ' parameters by order, so the array must list strCompanyID1, strCompanyID2 and
            ' strCompanyID3 in exactly that order. A SOAP fault from the service surfaces here as
            ' a SoapException.
            Dim results() As Object = Me.Invoke("getCompanyCinforForm1", New Object() {strCompanyID1, strCompanyID2, strCompanyID3})
            ' The response has a single return part, so only index 0 is read. CType yields Nothing
            ' when the service returns a nil element, and throws InvalidCastException if the
            ' deserialized object is of another type.
            Return CType(results(0),CompanyBlockReturnForForm1DDto)
        End Function
        
        ''' <summary>
        ''' Shorthand with no caller state; the result can only be read from the
        ''' getCompanyCinforForm1Completed event.
        ''' </summary>
        Public Overloads Sub getCompanyCinforForm1Async(ByVal strCompanyID1 As String, ByVal strCompanyID2 As String, ByVal strCompanyID3 As String)
            Me.getCompanyCinforForm1Async(strCompanyID1, strCompanyID2, strCompanyID3, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back unchanged as UserState in the completion event, so a handler can
        ''' tell overlapping calls apart by passing a distinct object for each.
        ''' </summary>
        Public Overloads Sub getCompanyCinforForm1Async(ByVal strCompanyID1 As String, ByVal strCompanyID2 As String, ByVal strCompanyID3 As String, ByVal userState As Object)
            ' The callback delegate is created once per proxy instance and reused by every later
            ' call of this operation, so no new delegate is allocated each time.
            If (Me.getCompanyCinforForm1OperationCompleted Is Nothing) Then
                Me.getCompanyCinforForm1OperationCompleted = AddressOf Me.OngetCompanyCinforForm1OperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply, a fault or a cancellation arrives, the
            ' framework calls the stored delegate through the synchronization context captured
            ' when the call started.
            Me.InvokeAsync("getCompanyCinforForm1", New Object() {strCompanyID1, strCompanyID2, strCompanyID3}, Me.getCompanyCinforForm1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridge from the untyped framework callback to the typed event.
        ''' </summary>
        Private Sub OngetCompanyCinforForm1OperationCompleted(ByVal arg As Object)
            ' getCompanyCinforForm1CompletedEvent is the event's backing delegate. With no
            ' subscriber, the finished call's result, error and state are dropped silently.
            If (Not (Me.getCompanyCinforForm1CompletedEvent) Is Nothing) Then
                ' The cast relies on the framework passing InvokeCompletedEventArgs to callbacks
                ' registered through InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error and Cancelled are forwarded as received, so a handler should
                ' check Error and Cancelled before using the result. Results has the same
                ' one-element layout the synchronous method reads.
                RaiseEvent getCompanyCinforForm1Completed(Me, New getCompanyCinforForm1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped literal binding with one nullable parameter; the reply comes from the
        ''' getLLPForm3DetailsReturn element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getLLPForm3Details(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strCINLLPIN As String) As <System.Xml.Serialization.XmlElementAttribute("getLLPForm3DetailsReturn", IsNullable:=true)> LLPForm3DetailsReturnDDto
            ' Position 0 of the argument array carries strCINLLPIN; the service sees no other
            ' input.
            Dim results() As Object = Me.Invoke("getLLPForm3Details", New Object() {strCINLLPIN})
            ' A nil reply becomes Nothing, so callers must test for it before reading fields of
            ' the LLPForm3DetailsReturnDDto.
            Return CType(results(0),LLPForm3DetailsReturnDDto)
        End Function
        
        Public Overloads Sub getLLPForm3DetailsAsync(ByVal strCINLLPIN As String)
            Me.getLLPForm3DetailsAsync(strCINLLPIN, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate is set up lazily, as for the other operations, and then passed to
        ''' InvokeAsync together with the caller's state.
        ''' </summary>
        Public Overloads Sub getLLPForm3DetailsAsync(ByVal strCINLLPIN As String, ByVal userState As Object)
            If (Me.getLLPForm3DetailsOperationCompleted Is Nothing) Then
                Me.getLLPForm3DetailsOperationCompleted = AddressOf Me.OngetLLPForm3DetailsOperationCompleted
            End If
            ' The operation name string must match the synchronous method's name and its
            ' SoapDocumentMethod settings, because InvokeAsync looks up the serialization metadata
            ' by that name.
            Me.InvokeAsync("getLLPForm3Details", New Object() {strCINLLPIN}, Me.getLLPForm3DetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetLLPForm3DetailsOperationCompleted(ByVal arg As Object)
            ' No subscriber to getLLPForm3DetailsCompleted means the outcome, including any error,
            ' is discarded.
            If (Not (Me.getLLPForm3DetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getLLPForm3DetailsCompleted(Me, New getLLPForm3DetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a single company ID and returns CompanyBlockReturnDDto; getCompanyDetailsGovPublic
        ''' below takes the same argument but returns the with-email variant.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCompanyDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strCompanyID As String) As <System.Xml.Serialization.XmlElementAttribute("getCompanyDetailsReturn", IsNullable:=true)> CompanyBlockReturnDDto
            ' One-element array holding strCompanyID at position 0.
            Dim results() As Object = Me.Invoke("getCompanyDetails", New Object() {strCompanyID})
            Return CType(results(0),CompanyBlockReturnDDto)
        End Function
        
        Public Overloads Sub getCompanyDetailsAsync(ByVal strCompanyID As String)
            Me.getCompanyDetailsAsync(strCompanyID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Passing Nothing as userState is allowed; the handler then receives Nothing as UserState.
        ''' </summary>
        Public Overloads Sub getCompanyDetailsAsync(ByVal strCompanyID As String, ByVal userState As Object)
            If (Me.getCompanyDetailsOperationCompleted Is Nothing) Then
                Me.getCompanyDetailsOperationCompleted = AddressOf Me.OngetCompanyDetailsOperationCompleted
            End If
            Me.InvokeAsync("getCompanyDetails", New Object() {strCompanyID}, Me.getCompanyDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCompanyDetailsOperationCompleted(ByVal arg As Object)
            ' The completion check runs when the reply arrives, not when the call starts, so a
            ' handler attached after starting but before completion still receives the event.
            If (Not (Me.getCompanyDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCompanyDetailsCompleted(Me, New getCompanyDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two nullable parameters, written in declared order as strSRN then strCaoNumber inside
        ''' the wrapper element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function get23CSRNDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strSRN As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strCaoNumber As String) As <System.Xml.Serialization.XmlElementAttribute("get23CSRNDetailsReturn", IsNullable:=true)> Form23CSrnReturnDDto
            ' Array order strSRN, strCaoNumber must match the parameter list; swapping them would
            ' send each value under the other's element name without any error here.
            Dim results() As Object = Me.Invoke("get23CSRNDetails", New Object() {strSRN, strCaoNumber})
            Return CType(results(0),Form23CSrnReturnDDto)
        End Function
        
        Public Overloads Sub get23CSRNDetailsAsync(ByVal strSRN As String, ByVal strCaoNumber As String)
            Me.get23CSRNDetailsAsync(strSRN, strCaoNumber, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same two-element array as the synchronous path, so both places must be changed together
        ''' if a parameter is added.
        ''' </summary>
        Public Overloads Sub get23CSRNDetailsAsync(ByVal strSRN As String, ByVal strCaoNumber As String, ByVal userState As Object)
            If (Me.get23CSRNDetailsOperationCompleted Is Nothing) Then
                Me.get23CSRNDetailsOperationCompleted = AddressOf Me.Onget23CSRNDetailsOperationCompleted
            End If
            Me.InvokeAsync("get23CSRNDetails", New Object() {strSRN, strCaoNumber}, Me.get23CSRNDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub Onget23CSRNDetailsOperationCompleted(ByVal arg As Object)
            ' Without a subscriber to get23CSRNDetailsCompleted, the Form23CSrnReturnDDto result
            ' is lost.
            If (Not (Me.get23CSRNDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent get23CSRNDetailsCompleted(Me, New get23CSRNDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' All six arguments are strings, so any numeric content is formatted by the caller before
        ''' the call; nothing here parses or checks it. Each may be Nothing and is then sent as a
        ''' nil element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getStampDutyDtls(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strState As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strFormId As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strCinOrSrn As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strPurpOrSubCatg As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strFRevAuthShrCaptl As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strDblNewRevAuthShrCaptl As String) As <System.Xml.Serialization.XmlElementAttribute("getStampDutyDtlsReturn", IsNullable:=true)> StampDutyReturnDDto
            ' Positions 0 to 5 map to strState, strFormId, strCinOrSrn, strPurpOrSubCatg,
            ' strFRevAuthShrCaptl and strDblNewRevAuthShrCaptl. This is the longest argument list
            ' in the class, so ordering mistakes are easiest here.
            Dim results() As Object = Me.Invoke("getStampDutyDtls", New Object() {strState, strFormId, strCinOrSrn, strPurpOrSubCatg, strFRevAuthShrCaptl, strDblNewRevAuthShrCaptl})
            Return CType(results(0),StampDutyReturnDDto)
        End Function
        
        ''' <summary>
        ''' Forwards all six values and Nothing as state to the full overload.
        ''' </summary>
        Public Overloads Sub getStampDutyDtlsAsync(ByVal strState As String, ByVal strFormId As String, ByVal strCinOrSrn As String, ByVal strPurpOrSubCatg As String, ByVal strFRevAuthShrCaptl As String, ByVal strDblNewRevAuthShrCaptl As String)
            Me.getStampDutyDtlsAsync(strState, strFormId, strCinOrSrn, strPurpOrSubCatg, strFRevAuthShrCaptl, strDblNewRevAuthShrCaptl, Nothing)
        End Sub
        
        Public Overloads Sub getStampDutyDtlsAsync(ByVal strState As String, ByVal strFormId As String, ByVal strCinOrSrn As String, ByVal strPurpOrSubCatg As String, ByVal strFRevAuthShrCaptl As String, ByVal strDblNewRevAuthShrCaptl As String, ByVal userState As Object)
            If (Me.getStampDutyDtlsOperationCompleted Is Nothing) Then
                Me.getStampDutyDtlsOperationCompleted = AddressOf Me.OngetStampDutyDtlsOperationCompleted
            End If
            ' Builds the same six-element array in the same order as the synchronous function.
            Me.InvokeAsync("getStampDutyDtls", New Object() {strState, strFormId, strCinOrSrn, strPurpOrSubCatg, strFRevAuthShrCaptl, strDblNewRevAuthShrCaptl}, Me.getStampDutyDtlsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetStampDutyDtlsOperationCompleted(ByVal arg As Object)
            ' The StampDutyReturnDDto result is delivered only through getStampDutyDtlsCompleted;
            ' an unsubscribed event drops it.
            If (Not (Me.getStampDutyDtlsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getStampDutyDtlsCompleted(Me, New getStampDutyDtlsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Keyed by a single reference string, strForm1ARefNo, which is also the input to
        ''' getProposedCINAddress below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getSRNforForm1Details(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strForm1ARefNo As String) As <System.Xml.Serialization.XmlElementAttribute("getSRNforForm1DetailsReturn", IsNullable:=true)> SRNdeatilsforForm1ReturnDDto
            ' Position 0 carries strForm1ARefNo.
            Dim results() As Object = Me.Invoke("getSRNforForm1Details", New Object() {strForm1ARefNo})
            Return CType(results(0),SRNdeatilsforForm1ReturnDDto)
        End Function
        
        Public Overloads Sub getSRNforForm1DetailsAsync(ByVal strForm1ARefNo As String)
            Me.getSRNforForm1DetailsAsync(strForm1ARefNo, Nothing)
        End Sub
        
        Public Overloads Sub getSRNforForm1DetailsAsync(ByVal strForm1ARefNo As String, ByVal userState As Object)
            ' First asynchronous call of this operation on this instance creates the delegate;
            ' later calls reuse it.
            If (Me.getSRNforForm1DetailsOperationCompleted Is Nothing) Then
                Me.getSRNforForm1DetailsOperationCompleted = AddressOf Me.OngetSRNforForm1DetailsOperationCompleted
            End If
            Me.InvokeAsync("getSRNforForm1Details", New Object() {strForm1ARefNo}, Me.getSRNforForm1DetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetSRNforForm1DetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getSRNforForm1DetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getSRNforForm1DetailsCompleted(Me, New getSRNforForm1DetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same input as getCompanyDetails but mapped to a different service operation and reply
        ''' element, so the two cannot be swapped by changing only the return type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCompanyDetailsGovPublic(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strCompanyID As String) As <System.Xml.Serialization.XmlElementAttribute("getCompanyDetailsGovPublicReturn", IsNullable:=true)> CompanyBlockReturnWithEmailDDto
            ' One-element array with strCompanyID.
            Dim results() As Object = Me.Invoke("getCompanyDetailsGovPublic", New Object() {strCompanyID})
            ' Casts to CompanyBlockReturnWithEmailDDto; a reply of another type throws
            ' InvalidCastException instead of returning Nothing.
            Return CType(results(0),CompanyBlockReturnWithEmailDDto)
        End Function
        
        Public Overloads Sub getCompanyDetailsGovPublicAsync(ByVal strCompanyID As String)
            Me.getCompanyDetailsGovPublicAsync(strCompanyID, Nothing)
        End Sub
        
        Public Overloads Sub getCompanyDetailsGovPublicAsync(ByVal strCompanyID As String, ByVal userState As Object)
            If (Me.getCompanyDetailsGovPublicOperationCompleted Is Nothing) Then
                Me.getCompanyDetailsGovPublicOperationCompleted = AddressOf Me.OngetCompanyDetailsGovPublicOperationCompleted
            End If
            Me.InvokeAsync("getCompanyDetailsGovPublic", New Object() {strCompanyID}, Me.getCompanyDetailsGovPublicOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCompanyDetailsGovPublicOperationCompleted(ByVal arg As Object)
            ' The typed event args wrap the raw Results array; nothing is cast until a handler
            ' reads the result.
            If (Not (Me.getCompanyDetailsGovPublicCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCompanyDetailsGovPublicCompleted(Me, New getCompanyDetailsGovPublicCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single SRN lookup whose reply is read from the getSRNDetailsfor67Return element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getSRNDetailsfor67(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strSRN As String) As <System.Xml.Serialization.XmlElementAttribute("getSRNDetailsfor67Return", IsNullable:=true)> SRNDetails67ReturnDDto
            ' Position 0 carries strSRN.
            Dim results() As Object = Me.Invoke("getSRNDetailsfor67", New Object() {strSRN})
            Return CType(results(0),SRNDetails67ReturnDDto)
        End Function
        
        Public Overloads Sub getSRNDetailsfor67Async(ByVal strSRN As String)
            Me.getSRNDetailsfor67Async(strSRN, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState passes through untouched and is not sent to the service.
        ''' </summary>
        Public Overloads Sub getSRNDetailsfor67Async(ByVal strSRN As String, ByVal userState As Object)
            If (Me.getSRNDetailsfor67OperationCompleted Is Nothing) Then
                Me.getSRNDetailsfor67OperationCompleted = AddressOf Me.OngetSRNDetailsfor67OperationCompleted
            End If
            Me.InvokeAsync("getSRNDetailsfor67", New Object() {strSRN}, Me.getSRNDetailsfor67OperationCompleted, userState)
        End Sub
        
        Private Sub OngetSRNDetailsfor67OperationCompleted(ByVal arg As Object)
            If (Not (Me.getSRNDetailsfor67CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getSRNDetailsfor67Completed(Me, New getSRNDetailsfor67CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the other operations, this one returns DIN3ReturnDto rather than a DDto type; the
        ''' binding settings are otherwise identical.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getDIN3Details(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strDIN As String) As <System.Xml.Serialization.XmlElementAttribute("getDIN3DetailsReturn", IsNullable:=true)> DIN3ReturnDto
            ' Position 0 carries strDIN.
            Dim results() As Object = Me.Invoke("getDIN3Details", New Object() {strDIN})
            Return CType(results(0),DIN3ReturnDto)
        End Function
        
        Public Overloads Sub getDIN3DetailsAsync(ByVal strDIN As String)
            Me.getDIN3DetailsAsync(strDIN, Nothing)
        End Sub
        
        Public Overloads Sub getDIN3DetailsAsync(ByVal strDIN As String, ByVal userState As Object)
            If (Me.getDIN3DetailsOperationCompleted Is Nothing) Then
                ' The delegate field is per operation, so this lazy setup is independent of the
                ' other operations' callbacks.
                Me.getDIN3DetailsOperationCompleted = AddressOf Me.OngetDIN3DetailsOperationCompleted
            End If
            Me.InvokeAsync("getDIN3Details", New Object() {strDIN}, Me.getDIN3DetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDIN3DetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDIN3DetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDIN3DetailsCompleted(Me, New getDIN3DetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the SRN and a form ID, in that order, and returns company details for that pair.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getForm68CmpnyDetailsForSrn(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strSRN As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strFormId As String) As <System.Xml.Serialization.XmlElementAttribute("getForm68CmpnyDetailsForSrnReturn", IsNullable:=true)> CmpnyDetailsForSrnReturnDDto
            ' Array order strSRN, strFormId matches the declared parameters.
            Dim results() As Object = Me.Invoke("getForm68CmpnyDetailsForSrn", New Object() {strSRN, strFormId})
            Return CType(results(0),CmpnyDetailsForSrnReturnDDto)
        End Function
        
        Public Overloads Sub getForm68CmpnyDetailsForSrnAsync(ByVal strSRN As String, ByVal strFormId As String)
            Me.getForm68CmpnyDetailsForSrnAsync(strSRN, strFormId, Nothing)
        End Sub
        
        ''' <summary>
        ''' The two-argument shorthand above routes here with Nothing as userState.
        ''' </summary>
        Public Overloads Sub getForm68CmpnyDetailsForSrnAsync(ByVal strSRN As String, ByVal strFormId As String, ByVal userState As Object)
            If (Me.getForm68CmpnyDetailsForSrnOperationCompleted Is Nothing) Then
                Me.getForm68CmpnyDetailsForSrnOperationCompleted = AddressOf Me.OngetForm68CmpnyDetailsForSrnOperationCompleted
            End If
            Me.InvokeAsync("getForm68CmpnyDetailsForSrn", New Object() {strSRN, strFormId}, Me.getForm68CmpnyDetailsForSrnOperationCompleted, userState)
        End Sub
        
        Private Sub OngetForm68CmpnyDetailsForSrnOperationCompleted(ByVal arg As Object)
            If (Not (Me.getForm68CmpnyDetailsForSrnCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getForm68CmpnyDetailsForSrnCompleted(Me, New getForm68CmpnyDetailsForSrnCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Address lookup keyed by strForm1ARefNo, the same key getSRNforForm1Details uses.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getProposedCINAddress(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strForm1ARefNo As String) As <System.Xml.Serialization.XmlElementAttribute("getProposedCINAddressReturn", IsNullable:=true)> ProposedCINAddReturnDDto
            ' One-element array with strForm1ARefNo.
            Dim results() As Object = Me.Invoke("getProposedCINAddress", New Object() {strForm1ARefNo})
            Return CType(results(0),ProposedCINAddReturnDDto)
        End Function
        
        Public Overloads Sub getProposedCINAddressAsync(ByVal strForm1ARefNo As String)
            Me.getProposedCINAddressAsync(strForm1ARefNo, Nothing)
        End Sub
        
        Public Overloads Sub getProposedCINAddressAsync(ByVal strForm1ARefNo As String, ByVal userState As Object)
            If (Me.getProposedCINAddressOperationCompleted Is Nothing) Then
                Me.getProposedCINAddressOperationCompleted = AddressOf Me.OngetProposedCINAddressOperationCompleted
            End If
            Me.InvokeAsync("getProposedCINAddress", New Object() {strForm1ARefNo}, Me.getProposedCINAddressOperationCompleted, userState)
        End Sub
        
        Private Sub OngetProposedCINAddressOperationCompleted(ByVal arg As Object)
            ' When nothing is subscribed, the ProposedCINAddReturnDDto reply and any error are
            ' discarded.
            If (Not (Me.getProposedCINAddressCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getProposedCINAddressCompleted(Me, New getProposedCINAddressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two nullable parameters, strPAN then strFlag; strFlag is sent as free text and not
        ''' validated here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getAuthPersonBlockDetails(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strPAN As String, <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strFlag As String) As <System.Xml.Serialization.XmlElementAttribute("getAuthPersonBlockDetailsReturn", IsNullable:=true)> AuthorisedPersonsBlockReturnDDto
            ' Position 0 is strPAN and position 1 is strFlag.
            Dim results() As Object = Me.Invoke("getAuthPersonBlockDetails", New Object() {strPAN, strFlag})
            Return CType(results(0),AuthorisedPersonsBlockReturnDDto)
        End Function
        
        Public Overloads Sub getAuthPersonBlockDetailsAsync(ByVal strPAN As String, ByVal strFlag As String)
            Me.getAuthPersonBlockDetailsAsync(strPAN, strFlag, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup and InvokeAsync pattern, carrying the two-element argument
        ''' array.
        ''' </summary>
        Public Overloads Sub getAuthPersonBlockDetailsAsync(ByVal strPAN As String, ByVal strFlag As String, ByVal userState As Object)
            If (Me.getAuthPersonBlockDetailsOperationCompleted Is Nothing) Then
                Me.getAuthPersonBlockDetailsOperationCompleted = AddressOf Me.OngetAuthPersonBlockDetailsOperationCompleted
            End If
            Me.InvokeAsync("getAuthPersonBlockDetails", New Object() {strPAN, strFlag}, Me.getAuthPersonBlockDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAuthPersonBlockDetailsOperationCompleted(ByVal arg As Object)
            ' AuthorisedPersonsBlockReturnDDto results reach callers only through
            ' getAuthPersonBlockDetailsCompleted.
            If (Not (Me.getAuthPersonBlockDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAuthPersonBlockDetailsCompleted(Me, New getAuthPersonBlockDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single SRN lookup whose reply is read from the getStmpWithDocDtlsReturn element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", ResponseNamespace:="http://prefill.eforms.userinterface.mydca.dca21.com", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getStmpWithDocDtls(<System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)> ByVal strSrn As String) As <System.Xml.Serialization.XmlElementAttribute("getStmpWithDocDtlsReturn", IsNullable:=true)> StmpWithDocReturnDDto
            ' Position 0 carries strSrn; Nothing is sent as a nil element.
            Dim results() As Object = Me.Invoke("getStmpWithDocDtls", New Object() {strSrn})
            ' A nil reply becomes Nothing, so callers must test for it before reading the
            ' StmpWithDocReturnDDto.
            Return CType(results(0),StmpWithDocReturnDDto)
        End Function
        
        ''' <summary>
        ''' Shorthand that forwards strSrn with Nothing as userState to the two-argument overload.
        ''' </summary>
        Public Overloads Sub getStmpWithDocDtlsAsync(ByVal strSrn As String)
            Me.getStmpWithDocDtlsAsync(strSrn, Nothing)
        End Sub
        
    End Class
    
End Namespace
