' Acts as a client for a remote SOAP prefill service by inheriting SoapHttpClientProtocol, which
' supplies the HTTP transport, XML serialization and asynchronous invocation. When an instance is
' built, the endpoint address is read from application settings. A private flag is shared by the
' constructor and the shadowed Url and UseDefaultCredentials properties. It decides whether
' default credentials get switched off when the address later moves from a local file-system
' service to a remote one. Per-operation SendOrPostCallback fields and matching completion events
' support the asynchronous call pattern, and the Partial declaration lets other members of this
' type live elsewhere.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BELLERA
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="PrefillServiceSoapBinding", [Namespace]:="http://prefill.eforms.userinterface.mydca.dca21.com")>  _
    Partial Public Class PrefillServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each field of this type holds the delegate form that SoapHttpClientProtocol's
        ''' asynchronous invocation uses to post a completion back to the caller's synchronization
        ''' context. The field's name ties it to one remote operation, so it pairs with the
        ''' completion event of the same name.
        ''' </summary>
        Private getSecretaryNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCompanyDetailsNewOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getProposedCompanySplitDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Names such as Cmpny, Dtls and 1A are spelled exactly as the remote operations are. They
        ''' must stay unchanged so each field keeps lining up with its operation and event.
        ''' </summary>
        Private getCmpnyDtlsFor1ASharedCapitalOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getNameApprovalDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getManagerNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCompanyCinforForm1OperationCompleted As System.Threading.SendOrPostCallback
        
        Private getLLPForm3DetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCompanyDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private get23CSRNDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getStampDutyDtlsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getSRNforForm1DetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCompanyDetailsGovPublicOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getSRNDetailsfor67OperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDIN3DetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getForm68CmpnyDetailsForSrnOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getProposedCINAddressOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAuthPersonBlockDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getStmpWithDocDtlsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCompanyCinfor1AOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getForeignCompanyDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCompanyDetailsWithNameatIncorpOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAmalgamatedCompanyDateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getProposedCompanyNameOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Operations that differ only by a suffix, such as New, For or a form number, are separate
        ''' remote calls. Each gets its own callback field, so their completions never share state.
        ''' </summary>
        Private getPymntDetailsForSrnOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getProposedCompanyGovDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getLLPForm8ContriDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getForeignCompanyDetailsNewOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getProposedCompanyNameWthROCCodeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCmpnyFinancialParametersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getLLPForm1ApplicantDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getChargeHolderWithEmailDtlsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getRecvrMangrDtlsForPANOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getBodyCorporatePartnersForm11OperationCompleted As System.Threading.SendOrPostCallback
        
        Private getChargeHolderDtlsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getForm1LLPSRNDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private get23CSRNNewDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getChrgHolderAddressWitCondOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getLLPForm25SRNDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAuthPersonForeignDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDirectorDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCompanyNameListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getReceiverManagerDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getChangedNameWithNameatIncorpOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getChargeIdDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getLLPForm11IndividualsDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCompanyNameAsStringOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCompanyDirectorDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDirectorNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getReceiverManagerBlockDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getSignatoryNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCompanyDetailsForCINOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDetailsOfPartnerDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getChangedNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getBankDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getForm32DINDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCINLLPINDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This field and the DIN11 variant below are distinct. Renaming or merging either would
        ''' break the pairing with its own event.
        ''' </summary>
        Private getDIRDetailsForDINOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDIRDetailsForDIN11OperationCompleted As System.Threading.SendOrPostCallback
        
        Private getFrgnLLPApplicantDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getLLPForm11DetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getChargeDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCLSSSRNDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDetailsOfBodyCorporateLLPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getRecvrMangrBlockDtlsForPANOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getChargeHolderBlockDtlsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getLLPForm8ApplicantDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDINDetailsNewOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCAODetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCompanySplitDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getChrgHolderDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAuthPersonIndianDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getForm1AddressDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAuthPersonForeignDetailsForCompanyOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getResolutionDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getForm1ADetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getRefundSRNDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getProposedCompanyDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCompanyDetailsForm2P6ForCINOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCompanyFullDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getSRNforForm2p2DetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getForm2P1DetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Stays True once a caller has chosen the credential setting, and False while that choice
        ''' was made here rather than by the caller. The Url setter reads it to decide whether it
        ''' may reset credentials on its own.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Assigning through Me.Url goes through the shadowed setter below, not straight to the
            ' base property. At this point the flag still has its default of False.
            Me.Url = My.MySettings.Default.BrireNex_BELLERA_PrefillServiceService
            ' A local file-system service address gets the current process's default credentials
            ' automatically, while any other address leaves credentials as the base class has
            ' them.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This assignment goes through the shadowed UseDefaultCredentials setter, and that
                ' setter sets the flag to True as a side effect.
                Me.UseDefaultCredentials = true
                ' This line must come after the assignment above. It undoes that side effect,
                ' marking the credential choice as automatic. If the two lines were reversed, the
                ' flag would stay True and later Url changes would never switch default
                ' credentials off.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local address nothing was chosen automatically, so later address
                ' changes are told to leave credentials alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base Url so every address change made through this type passes the
        ''' credential check below. Code that sets the address through a SoapHttpClientProtocol
        ''' reference bypasses this setter.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the current address is local, credentials were
                ' set automatically, and the new address is not local. For example, moving from a
                ' local service to a remote address with the flag False turns default credentials
                ' off. Moving remote to remote, or after a caller set credentials, changes
                ' nothing.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes to the base property directly, so the flag is left as it was and this
                    ' automatic reset does not count as the caller's own choice.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The base address is replaced only after the check, because the check has to
                ' compare the old address against the new value.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property so any assignment through this type can be recorded as a
        ''' deliberate caller choice.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The value passes straight through to the base class, and reading the property
                ' returns exactly what was stored there.
                MyBase.UseDefaultCredentials = value
                ' Once set, later Url changes stop turning default credentials off, even when the
                ' address moves from local to remote.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event getSecretaryNameCompleted As getSecretaryNameCompletedEventHandler
        
        '''<remarks/>
        Public Event getCompanyDetailsNewCompleted As getCompanyDetailsNewCompletedEventHandler
        
        '''<remarks/>
        Public Event getProposedCompanySplitDetailsCompleted As getProposedCompanySplitDetailsCompletedEventHandler
        
        '''<remarks/>
        Public Event getCmpnyDtlsFor1ASharedCapitalCompleted As getCmpnyDtlsFor1ASharedCapitalCompletedEventHandler
        
        '''<remarks/>
        Public Event getNameApprovalDetailsCompleted As getNameApprovalDetailsCompletedEventHandler
        
        '''<remarks/>
        Public Event getManagerNameCompleted As getManagerNameCompletedEventHandler
        
        '''<remarks/>
        Public Event getCompanyCinforForm1Completed As getCompanyCinforForm1CompletedEventHandler
        
        '''<remarks/>
        Public Event getLLPForm3DetailsCompleted As getLLPForm3DetailsCompletedEventHandler
        
        '''<remarks/>
        Public Event getCompanyDetailsCompleted As getCompanyDetailsCompletedEventHandler
        
        '''<remarks/>
        Public Event get23CSRNDetailsCompleted As get23CSRNDetailsCompletedEventHandler
        
        '''<remarks/>
        Public Event getStampDutyDtlsCompleted As getStampDutyDtlsCompletedEventHandler
        
        '''<remarks/>
        Public Event getSRNforForm1DetailsCompleted As getSRNforForm1DetailsCompletedEventHandler
        
        '''<remarks/>
        Public Event getCompanyDetailsGovPublicCompleted As getCompanyDetailsGovPublicCompletedEventHandler
        
        '''<remarks/>
        Public Event getSRNDetailsfor67Completed As getSRNDetailsfor67CompletedEventHandler
        
        '''<remarks/>
        Public Event getDIN3DetailsCompleted As getDIN3DetailsCompletedEventHandler
        
        '''<remarks/>
        Public Event getForm68CmpnyDetailsForSrnCompleted As getForm68CmpnyDetailsForSrnCompletedEventHandler
        
        '''<remarks/>
        Public Event getProposedCINAddressCompleted As getProposedCINAddressCompletedEventHandler
        
        '''<remarks/>
        Public Event getAuthPersonBlockDetailsCompleted As getAuthPersonBlockDetailsCompletedEventHandler
        
    End Class
    
End Namespace
