Option Strict Off
Option Explicit On

Namespace BELLERA
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getStmpWithDocDtlsCompletedEventHandler(ByVal sender As Object, ByVal e As getStmpWithDocDtlsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getCompanyCinfor1ACompletedEventHandler(ByVal sender As Object, ByVal e As getCompanyCinfor1ACompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getForeignCompanyDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getForeignCompanyDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getCompanyDetailsWithNameatIncorpCompletedEventHandler(ByVal sender As Object, ByVal e As getCompanyDetailsWithNameatIncorpCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getAmalgamatedCompanyDateCompletedEventHandler(ByVal sender As Object, ByVal e As getAmalgamatedCompanyDateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getProposedCompanyNameCompletedEventHandler(ByVal sender As Object, ByVal e As getProposedCompanyNameCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getPymntDetailsForSrnCompletedEventHandler(ByVal sender As Object, ByVal e As getPymntDetailsForSrnCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getProposedCompanyGovDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getProposedCompanyGovDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getLLPForm8ContriDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getLLPForm8ContriDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getForeignCompanyDetailsNewCompletedEventHandler(ByVal sender As Object, ByVal e As getForeignCompanyDetailsNewCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getProposedCompanyNameWthROCCodeCompletedEventHandler(ByVal sender As Object, ByVal e As getProposedCompanyNameWthROCCodeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getCmpnyFinancialParametersCompletedEventHandler(ByVal sender As Object, ByVal e As getCmpnyFinancialParametersCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getLLPForm1ApplicantDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getLLPForm1ApplicantDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getChargeHolderWithEmailDtlsCompletedEventHandler(ByVal sender As Object, ByVal e As getChargeHolderWithEmailDtlsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getRecvrMangrDtlsForPANCompletedEventHandler(ByVal sender As Object, ByVal e As getRecvrMangrDtlsForPANCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getBodyCorporatePartnersForm11CompletedEventHandler(ByVal sender As Object, ByVal e As getBodyCorporatePartnersForm11CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getChargeHolderDtlsCompletedEventHandler(ByVal sender As Object, ByVal e As getChargeHolderDtlsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getForm1LLPSRNDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getForm1LLPSRNDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub get23CSRNNewDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As get23CSRNNewDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getChrgHolderAddressWitCondCompletedEventHandler(ByVal sender As Object, ByVal e As getChrgHolderAddressWitCondCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getLLPForm25SRNDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getLLPForm25SRNDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getAuthPersonForeignDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getAuthPersonForeignDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getDirectorDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getDirectorDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getCompanyNameListCompletedEventHandler(ByVal sender As Object, ByVal e As getCompanyNameListCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getReceiverManagerDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getReceiverManagerDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getChangedNameWithNameatIncorpCompletedEventHandler(ByVal sender As Object, ByVal e As getChangedNameWithNameatIncorpCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getChargeIdDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getChargeIdDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getLLPForm11IndividualsDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getLLPForm11IndividualsDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getCompanyNameAsStringCompletedEventHandler(ByVal sender As Object, ByVal e As getCompanyNameAsStringCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getCompanyDirectorDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getCompanyDirectorDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getDirectorNameCompletedEventHandler(ByVal sender As Object, ByVal e As getDirectorNameCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getReceiverManagerBlockDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getReceiverManagerBlockDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getSignatoryNameCompletedEventHandler(ByVal sender As Object, ByVal e As getSignatoryNameCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getCompanyDetailsForCINCompletedEventHandler(ByVal sender As Object, ByVal e As getCompanyDetailsForCINCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getDetailsOfPartnerDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getDetailsOfPartnerDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getChangedNameCompletedEventHandler(ByVal sender As Object, ByVal e As getChangedNameCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getBankDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getBankDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getForm32DINDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getForm32DINDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getCINLLPINDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getCINLLPINDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getDIRDetailsForDINCompletedEventHandler(ByVal sender As Object, ByVal e As getDIRDetailsForDINCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getDIRDetailsForDIN11CompletedEventHandler(ByVal sender As Object, ByVal e As getDIRDetailsForDIN11CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getFrgnLLPApplicantDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getFrgnLLPApplicantDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getLLPForm11DetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getLLPForm11DetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getChargeDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getChargeDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getCLSSSRNDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getCLSSSRNDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getDetailsOfBodyCorporateLLPCompletedEventHandler(ByVal sender As Object, ByVal e As getDetailsOfBodyCorporateLLPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getRecvrMangrBlockDtlsForPANCompletedEventHandler(ByVal sender As Object, ByVal e As getRecvrMangrBlockDtlsForPANCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getChargeHolderBlockDtlsCompletedEventHandler(ByVal sender As Object, ByVal e As getChargeHolderBlockDtlsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getLLPForm8ApplicantDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getLLPForm8ApplicantDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getDINDetailsNewCompletedEventHandler(ByVal sender As Object, ByVal e As getDINDetailsNewCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getCAODetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getCAODetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getCompanySplitDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getCompanySplitDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getChrgHolderDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getChrgHolderDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getAuthPersonIndianDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getAuthPersonIndianDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getForm1AddressDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getForm1AddressDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getAuthPersonForeignDetailsForCompanyCompletedEventHandler(ByVal sender As Object, ByVal e As getAuthPersonForeignDetailsForCompanyCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getResolutionDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getResolutionDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getForm1ADetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getForm1ADetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getRefundSRNDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getRefundSRNDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getProposedCompanyDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getProposedCompanyDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getCompanyDetailsForm2P6ForCINCompletedEventHandler(ByVal sender As Object, ByVal e As getCompanyDetailsForm2P6ForCINCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getCompanyFullDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getCompanyFullDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getSRNforForm2p2DetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getSRNforForm2p2DetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getForm2P1DetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getForm2P1DetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getSecretaryNameCompletedEventHandler(ByVal sender As Object, ByVal e As getSecretaryNameCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getCompanyDetailsNewCompletedEventHandler(ByVal sender As Object, ByVal e As getCompanyDetailsNewCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getProposedCompanySplitDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getProposedCompanySplitDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getCmpnyDtlsFor1ASharedCapitalCompletedEventHandler(ByVal sender As Object, ByVal e As getCmpnyDtlsFor1ASharedCapitalCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getNameApprovalDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getNameApprovalDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getManagerNameCompletedEventHandler(ByVal sender As Object, ByVal e As getManagerNameCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getCompanyCinforForm1CompletedEventHandler(ByVal sender As Object, ByVal e As getCompanyCinforForm1CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getLLPForm3DetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getLLPForm3DetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getCompanyDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getCompanyDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub get23CSRNDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As get23CSRNDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getStampDutyDtlsCompletedEventHandler(ByVal sender As Object, ByVal e As getStampDutyDtlsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getSRNforForm1DetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getSRNforForm1DetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getCompanyDetailsGovPublicCompletedEventHandler(ByVal sender As Object, ByVal e As getCompanyDetailsGovPublicCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getSRNDetailsfor67CompletedEventHandler(ByVal sender As Object, ByVal e As getSRNDetailsfor67CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getDIN3DetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getDIN3DetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getForm68CmpnyDetailsForSrnCompletedEventHandler(ByVal sender As Object, ByVal e As getForm68CmpnyDetailsForSrnCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getProposedCINAddressCompletedEventHandler(ByVal sender As Object, ByVal e As getProposedCINAddressCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getAuthPersonBlockDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getAuthPersonBlockDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getNCAPrefillDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getNCAPrefillDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getNCAStampDutyPrefillDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getNCAStampDutyPrefillDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getCompanyDetailsWithFrm18FlagCompletedEventHandler(ByVal sender As Object, ByVal e As getCompanyDetailsWithFrm18FlagCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getCompanyDetailsNew_SCCompletedEventHandler(ByVal sender As Object, ByVal e As getCompanyDetailsNew_SCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getCompanyDetails_SCCompletedEventHandler(ByVal sender As Object, ByVal e As getCompanyDetails_SCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getCINLLPINDetails_SCCompletedEventHandler(ByVal sender As Object, ByVal e As getCINLLPINDetails_SCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getCompanyDetailsGovPublic_SCCompletedEventHandler(ByVal sender As Object, ByVal e As getCompanyDetailsGovPublic_SCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getCompanyDetailsForCIN_SCCompletedEventHandler(ByVal sender As Object, ByVal e As getCompanyDetailsForCIN_SCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getCompanyDetailsWithFrm18Flag_SCCompletedEventHandler(ByVal sender As Object, ByVal e As getCompanyDetailsWithFrm18Flag_SCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getDisqualifiedDINforCompany_SCCompletedEventHandler(ByVal sender As Object, ByVal e As getDisqualifiedDINforCompany_SCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getForm23CCRA2SRNDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getForm23CCRA2SRNDetailsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Delegate Sub getDetailsAOC4NonXbrlCompletedEventHandler(ByVal sender As Object, ByVal e As getDetailsAOC4NonXbrlCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getForm2P1DetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw values handed over when the call completes. Result reads only the element
        ''' at index 0, so any further elements are kept but never exposed by this class. The field
        ''' is set once, in the constructor, and nothing else writes to it. Assigning an array
        ''' stores a reference, not a copy, so whoever built the array still shares it. Changing
        ''' element 0 afterwards changes what Result returns.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Declared Friend, so only code in the same assembly can build these arguments; handlers
        ''' receive them ready-made as the e parameter of getForm2P1DetailsCompletedEventHandler.
        ''' The inputs split two ways: exception, cancelled and userState go to the base class,
        ''' which exposes them as Error, Cancelled and UserState, while results stays here for
        ''' Result. Nothing is checked at construction. For example, New(Nothing, someError, False,
        ''' token) builds fine, and reading Result then throws from the base check before the array
        ''' is touched.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Visual Basic requires the base constructor call to be the first statement. It fixes
            ' Error, Cancelled and UserState for the life of the object, and those are exactly the
            ' values RaiseExceptionIfNecessary later consults. userState passes through unchanged,
            ' so a handler can compare e.UserState with the token it supplied to tell which of
            ' several started calls this completion belongs to.
            MyBase.New(exception, cancelled, userState)
            ' Me. is required because the parameter has the same name as the field. Without it,
            ' both sides would refer to the parameter, the field would stay Nothing, and every
            ' later read of Result after a successful call would fail with a
            ' NullReferenceException.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Form2P1DtlsReturnDDto
            Get
                ' This guard runs on every read of Result, not once. If the base Error is set, it
                ' throws a TargetInvocationException whose InnerException is that error.
                ' Otherwise, if Cancelled is True, it throws an InvalidOperationException. Only
                ' when both are clear does control reach the array. A handler should therefore
                ' test e.Error and e.Cancelled first, or wrap the read in Try, since Result never
                ' returns a value after a failed or cancelled call. The call has no parentheses,
                ' which Visual Basic allows for a Sub without arguments.
                Me.RaiseExceptionIfNecessary
                ' Converts the first element to the expected return type. If results(0) holds a
                ' Form2P1DtlsReturnDDto, that same object is returned, with no copy made. If it
                ' holds Nothing, CType yields Nothing, so the handler gets Nothing rather than an
                ' exception. If it holds an object of an unrelated type, an InvalidCastException
                ' is thrown. An empty results array gives an IndexOutOfRangeException, and a
                ' results of Nothing gives a NullReferenceException. Repeated reads return the
                ' same instance.
                Return CType(Me.results(0),Form2P1DtlsReturnDDto)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getNCAPrefillDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Follows the same single-slot rule as the Form2P1 arguments above: only index 0 matters
        ''' to Result, and here it is expected to hold an ncaPrefillResponseDTO. The two classes
        ''' share no code beyond their common base class. Any change to how completion values are
        ''' stored or read therefore has to be made in both classes separately to keep them
        ''' consistent.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Reachable only from inside the assembly; a handler of type
        ''' getNCAPrefillDetailsCompletedEventHandler receives the finished object as e. No argument
        ''' is validated here. A completion built with a cancelled flag, an error, or a results
        ''' array that is Nothing still constructs successfully, and the problem surfaces only when
        ''' Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Hands the error, the cancellation flag and the caller's state object to
            ' AsyncCompletedEventArgs, which keeps them read-only. A handler can inspect e.Error,
            ' e.Cancelled and e.UserState freely, because reading those never throws, unlike
            ' reading Result.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the caller's array as given. Element 0 is neither converted nor checked here,
            ' so a wrong or missing value goes unnoticed until Result is read.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ncaPrefillResponseDTO
            Get
                ' Keeps the same ordering as the Form2P1 class: the error and cancellation checks
                ' come before indexing. A failed call therefore surfaces as its wrapped error,
                ' reachable through InnerException. It does not appear as an
                ' IndexOutOfRangeException or NullReferenceException from a results array that may
                ' be empty or Nothing. Removing this line would change which exception handlers
                ' see on failure. It would also let a cancelled call return whatever happens to
                ' sit in results(0).
                Me.RaiseExceptionIfNecessary
                ' Casts results(0) to ncaPrefillResponseDTO. A completion whose results is {dto}
                ' returns dto itself, and one whose results is {Nothing} returns Nothing. One
                ' whose first element is an object of an unrelated type throws
                ' InvalidCastException. A handler therefore still needs a Nothing check on the
                ' returned value, even after e.Error and e.Cancelled were both found clear.
                Return CType(Me.results(0),ncaPrefillResponseDTO)
            End Get
        End Property
    End Class
    
End Namespace
