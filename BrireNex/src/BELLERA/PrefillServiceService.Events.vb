Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BELLERA
    
    Partial Public Class PrefillServiceService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each lookup has its own completion event with its own delegate type, so a handler's
        ''' signature must match that operation's delegate. A handler attached to one event never
        ''' receives another lookup's result. In Visual Basic, raising an event with no attached
        ''' handler does nothing, so the caller must attach a handler before starting a lookup it
        ''' wants to act on.
        ''' </summary>
        Public Event getStmpWithDocDtlsCompleted As getStmpWithDocDtlsCompletedEventHandler
        
        ''' <summary>
        ''' Declared As a named delegate, so a handler must take (sender As Object, e As
        ''' getCompanyCinfor1ACompletedEventArgs). Attach it with AddHandler, or declare the proxy
        ''' WithEvents and use Handles. Several handlers may be attached to one event, and they are
        ''' called in the order they were added.
        ''' </summary>
        Public Event getCompanyCinfor1ACompleted As getCompanyCinfor1ACompletedEventHandler
        
        ''' <summary>
        ''' Its counterpart, getForeignCompanyDetailsNewCompleted further down, uses a different
        ''' delegate and arguments type, so code reading e.Result must use the type belonging to
        ''' this event.
        ''' </summary>
        Public Event getForeignCompanyDetailsCompleted As getForeignCompanyDetailsCompletedEventHandler
        
        Public Event getCompanyDetailsWithNameatIncorpCompleted As getCompanyDetailsWithNameatIncorpCompletedEventHandler
        
        Public Event getAmalgamatedCompanyDateCompleted As getAmalgamatedCompanyDateCompletedEventHandler
        
        Public Event getProposedCompanyNameCompleted As getProposedCompanyNameCompletedEventHandler
        
        ''' <summary>
        ''' A handler stays attached until RemoveHandler is called with an equal delegate. If a
        ''' handler is added again each time a screen opens and is never removed, it runs once per
        ''' addition when this event is raised.
        ''' </summary>
        Public Event getPymntDetailsForSrnCompleted As getPymntDetailsForSrnCompletedEventHandler
        
        Public Event getProposedCompanyGovDetailsCompleted As getProposedCompanyGovDetailsCompletedEventHandler
        
        Public Event getLLPForm8ContriDetailsCompleted As getLLPForm8ContriDetailsCompletedEventHandler
        
        ''' <summary>
        ''' This is separate from getForeignCompanyDetailsCompleted, so handling one of the two does
        ''' not cover the other.
        ''' </summary>
        Public Event getForeignCompanyDetailsNewCompleted As getForeignCompanyDetailsNewCompletedEventHandler
        
        ''' <summary>
        ''' This is separate from getProposedCompanyNameCompleted, so each needs its own handler.
        ''' </summary>
        Public Event getProposedCompanyNameWthROCCodeCompleted As getProposedCompanyNameWthROCCodeCompletedEventHandler
        
        Public Event getCmpnyFinancialParametersCompleted As getCmpnyFinancialParametersCompletedEventHandler
        
        Public Event getLLPForm1ApplicantDetailsCompleted As getLLPForm1ApplicantDetailsCompletedEventHandler
        
        Public Event getChargeHolderWithEmailDtlsCompleted As getChargeHolderWithEmailDtlsCompletedEventHandler
        
        Public Event getRecvrMangrDtlsForPANCompleted As getRecvrMangrDtlsForPANCompletedEventHandler
        
        Public Event getBodyCorporatePartnersForm11Completed As getBodyCorporatePartnersForm11CompletedEventHandler
        
        Public Event getChargeHolderDtlsCompleted As getChargeHolderDtlsCompletedEventHandler
        
        Public Event getForm1LLPSRNDetailsCompleted As getForm1LLPSRNDetailsCompletedEventHandler
        
        Public Event get23CSRNNewDetailsCompleted As get23CSRNNewDetailsCompletedEventHandler
        
        Public Event getChrgHolderAddressWitCondCompleted As getChrgHolderAddressWitCondCompletedEventHandler
        
        Public Event getLLPForm25SRNDetailsCompleted As getLLPForm25SRNDetailsCompletedEventHandler
        
        Public Event getAuthPersonForeignDetailsCompleted As getAuthPersonForeignDetailsCompletedEventHandler
        
        ''' <summary>
        ''' Handlers run synchronously on whichever thread raises the event. An exception thrown
        ''' inside one handler propagates back to the raiser and prevents any handlers attached
        ''' after it from running for that raise.
        ''' </summary>
        Public Event getDirectorDetailsCompleted As getDirectorDetailsCompletedEventHandler
        
        Public Event getCompanyNameListCompleted As getCompanyNameListCompletedEventHandler
        
        Public Event getReceiverManagerDetailsCompleted As getReceiverManagerDetailsCompletedEventHandler
        
        ''' <summary>
        ''' This is separate from getChangedNameCompleted, so a handler on either one does not fire
        ''' for the other.
        ''' </summary>
        Public Event getChangedNameWithNameatIncorpCompleted As getChangedNameWithNameatIncorpCompletedEventHandler
        
        Public Event getChargeIdDetailsCompleted As getChargeIdDetailsCompletedEventHandler
        
        Public Event getLLPForm11IndividualsDetailsCompleted As getLLPForm11IndividualsDetailsCompletedEventHandler
        
        Public Event getCompanyNameAsStringCompleted As getCompanyNameAsStringCompletedEventHandler
        
        Public Event getCompanyDirectorDetailsCompleted As getCompanyDirectorDetailsCompletedEventHandler
        
        Public Event getDirectorNameCompleted As getDirectorNameCompletedEventHandler
        
        Public Event getReceiverManagerBlockDetailsCompleted As getReceiverManagerBlockDetailsCompletedEventHandler
        
        Public Event getSignatoryNameCompleted As getSignatoryNameCompletedEventHandler
        
        Public Event getCompanyDetailsForCINCompleted As getCompanyDetailsForCINCompletedEventHandler
        
        Public Event getDetailsOfPartnerDetailsCompleted As getDetailsOfPartnerDetailsCompletedEventHandler
        
        Public Event getChangedNameCompleted As getChangedNameCompletedEventHandler
        
        Public Event getBankDetailsCompleted As getBankDetailsCompletedEventHandler
        
        Public Event getForm32DINDetailsCompleted As getForm32DINDetailsCompletedEventHandler
        
        ''' <summary>
        ''' Handlers receive getCINLLPINDetailsCompletedEventArgs. The delegate
        ''' getCINLLPINDetails_SCCompletedEventHandler uses a different arguments type, so a method
        ''' written for one signature does not match the other.
        ''' </summary>
        Public Event getCINLLPINDetailsCompleted As getCINLLPINDetailsCompletedEventHandler
        
        Public Event getDIRDetailsForDINCompleted As getDIRDetailsForDINCompletedEventHandler
        
        ''' <summary>
        ''' This is separate from getDIRDetailsForDINCompleted despite the similar name, so each
        ''' needs its own handler.
        ''' </summary>
        Public Event getDIRDetailsForDIN11Completed As getDIRDetailsForDIN11CompletedEventHandler
        
        Public Event getFrgnLLPApplicantDetailsCompleted As getFrgnLLPApplicantDetailsCompletedEventHandler
        
        Public Event getLLPForm11DetailsCompleted As getLLPForm11DetailsCompletedEventHandler
        
        Public Event getChargeDetailsCompleted As getChargeDetailsCompletedEventHandler
        
        Public Event getCLSSSRNDetailsCompleted As getCLSSSRNDetailsCompletedEventHandler
        
        Public Event getDetailsOfBodyCorporateLLPCompleted As getDetailsOfBodyCorporateLLPCompletedEventHandler
        
        ''' <summary>
        ''' The block variants (here and getChargeHolderBlockDtlsCompleted) are separate from the
        ''' non-block events and need their own handlers.
        ''' </summary>
        Public Event getRecvrMangrBlockDtlsForPANCompleted As getRecvrMangrBlockDtlsForPANCompletedEventHandler
        
        ''' <summary>
        ''' Handlers receive getChargeHolderBlockDtlsCompletedEventArgs. This type differs from the
        ''' arguments of getChargeHolderDtlsCompleted and getChargeHolderWithEmailDtlsCompleted, so
        ''' a shared handler method cannot be typed for all three.
        ''' </summary>
        Public Event getChargeHolderBlockDtlsCompleted As getChargeHolderBlockDtlsCompletedEventHandler
        
        Public Event getLLPForm8ApplicantDetailsCompleted As getLLPForm8ApplicantDetailsCompletedEventHandler
        
        ''' <summary>
        ''' Handlers receive getDINDetailsNewCompletedEventArgs. This is not interchangeable with
        ''' the arguments of getDIRDetailsForDINCompleted or getForm32DINDetailsCompleted, even
        ''' though all three relate to DIN lookups by name.
        ''' </summary>
        Public Event getDINDetailsNewCompleted As getDINDetailsNewCompletedEventHandler
        
        Public Event getCAODetailsCompleted As getCAODetailsCompletedEventHandler
        
        Public Event getCompanySplitDetailsCompleted As getCompanySplitDetailsCompletedEventHandler
        
        Public Event getChrgHolderDetailsCompleted As getChrgHolderDetailsCompletedEventHandler
        
        Public Event getAuthPersonIndianDetailsCompleted As getAuthPersonIndianDetailsCompletedEventHandler
        
        Public Event getForm1AddressDetailsCompleted As getForm1AddressDetailsCompletedEventHandler
        
        Public Event getAuthPersonForeignDetailsForCompanyCompleted As getAuthPersonForeignDetailsForCompanyCompletedEventHandler
        
        Public Event getResolutionDetailsCompleted As getResolutionDetailsCompletedEventHandler
        
        Public Event getForm1ADetailsCompleted As getForm1ADetailsCompletedEventHandler
        
        Public Event getRefundSRNDetailsCompleted As getRefundSRNDetailsCompletedEventHandler
        
        Public Event getProposedCompanyDetailsCompleted As getProposedCompanyDetailsCompletedEventHandler
        
        Public Event getCompanyDetailsForm2P6ForCINCompleted As getCompanyDetailsForm2P6ForCINCompletedEventHandler
        
        ''' <summary>
        ''' Handlers receive getCompanyFullDetailsCompletedEventArgs.
        ''' getCompanyDetailsForCINCompleted and getCompanyDetailsForm2P6ForCINCompleted each carry
        ''' their own arguments type, so each needs a method with the matching signature.
        ''' </summary>
        Public Event getCompanyFullDetailsCompleted As getCompanyFullDetailsCompletedEventHandler
        
        Public Event getSRNforForm2p2DetailsCompleted As getSRNforForm2p2DetailsCompletedEventHandler
        
        ''' <summary>
        ''' Handlers receive getForm2P1DetailsCompletedEventArgs, whose Result is a
        ''' Form2P1DtlsReturnDDto taken from the first completion value. Reading Result throws when
        ''' e.Error is set or e.Cancelled is True, so a handler should check those two first. Visual
        ''' Basic relaxed delegate conversion also accepts a handler declared with e As
        ''' AsyncCompletedEventArgs, but that handler then needs a cast to reach Result.
        ''' </summary>
        Public Event getForm2P1DetailsCompleted As getForm2P1DetailsCompletedEventHandler
        
    End Class
    
End Namespace
