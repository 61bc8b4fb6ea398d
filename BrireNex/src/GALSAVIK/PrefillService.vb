Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace GALSAVIK
    
    ''' <summary>
    ''' Client for one SOAP operation, getPrifillDetails, on the PrefillServicePortBinding binding.
    ''' A caller either calls getPrifillDetails, which blocks in Invoke, or calls
    ''' getPrifillDetailsAsync, which hands the request to InvokeAsync; the reply then goes through
    ''' OngetPrifillDetailsOperationCompleted to the getPrifillDetailsCompleted event, wrapped in
    ''' getPrifillDetailsCompletedEventArgs. The Url and UseDefaultCredentials overrides share
    ''' useDefaultCredentialsSetExplicitly, so credentials granted for a localhost endpoint are
    ''' withdrawn when the Url moves away from localhost, but only if no caller has set them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="PrefillServicePortBinding", [Namespace]:="http://prifill.org/wsdl"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PrefillService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Stays Nothing until the first async call, which stores the callback here for reuse by
        ''' later calls.
        ''' </summary>
        Private getPrifillDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once credentials are owned by someone other than the localhost rule. The
        ''' constructor also sets it for a non-local starting Url, so from then on the Url setter
        ''' never changes credentials.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' The endpoint comes from application settings, so it can change without a rebuild.
            Me.Url = My.MySettings.Default.BrireNex_GALSAVIK_PrefillService
            ' A localhost URL on port 1024 or above gets the current Windows credentials. The flag
            ' stays False so that a later switch to a remote Url drops them again.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For example, if the client starts on a remote Url and is then pointed at
                ' localhost:8080 and back, UseDefaultCredentials stays at its default of False the
                ' whole time.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Reads MyBase.Url before it changes. Credentials are dropped only when moving
                ' from a local URL to a non-local one, and only if the caller never set them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Once a caller sets this, the Url setter leaves credentials alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event getPrifillDetailsCompleted As getPrifillDetailsCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("", RequestNamespace:="http://prifill.org/wsdl", ResponseNamespace:="http://prifill.org/wsdl", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getPrifillDetails(<System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal PrefillProcessorDTO As prefillProcessorDTO) As <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> prefillResponseDTO
            ' The string must match this method's name, because Invoke looks up the SOAP metadata
            ' by it.
            Dim results() As Object = Me.Invoke("getPrifillDetails", New Object() {PrefillProcessorDTO})
            ' The reply's single value is an unqualified element named return, found at index 0.
            Return CType(results(0),prefillResponseDTO)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getPrifillDetailsAsync(ByVal PrefillProcessorDTO As prefillProcessorDTO)
            Me.getPrifillDetailsAsync(PrefillProcessorDTO, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getPrifillDetailsAsync(ByVal PrefillProcessorDTO As prefillProcessorDTO, ByVal userState As Object)
            ' The delegate is built only once, so every async call of this operation shares the
            ' same callback.
            If (Me.getPrifillDetailsOperationCompleted Is Nothing) Then
                Me.getPrifillDetailsOperationCompleted = AddressOf Me.OngetPrifillDetailsOperationCompleted
            End If
            Me.InvokeAsync("getPrifillDetails", New Object() {PrefillProcessorDTO}, Me.getPrifillDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetPrifillDetailsOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the result is discarded here, along with any error or
            ' cancellation.
            If (Not (Me.getPrifillDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getPrifillDetailsCompleted(Me, New getPrifillDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Only a pending call that was started with this same userState object is cancelled.
            ' Calls started with Nothing cannot be picked out.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Null and empty URLs count as non-local, and they return before System.Uri could
            ' throw on them.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed url throws UriFormatException here.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getPrifillDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getPrifillDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getPrifillDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The results array is stored as given, and Result reads it later only if there was no
        ''' error or cancellation.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As prefillResponseDTO
            Get
                ' Throws InvalidOperationException if the call was cancelled, or a
                ' TargetInvocationException with Error as its inner exception if it failed.
                ' Otherwise it falls through to the value.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),prefillResponseDTO)
            End Get
        End Property
    End Class
    
End Namespace
