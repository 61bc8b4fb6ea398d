' Wraps the outcome of single asynchronous web-service calls so that a completion handler can read
' a strongly typed answer. Each class pairs an untyped results array with the error, the
' cancellation flag and the caller state kept by AsyncCompletedEventArgs. Its Result property
' turns element 0 of that array into one specific return type. Reading Result first calls
' RaiseExceptionIfNecessary, so a handler must check Error and Cancelled, or be ready to catch,
' before it touches the data. Instances can be built only inside this assembly, through Friend
' constructors, and each keeps the array it is given by reference, so whoever builds it decides
' what element 0 holds.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BELLERA
    
    ''' <summary>
    ''' Completion data for getDIRDetailsForDIN; element 0 of the results array must be a
    ''' DirectorDetailsForDINReturnDDTO or Nothing. DebuggerStepThrough makes the debugger step over
    ''' the constructor and Result instead of stopping inside them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDIRDetailsForDINCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw answer values as given. Only index 0 is ever read. The field refers to the
        ''' caller's own array rather than a copy, so a later change to that array shows up in
        ''' Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend means only code in this assembly can build the object. No argument is checked
        ''' here: a Nothing or empty results array is accepted and fails only later, when Result
        ''' indexes it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores exception, cancelled and userState and exposes them as Error,
            ' Cancelled and UserState. Result depends on the first two through
            ' RaiseExceptionIfNecessary.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Each read repeats the check and the cast, because nothing is cached between reads.
        ''' </summary>
        Public ReadOnly Property Result() As DirectorDetailsForDINReturnDDTO
            Get
                ' Throws before any data is touched. A non-null Error is rethrown wrapped in
                ' TargetInvocationException; otherwise Cancelled = True raises
                ' InvalidOperationException. Error is tested first, so a call that both failed and
                ' was cancelled reports the failure.
                Me.RaiseExceptionIfNecessary
                ' Example: results = {dto} with no error and not cancelled returns dto, and
                ' results = {Nothing} returns Nothing. A zero-length array raises
                ' IndexOutOfRangeException, a Nothing array raises NullReferenceException, and an
                ' element of another class raises InvalidCastException.
                Return CType(Me.results(0),DirectorDetailsForDINReturnDDTO)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getDIRDetailsForDIN11. It has the same result type as the
    ''' getDIRDetailsForDIN class but remains a separate type, so a method that takes one of the two
    ''' classes cannot be passed the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDIRDetailsForDIN11CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Storing the array is the whole of this constructor's own work; the base call above
            ' has already recorded the error and cancellation state that Result will check.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DirectorDetailsForDINReturnDDTO
            Get
                Me.RaiseExceptionIfNecessary
                ' The CType makes the conversion from Object explicit. Under Option Strict Off an
                ' implicit conversion at the Return would also compile, and it would fail in the
                ' same way on a wrong element type.
                Return CType(Me.results(0),DirectorDetailsForDINReturnDDTO)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getFrgnLLPApplicantDetails; element 0 is cast to
    ''' FrgnLLPApplicantDtlsReturnDDto when Result is read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getFrgnLLPApplicantDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As FrgnLLPApplicantDtlsReturnDDto
            Get
                ' A cancelled call throws here even when results already holds a usable object, so
                ' a caller that wants partial data cannot get it through Result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),FrgnLLPApplicantDtlsReturnDDto)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getLLPForm11Details, whose Result yields an LLPForm11ReturnDDto.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getLLPForm11DetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' When the array holds more than one element, the rest are kept but never exposed:
            ' results = {a, b} makes Result return a.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As LLPForm11ReturnDDto
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),LLPForm11ReturnDDto)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getChargeDetails, whose Result yields a ChargeReturnDDto.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getChargeDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' userState is passed through untouched to the base class. It lets the receiver match this
        ''' completion to the call that started it, because the results array carries no identifying
        ''' data of its own.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ChargeReturnDDto
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ChargeReturnDDto)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getCLSSSRNDetails, whose Result yields a ClssSrnReturnDDto.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getCLSSSRNDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ClssSrnReturnDDto
            Get
                ' With Error set, TargetInvocationException carries the original exception as
                ' InnerException. Handlers that log failures should read InnerException, or read
                ' Error directly without touching Result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ClssSrnReturnDDto)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getDetailsOfBodyCorporateLLP, whose Result yields a
    ''' DetailsOfBodyCorporateLLPReturnDDto.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDetailsOfBodyCorporateLLPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DetailsOfBodyCorporateLLPReturnDDto
            Get
                Me.RaiseExceptionIfNecessary
                ' A successful call whose answer was Nothing gives Nothing here without any
                ' exception, so callers must null-check the returned object separately from
                ' checking Error.
                Return CType(Me.results(0),DetailsOfBodyCorporateLLPReturnDDto)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getRecvrMangrBlockDtlsForPAN, whose Result yields a
    ''' ReceiverManagerBlockReturnDDto.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getRecvrMangrBlockDtlsForPANCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private with no setter, so the array reference is fixed once the constructor has run.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ReceiverManagerBlockReturnDDto
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ReceiverManagerBlockReturnDDto)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getChargeHolderBlockDtls; its Result type CompanyBlockReturnDDto differs
    ''' from the one used by getChrgHolderDetails further down.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getChargeHolderBlockDtlsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CompanyBlockReturnDDto
            Get
                ' Reading Result twice on a failed call throws twice; the check runs again on
                ' every access.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CompanyBlockReturnDDto)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getLLPForm8ApplicantDetails, whose Result yields an
    ''' LLPForm8ApplicantDetailsReturnDDto.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getLLPForm8ApplicantDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' A results array built with a different element type, such as a ChargeReturnDDto in
            ' slot 0, is accepted here and fails only when Result casts it.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As LLPForm8ApplicantDetailsReturnDDto
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),LLPForm8ApplicantDetailsReturnDDto)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getDINDetailsNew, whose Result yields a DINDtlsNewReturnDDto.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDINDetailsNewCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DINDtlsNewReturnDDto
            Get
                ' Being the first statement, this check guarantees that the cast below runs only
                ' for a completed, uncancelled, error-free call.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DINDtlsNewReturnDDto)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getCAODetails, whose Result yields a CAOBlockReturnDDto.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getCAODetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The constructor cannot run with a Nothing exception and Cancelled = False yet leave
            ' results unset, because every argument is stored as given; a successful completion
            ' therefore needs a non-empty array from its creator.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CAOBlockReturnDDto
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CAOBlockReturnDDto)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getCompanySplitDetails, whose Result yields a CompanyReturnDDto.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getCompanySplitDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CompanyReturnDDto
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {CompanyReturnDDto instance}, Error Nothing, Cancelled False
                ' returns that same instance, not a copy, so edits made through Result affect the
                ' object held in the array.
                Return CType(Me.results(0),CompanyReturnDDto)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getChrgHolderDetails, whose Result yields a ChrgHolderReturnDDto.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getChrgHolderDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ChrgHolderReturnDDto
            Get
                ' Error and Cancelled stay readable without throwing; only Result enforces the
                ' check, so testing those two first avoids using exceptions for flow.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ChrgHolderReturnDDto)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getAuthPersonIndianDetails. Its result type AuthorisedPersonsReturnDDto
    ''' is shared with getAuthPersonForeignDetailsForCompany, so the returned object alone does not
    ''' tell which call produced it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getAuthPersonIndianDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As AuthorisedPersonsReturnDDto
            Get
                Me.RaiseExceptionIfNecessary
                ' An element of a class derived from AuthorisedPersonsReturnDDto also passes this
                ' cast, since CType to a class type accepts subtypes.
                Return CType(Me.results(0),AuthorisedPersonsReturnDDto)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getForm1AddressDetails, whose Result yields a
    ''' CompanyBlockReturnAddressDtls.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getForm1AddressDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is kept as passed, so a caller that reuses one array for several
            ' completions would see every instance return the latest element 0.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CompanyBlockReturnAddressDtls
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CompanyBlockReturnAddressDtls)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getAuthPersonForeignDetailsForCompany, with the same
    ''' AuthorisedPersonsReturnDDto result as the Indian-details class above. UserState or the
    ''' specific event args type distinguishes the two.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getAuthPersonForeignDetailsForCompanyCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As AuthorisedPersonsReturnDDto
            Get
                ' The same check as in every other class here: Error is tested before Cancelled,
                ' and nothing is returned until both are clear.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AuthorisedPersonsReturnDDto)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getResolutionDetails, whose Result yields a ResolutionReturnDDto.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getResolutionDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ResolutionReturnDDto
            Get
                Me.RaiseExceptionIfNecessary
                ' Only index 0 is consulted; an answer that needs several values would have to be
                ' packed into this one ResolutionReturnDDto object.
                Return CType(Me.results(0),ResolutionReturnDDto)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getForm1ADetails, whose Result yields a Form1ADtlsReturnDDto.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getForm1ADetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The base constructor has already run by this point, so Error, Cancelled and
            ' UserState are valid even while results is being assigned.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Form1ADtlsReturnDDto
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Form1ADtlsReturnDDto)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getRefundSRNDetails, whose Result yields a RefundSrnReturnDDto.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getRefundSRNDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As RefundSrnReturnDDto
            Get
                ' Cancelled = True with Error Nothing raises InvalidOperationException here, which
                ' handlers can tell apart from a failed call by its type.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),RefundSrnReturnDDto)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getProposedCompanyDetails, whose Result yields a
    ''' ProposedCompanyReturnDDto.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getProposedCompanyDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Nothing here is validated against the declared Result type; the pairing of array
            ' content with this class is kept only by whoever constructs it.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As ProposedCompanyReturnDDto
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ProposedCompanyReturnDDto)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getCompanyDetailsForm2P6ForCIN, whose Result yields a
    ''' CompanyDetailsForm2P6ForCINReturnDDTO.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getCompanyDetailsForm2P6ForCINCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CompanyDetailsForm2P6ForCINReturnDDTO
            Get
                Me.RaiseExceptionIfNecessary
                ' The returned object is whatever sits in slot 0 at the moment of the read, since
                ' the array is shared rather than snapshotted.
                Return CType(Me.results(0),CompanyDetailsForm2P6ForCINReturnDDTO)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getCompanyFullDetails, whose Result yields a
    ''' CompanyBlockReturnWithNomineeNameDDto.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getCompanyFullDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Like every constructor in this namespace, this one is Friend. Code outside the
            ' assembly can receive these objects but cannot fabricate a completion.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CompanyBlockReturnWithNomineeNameDDto
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CompanyBlockReturnWithNomineeNameDDto)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getSRNforForm2p2Details, whose Result yields an
    ''' SRNdetailsforForm2p2ReturnDDto.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getSRNforForm2p2DetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As SRNdetailsforForm2p2ReturnDDto
            Get
                ' An exception thrown here escapes the handler that reads Result unless that
                ' handler catches it.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SRNdetailsforForm2p2ReturnDDto)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getCompanyDetailsWithFrm18Flag; its CompanyWithFrm18FlagReturnDDto
    ''' differs from the CompanyWithFrm18FlagSCReturnDDto used by the _SC variant below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getCompanyDetailsWithFrm18FlagCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CompanyWithFrm18FlagReturnDDto
            Get
                Me.RaiseExceptionIfNecessary
                ' A CompanyWithFrm18FlagSCReturnDDto in slot 0 fails this cast unless that class
                ' derives from CompanyWithFrm18FlagReturnDDto, which is not shown here.
                Return CType(Me.results(0),CompanyWithFrm18FlagReturnDDto)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getCompanyDetailsNew_SC. Its CompanyBlockReturnWithEmailSCDDto result is
    ''' also used by getCompanyDetailsGovPublic_SC.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getCompanyDetailsNew_SCCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The results array is assigned after the base call, and no code between the two steps
            ' reads it.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CompanyBlockReturnWithEmailSCDDto
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CompanyBlockReturnWithEmailSCDDto)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getCompanyDetails_SC, whose Result yields a CompanyBlockReturnSCDDto;
    ''' the result type is distinct from the WithEmail type of the New_SC class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getCompanyDetails_SCCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CompanyBlockReturnSCDDto
            Get
                ' With Error Nothing and Cancelled False this returns normally, and the cast below
                ' becomes the only remaining source of an exception.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CompanyBlockReturnSCDDto)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getCINLLPINDetails_SC, whose Result yields an
    ''' LLPCINLLPINDetailsReturnSCDDto.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getCINLLPINDetails_SCCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' results = Nothing is stored without complaint; Result then throws
            ' NullReferenceException, but only on a call with no error and no cancellation.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As LLPCINLLPINDetailsReturnSCDDto
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),LLPCINLLPINDetailsReturnSCDDto)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getCompanyDetailsGovPublic_SC. Its result type matches
    ''' getCompanyDetailsNew_SC, so code that handles that type can serve both once Result has been
    ''' read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getCompanyDetailsGovPublic_SCCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CompanyBlockReturnWithEmailSCDDto
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {x} with Cancelled True and Error Nothing never reaches this
                ' line; InvalidOperationException is raised first, and x stays unread.
                Return CType(Me.results(0),CompanyBlockReturnWithEmailSCDDto)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getCompanyDetailsForCIN_SC, whose Result yields a
    ''' CompanyDetailsForCINSCReturnDDTO.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getCompanyDetailsForCIN_SCCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Assigning the field is the constructor's last step; after it, no member changes
            ' state, so the object is read-only from then on.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CompanyDetailsForCINSCReturnDDTO
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CompanyDetailsForCINSCReturnDDTO)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getCompanyDetailsWithFrm18Flag_SC, whose Result yields a
    ''' CompanyWithFrm18FlagSCReturnDDto.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getCompanyDetailsWithFrm18Flag_SCCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CompanyWithFrm18FlagSCReturnDDto
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 converts to Nothing without error, so an empty answer and a
                ' missing answer look the same to the caller.
                Return CType(Me.results(0),CompanyWithFrm18FlagSCReturnDDto)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getDisqualifiedDINforCompany_SC, whose Result yields a
    ''' DirectorsAssociatedWithCINSCDDto.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDisqualifiedDINforCompany_SCCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As DirectorsAssociatedWithCINSCDDto
            Get
                ' A handler that reads Result in a Try block should catch both
                ' TargetInvocationException and InvalidOperationException to cover failure and
                ' cancellation.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DirectorsAssociatedWithCINSCDDto)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getForm23CCRA2SRNDetails, whose Result yields a
    ''' Form23CCRA2SRNDetailsDDto.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getForm23CCRA2SRNDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The exception argument may carry any exception type; it is kept as given and
            ' surfaces later, wrapped, through Result.
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Form23CCRA2SRNDetailsDDto
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Form23CCRA2SRNDetailsDDto)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion data for getDetailsAOC4NonXbrl, whose Result yields a
    ''' DtlsOfAOC4NonXbrlReturnDDto.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDetailsAOC4NonXbrlCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Read-only and parameterless like every Result here; it is declared ReadOnly because the
        ''' answer comes only from the constructor's array.
        ''' </summary>
        Public ReadOnly Property Result() As DtlsOfAOC4NonXbrlReturnDDto
            Get
                Me.RaiseExceptionIfNecessary
                ' A successful call returns the DtlsOfAOC4NonXbrlReturnDDto in slot 0 as-is; an
                ' empty array, a wrong element type or a missing array fails here with the same
                ' exceptions described for the first class.
                Return CType(Me.results(0),DtlsOfAOC4NonXbrlReturnDDto)
            End Get
        End Property
    End Class
End Namespace
