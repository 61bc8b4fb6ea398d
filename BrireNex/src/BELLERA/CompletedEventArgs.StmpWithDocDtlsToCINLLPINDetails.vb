' Each class here carries the outcome of one asynchronous call to a completion handler, and each
' call has its own reply type. Every class keeps the raw reply as an object array. It passes the
' exception, the cancellation flag and the caller's token to AsyncCompletedEventArgs, which
' exposes them as Error, Cancelled and UserState. Reading Result first asks the base class to
' throw if the call failed or was cancelled, and only then casts element 0 of the array to the
' reply type. A handler should therefore check Error and Cancelled before it reads Result. The
' classes share no state, and each instance holds only what its own constructor received.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace BELLERA
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getStmpWithDocDtlsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply exactly as the constructor received it. Only element 0 is ever read, so
        ''' any further elements are ignored by this class.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in the same assembly can build these arguments. Nothing here checks
        ''' results, so a Nothing or empty array is accepted and fails only later, when Result is
        ''' read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps exception, cancelled and userState and serves them through
            ' Error, Cancelled and UserState, which the status check in Result relies on.
            MyBase.New(exception, cancelled, userState)
            ' Stores the array reference itself rather than a copy, so a later change to an
            ' element of the caller's array shows through Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As StmpWithDocReturnDDto
            Get
                ' Throws a TargetInvocationException wrapping Error when the call failed, or an
                ' InvalidOperationException when Cancelled is True, so a failed or cancelled call
                ' never yields a reply.
                Me.RaiseExceptionIfNecessary
                ' With results = {dto} this returns dto, and with {Nothing} it returns Nothing. An
                ' empty array throws IndexOutOfRangeException, and an element of another type
                ' throws InvalidCastException.
                Return CType(Me.results(0),StmpWithDocReturnDDto)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getCompanyCinfor1ACompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Built the same way as the other completion classes: the three status values go to the
        ''' base class and the reply array is kept here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CompanyBlockReturnName1AtDDto
            Get
                ' This check runs before the array is touched, so a cancelled call throws even if
                ' results holds a value.
                Me.RaiseExceptionIfNecessary
                ' Casts the first element to CompanyBlockReturnName1AtDDto on every read instead
                ' of caching it.
                Return CType(Me.results(0),CompanyBlockReturnName1AtDDto)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getForeignCompanyDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array for this call. Result expects its element 0 to be a CompanyBlockReturnDDto.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CompanyBlockReturnDDto
            Get
                ' When the call failed, this stops with the stored Error wrapped in a
                ' TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' A wrong element type shows up here as InvalidCastException, not when the
                ' instance is built.
                Return CType(Me.results(0),CompanyBlockReturnDDto)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getCompanyDetailsWithNameatIncorpCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Accepts results without validation. Failure and cancellation arrive separately through
        ''' exception and cancelled.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CompanyBlockReturnWithNameAtIncorpDDto
            Get
                ' Result cannot be used after a failed call; read Error instead to get the cause
                ' without an exception.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as CompanyBlockReturnWithNameAtIncorpDDto, or Nothing when
                ' that element is Nothing.
                Return CType(Me.results(0),CompanyBlockReturnWithNameAtIncorpDDto)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getAmalgamatedCompanyDateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' userState is passed on unchanged, so a handler can match this completion to the call
        ''' that started it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As AmalgamatedCompanyBlockReturnDDto
            Get
                ' If Cancelled is True, this throws InvalidOperationException before any cast is
                ' tried.
                Me.RaiseExceptionIfNecessary
                ' Reads only index 0, so a zero-length array throws IndexOutOfRangeException here.
                Return CType(Me.results(0),AmalgamatedCompanyBlockReturnDDto)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getProposedCompanyNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same pattern as above, but the reply is plain text rather than a reply object.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Guards the text reply the same way: a failed or cancelled call throws instead of
                ' returning a string.
                Me.RaiseExceptionIfNecessary
                ' Under Option Strict Off, CType to String converts the element. A boxed number
                ' comes back as its text, and a Nothing element comes back as Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getPymntDetailsForSrnCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Private, so callers reach the reply only through Result and its status check.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As PymntDetailForSrnReturnDDto
            Get
                ' A failed or cancelled call throws here, before the reply is read.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to PymntDetailForSrnReturnDDto. A Nothing element gives Nothing,
                ' not an exception.
                Return CType(Me.results(0),PymntDetailForSrnReturnDDto)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getProposedCompanyGovDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' exception is Nothing for a successful call. Error then stays Nothing and Result can be
        ''' read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As PrpsdCmpnyReturnGovPubDDto
            Get
                ' The status check comes first, so Error and Cancelled decide whether the cast
                ' below is reached at all.
                Me.RaiseExceptionIfNecessary
                ' Returns the PrpsdCmpnyReturnGovPubDDto in slot 0. Repeated reads return the same
                ' object as long as the array is unchanged.
                Return CType(Me.results(0),PrpsdCmpnyReturnGovPubDDto)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getLLPForm8ContriDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array as given. A Nothing array is accepted here and causes a
        ''' NullReferenceException on the first read of Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LLPForm8ContriDetailsReturnDDto
            Get
                ' Runs before the cast, so the caller sees the call's own failure rather than an
                ' index or cast error from an empty reply.
                Me.RaiseExceptionIfNecessary
                ' For example, results = {x} with x a LLPForm8ContriDetailsReturnDDto returns x.
                Return CType(Me.results(0),LLPForm8ContriDetailsReturnDDto)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getForeignCompanyDetailsNewCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Nothing in the constructor reads the reply, so building the arguments cannot fail on a
        ''' bad reply.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CompanyBlockReturnWithEmailDDto
            Get
                ' After a failure, a handler gets the cause from Error without this exception;
                ' reading Result rethrows it wrapped.
                Me.RaiseExceptionIfNecessary
                ' CompanyBlockReturnWithEmailDDto is also the reply type of
                ' getChargeHolderWithEmailDtlsCompletedEventArgs, so code that reads this type
                ' serves both calls.
                Return CType(Me.results(0),CompanyBlockReturnWithEmailDDto)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getProposedCompanyNameWthROCCodeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The reply array and the three status values are stored once and never changed by this
        ''' class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ProposedCompanyWithRocCodeReturnDDto
            Get
                ' Throws on failure or cancellation, so the value below is read only for a
                ' completed call.
                Me.RaiseExceptionIfNecessary
                ' Casts slot 0 to ProposedCompanyWithRocCodeReturnDDto. Any other element type
                ' throws InvalidCastException.
                Return CType(Me.results(0),ProposedCompanyWithRocCodeReturnDDto)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getCmpnyFinancialParametersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' exception, cancelled and userState go straight to the base class, and this class keeps
        ''' no copy of them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As FinancialParameterReturnDDto
            Get
                ' If both Error is set and results is empty, this throws first, so the index error
                ' below is never seen.
                Me.RaiseExceptionIfNecessary
                ' Returns the FinancialParameterReturnDDto from element 0, or Nothing if that
                ' element is Nothing.
                Return CType(Me.results(0),FinancialParameterReturnDDto)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getLLPForm1ApplicantDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Accepts any results array, including Nothing, and leaves every check to Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LLPForm1ApplicantDetailsReturnDDto
            Get
                ' A cancelled call ends here with InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to LLPForm1ApplicantDetailsReturnDDto each time the property is
                ' read.
                Return CType(Me.results(0),LLPForm1ApplicantDetailsReturnDDto)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getChargeHolderWithEmailDtlsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same construction as getForeignCompanyDetailsNewCompletedEventArgs, which has the same
        ''' reply type.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CompanyBlockReturnWithEmailDDto
            Get
                ' The same status check as every Result here: failure or cancellation throws.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as CompanyBlockReturnWithEmailDDto, the type shared with
                ' getForeignCompanyDetailsNewCompletedEventArgs.
                Return CType(Me.results(0),CompanyBlockReturnWithEmailDDto)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getRecvrMangrDtlsForPANCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the array reference. The base class holds the status values that Result checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReceiverManagerReturnDDto
            Get
                ' Throws before reading the reply when the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' ReceiverManagerReturnDDto is also returned by
                ' getReceiverManagerDetailsCompletedEventArgs, so both completions give the same
                ' reply shape.
                Return CType(Me.results(0),ReceiverManagerReturnDDto)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getBodyCorporatePartnersForm11CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' No argument is checked here, and a bad reply shows up only when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BodyCorporateLLPForm11ReturnDDto
            Get
                ' A failed call ends here with TargetInvocationException, whose inner exception is
                ' the stored Error.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to BodyCorporateLLPForm11ReturnDDto, and elements after it are
                ' never read.
                Return CType(Me.results(0),BodyCorporateLLPForm11ReturnDDto)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getChargeHolderDtlsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the reply array for Result. Error, Cancelled and UserState come from the base
        ''' class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CompanyReturnDDto
            Get
                ' The status check comes before the cast, so a failed call never reaches the
                ' array.
                Me.RaiseExceptionIfNecessary
                ' Returns the CompanyReturnDDto in slot 0. An empty array throws
                ' IndexOutOfRangeException.
                Return CType(Me.results(0),CompanyReturnDDto)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getForm1LLPSRNDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The constructor does no work beyond storing, so it cannot throw on a bad reply.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LLPForm1SrnReturnDDto
            Get
                ' Cancelled or failed calls throw here instead of returning a reply.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to LLPForm1SrnReturnDDto. A Nothing element is returned as
                ' Nothing.
                Return CType(Me.results(0),LLPForm1SrnReturnDDto)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class get23CSRNNewDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same pattern: status values go to the base class and the reply array stays here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Form23CSrnNewReturnDDto
            Get
                ' On failure, the cause is available as the inner exception of what this throws.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as Form23CSrnNewReturnDDto. A mismatched type throws
                ' InvalidCastException.
                Return CType(Me.results(0),Form23CSrnNewReturnDDto)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getChrgHolderAddressWitCondCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Takes the reply array as given, without checking its length.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ChrgHolderReturnDDto
            Get
                ' Throws when Error is set or Cancelled is True, before the reply is touched.
                Me.RaiseExceptionIfNecessary
                ' Casts slot 0 to ChrgHolderReturnDDto on each read.
                Return CType(Me.results(0),ChrgHolderReturnDDto)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getLLPForm25SRNDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the reply for Result and hands the status values to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LLPForm25SRNDetailsReturnDDto
            Get
                ' The status check blocks access to the reply after a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as LLPForm25SRNDetailsReturnDDto, or Nothing when that element
                ' is Nothing.
                Return CType(Me.results(0),LLPForm25SRNDetailsReturnDDto)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getAuthPersonForeignDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Accepts results unchecked, and Result is where an empty or missing array fails.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As AuthorisedPersonsReturnDDto
            Get
                ' Throws InvalidOperationException for a cancelled call and
                ' TargetInvocationException for a failed one.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to AuthorisedPersonsReturnDDto.
                Return CType(Me.results(0),AuthorisedPersonsReturnDDto)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDirectorDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The three status arguments go to the base class in the order it expects: exception,
        ''' cancelled, userState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DirectorReturnDDto
            Get
                ' No reply is returned after a failure or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Returns the DirectorReturnDDto in slot 0. An empty array throws
                ' IndexOutOfRangeException.
                Return CType(Me.results(0),DirectorReturnDDto)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Class getCompanyNameListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the reply array. Here element 0 should hold the whole list, not one name per
        ''' element.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String()
            Get
                ' The status check runs first, so a cancelled call throws rather than returning a
                ' list.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to a String array as a whole. With results = {arr}, Result
                ' returns arr, and elements of results after index 0 are not added to the list.
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getReceiverManagerDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same construction as getRecvrMangrDtlsForPANCompletedEventArgs, which has the same reply
        ''' type.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReceiverManagerReturnDDto
            Get
                ' Throws on failure or cancellation before the reply is read.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as ReceiverManagerReturnDDto, the type shared with
                ' getRecvrMangrDtlsForPANCompletedEventArgs.
                Return CType(Me.results(0),ReceiverManagerReturnDDto)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getChangedNameWithNameatIncorpCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The reply array is stored by reference and never checked here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CompanyNameChangeBlockReturnatIncorpDto
            Get
                ' Failed or cancelled calls throw here rather than returning a reply.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to CompanyNameChangeBlockReturnatIncorpDto. A wrong type throws
                ' InvalidCastException.
                Return CType(Me.results(0),CompanyNameChangeBlockReturnatIncorpDto)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getChargeIdDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Construction only stores; all checks happen when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ChargeIdDetailsReturnDDto
            Get
                ' Ensures Error is Nothing and Cancelled is False before the reply is read.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as ChargeIdDetailsReturnDDto, or Nothing when that element is
                ' Nothing.
                Return CType(Me.results(0),ChargeIdDetailsReturnDDto)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getLLPForm11IndividualsDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the reply array and passes the status values to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LLPForm11IndividualsDetailsReturnDDto
            Get
                ' The status check comes first, so an empty reply from a failed call still reports
                ' the failure.
                Me.RaiseExceptionIfNecessary
                ' Casts slot 0 to LLPForm11IndividualsDetailsReturnDDto.
                Return CType(Me.results(0),LLPForm11IndividualsDetailsReturnDDto)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getCompanyNameAsStringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same pattern for a reply that is a single string.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws for a failed or cancelled call instead of returning text.
                Me.RaiseExceptionIfNecessary
                ' CType converts element 0 to String, and a Nothing element gives Nothing rather
                ' than an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getCompanyDirectorDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Keeps the reply array. The base class keeps Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DirectorListReturnDDto
            Get
                ' A failed call throws here, with the stored Error as the inner exception.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 as DirectorListReturnDDto. An empty array throws
                ' IndexOutOfRangeException.
                Return CType(Me.results(0),DirectorListReturnDDto)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getDirectorNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Another string reply, stored the same way as the others.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Cancelled or failed calls throw before the conversion below.
                Me.RaiseExceptionIfNecessary
                ' Converts element 0 to String under Option Strict Off, so a boxed number becomes
                ' its text.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getReceiverManagerBlockDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array without checks, and Result decides whether it is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As ReceiverManagerBlockReturnDDto
            Get
                ' Throws on failure or cancellation, so the cast is reached only for a completed
                ' call.
                Me.RaiseExceptionIfNecessary
                ' Casts slot 0 to ReceiverManagerBlockReturnDDto on each read.
                Return CType(Me.results(0),ReceiverManagerBlockReturnDDto)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Class getSignatoryNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' String reply: the array holds the text at index 0.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The status check comes before the text is read.
                Me.RaiseExceptionIfNecessary
                ' Returns element 0 converted to String, or Nothing if that element is Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getCompanyDetailsForCINCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the reply array and passes the three status values to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As CompanyDetailsForCINReturnDDTO
            Get
                ' A failed call throws TargetInvocationException here, and a cancelled one throws
                ' InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to CompanyDetailsForCINReturnDDTO. A mismatched element throws
                ' InvalidCastException.
                Return CType(Me.results(0),CompanyDetailsForCINReturnDDTO)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getDetailsOfPartnerDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' No validation of results, so an empty array fails only when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As DetailsOfPartnersReturnDDto
            Get
                ' Blocks the reply after a failure or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Returns the DetailsOfPartnersReturnDDto in slot 0.
                Return CType(Me.results(0),DetailsOfPartnersReturnDDto)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Class getChangedNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' String reply, stored like the others for Result to convert.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws before conversion when the call did not complete normally.
                Me.RaiseExceptionIfNecessary
                ' Converts element 0 to String. An empty array throws IndexOutOfRangeException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute()>  _
    Public Class getBankDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the reply for Result, and the base class serves the status values.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As BankDetailsReturnDDto
            Get
                ' The status check runs first, so Error and Cancelled are checked before the cast.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to BankDetailsReturnDDto, or returns Nothing for a Nothing
                ' element.
                Return CType(Me.results(0),BankDetailsReturnDDto)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getForm32DINDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Same construction: the reply is kept here and the status values go to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Form32DINDtlsReturnDDto
            Get
                ' A cancelled call throws InvalidOperationException here.
                Me.RaiseExceptionIfNecessary
                ' Returns slot 0 as Form32DINDtlsReturnDDto, and elements after it are never read.
                Return CType(Me.results(0),Form32DINDtlsReturnDDto)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053")>  _
    Public Class getCINLLPINDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Stores the reply array by reference without checking it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As LLPCINLLPINDetailsReturnDDto
            Get
                ' A failed or cancelled call throws here, before the reply is read.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to LLPCINLLPINDetailsReturnDDto. A wrong type throws
                ' InvalidCastException, and an empty array throws IndexOutOfRangeException.
                Return CType(Me.results(0),LLPCINLLPINDetailsReturnDDto)
            End Get
        End Property
    End Class
    
End Namespace
