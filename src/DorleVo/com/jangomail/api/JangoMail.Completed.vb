' Generated web-service client pieces (Completed delegates and event args) restored for this part's own
' proxy copy: written from the operations declared in the other files of this folder.
Option Strict Off
Option Explicit On

Namespace com.jangomail.api
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddBounceCompletedEventHandler(ByVal sender As Object, ByVal e As AddBounceCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AddBounceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the array of decoded return values from the asynchronous call. Result reads only
        ''' the first slot, so any later elements are kept but never exposed here. The field is set
        ''' once, in the constructor, and holds the caller's array reference rather than a copy of
        ''' it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Declared Friend, so only code inside this assembly can create these arguments. When an
        ''' asynchronous call finishes, that code bundles the reply array with the failure, the
        ''' cancellation flag and the caller's token before the event is raised.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Handing these three values to the base class is what later lets Error, Cancelled and
            ' UserState report the outcome. RaiseExceptionIfNecessary inspects the same values.
            MyBase.New(exception, cancelled, userState)
            ' Assigning the reference shares the array, so later writes by its creator to that
            ' array would show through Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws a TargetInvocationException wrapping Error when the call failed, or an
                ' InvalidOperationException when it was cancelled. A handler should test Error and
                ' Cancelled before reading Result to avoid the throw.
                Me.RaiseExceptionIfNecessary
                ' With Option Strict Off, CType asks the runtime to convert element 0 to text: an
                ' Integer 42 comes back as "42", and Nothing stays Nothing. A Nothing or empty
                ' array makes this line throw instead.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddGroupCompletedEventHandler(ByVal sender As Object, ByVal e As AddGroupCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AddGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Uses the same layout as the other completion arguments in this namespace: one slot per
        ''' return value, with the text reply at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The proxy calls this when a request completes, in the order results, exception,
        ''' cancelled, userState, which matches the base constructor's order after the first
        ''' argument.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' In Visual Basic the base constructor must be the first statement. Error, Cancelled
            ' and UserState are fixed here for the life of the object, because the base class
            ' exposes them read-only.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The check runs on every read, so a failed call throws again each time Result is
                ' accessed, not only the first time.
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing when the first slot holds Nothing, because the runtime string
                ' conversion passes Nothing through unchanged.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddGroupFieldCompletedEventHandler(ByVal sender As Object, ByVal e As AddGroupFieldCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddGroupField_BigCompletedEventHandler(ByVal sender As Object, ByVal e As AddGroupField_BigCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddGroupMemberCompletedEventHandler(ByVal sender As Object, ByVal e As AddGroupMemberCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddGroupMemberStringCompletedEventHandler(ByVal sender As Object, ByVal e As AddGroupMemberStringCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddTransactionalGroupCompletedEventHandler(ByVal sender As Object, ByVal e As AddTransactionalGroupCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AddTransactionalGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores the decoded reply values. Nothing else in the class writes to this field after
        ''' construction.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState carries whatever token the caller passed when it started the call. Keeping it
        ''' lets a handler match this reply to its request when several calls are outstanding on one
        ''' proxy.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' If both an exception and cancelled = True are supplied, Error is non-Nothing and
            ' Cancelled is True. RaiseExceptionIfNecessary then reports the exception first.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Order matters: the check must come before the array access, so a failed call
                ' whose results array is Nothing surfaces the real error instead of a
                ' NullReferenceException.
                Me.RaiseExceptionIfNecessary
                ' A Boolean True in slot 0 converts to "True" here. Any value that has no string
                ' conversion raises an InvalidCastException from this line.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AddUnsubscribeCompletedEventHandler(ByVal sender As Object, ByVal e As AddUnsubscribeCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AddUnsubscribeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply values for one completed call. The property reads only index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend access keeps construction inside this assembly, where the results array is built.
        ''' Callers outside only ever receive a finished instance through the event.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the outcome to AsyncCompletedEventArgs, which exposes it as Error, Cancelled
            ' and UserState.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' For example, with exception = Nothing and cancelled = True, this throws
                ' InvalidOperationException, so Result is never read from a cancelled call.
                Me.RaiseExceptionIfNecessary
                ' The conversion runs on each access, so repeated reads convert element 0 again
                ' rather than reusing an earlier result.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub AuthenticateUserCompletedEventHandler(ByVal sender As Object, ByVal e As AuthenticateUserCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub CheckBounceCompletedEventHandler(ByVal sender As Object, ByVal e As CheckBounceCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CheckBounceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw return values in the order they were decoded. The single text reply is
        ''' expected at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The four arguments map one to one onto the stored array plus the three base-class
        ''' values. There is no validation, so a Nothing results array is accepted here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps these values so the event's consumer can inspect Error and
            ' Cancelled without touching Result.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Converts a stored failure into an exception at the point of reading, instead of
                ' letting Result return a meaningless value after an error.
                Me.RaiseExceptionIfNecessary
                ' Element 0 is read through Object and converted at run time. An Integer 7 in that
                ' slot is returned as "7".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub CheckUnsubscribeCompletedEventHandler(ByVal sender As Object, ByVal e As CheckUnsubscribeCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CheckUnsubscribeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Backing store for Result. The array is owned by the code that created it, since this
        ''' class keeps the same reference.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only the proxy in this assembly builds this object, after the call has finished and the
        ''' reply has been decoded into the array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error, Cancelled and UserState come from these values and cannot change afterward.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' When Error is set, the thrown TargetInvocationException carries it as
                ' InnerException, so handlers that catch it should look there for the original
                ' failure.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 is the operation's text reply. If the call succeeded but the array is
                ' empty, this line throws IndexOutOfRangeException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub CreateAccountCompletedEventHandler(ByVal sender As Object, ByVal e As CreateAccountCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CreateAccountCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the decoded reply values for this call. Only the first element is surfaced.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so application code reads these arguments but cannot create them. The proxy's
        ''' completion path is the sole creator in this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores the error, the cancellation flag and the caller token.
            ' RaiseExceptionIfNecessary depends on exactly these stored values.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Guards Result: a failed or cancelled call throws here and never reaches the
                ' array.
                Me.RaiseExceptionIfNecessary
                ' Option Strict Off allows a conversion rather than a strict cast, so a numeric
                ' reply such as 1 becomes the text "1" instead of failing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub CreateLocalDBProfileCompletedEventHandler(ByVal sender As Object, ByVal e As CreateLocalDBProfileCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CreateLocalDBProfileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply values for one completed call. The text result sits at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Invoked from this assembly when the asynchronous call completes. The results array is
        ''' stored as given, without checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Forwards the outcome fields to AsyncCompletedEventArgs so Error, Cancelled and
            ' UserState are available to handlers.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Repeated on every read of Result. Reading Error directly, by contrast, never
                ' throws.
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 comes back as Nothing, so a handler may need to test for it
                ' before using the text.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub DeleteBounceCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteBounceCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DeleteBounceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores the array of return values. It is read, never modified, by this class.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor, so only the proxy side can pair a reply with its outcome.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Once stored by the base class, the outcome cannot be altered by handlers, because
            ' Error, Cancelled and UserState have no setters.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Example: exception = an IOException, cancelled = False; reading Result then
                ' throws TargetInvocationException whose InnerException is that IOException.
                Me.RaiseExceptionIfNecessary
                ' Converts slot 0 at run time to text. No other slot is consulted.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub DeleteGroupByIDCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteGroupByIDCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub DeleteGroupByNameCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteGroupByNameCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub DeleteGroupFieldCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteGroupFieldCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub DeleteGroupMemberCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteGroupMemberCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub DeleteMassEmailCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteMassEmailCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub DeleteTransactionalGroupCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteTransactionalGroupCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DeleteTransactionalGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Decoded return values; index 0 holds the text reply used by Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The proxy hands over the reply array together with the outcome, so one object carries
        ''' both data and status to the handler.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Required first statement; it fixes Error, Cancelled and UserState for the life of
            ' this object.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Makes reading Result after a failure an error instead of returning Nothing
                ' silently. To avoid the throw, check Error first.
                Me.RaiseExceptionIfNecessary
                ' With Option Strict Off, a value of a non-string type is converted rather than
                ' rejected. True, for instance, becomes "True".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub DeleteUnsubscribeCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteUnsubscribeCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DeleteUnsubscribeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Array of reply values kept by reference from the constructor argument.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Construction is limited to this assembly, where the completion callback has the reply
        ''' array and outcome at hand.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes exception, cancelled and userState up; UserState returns the caller's token
            ' unchanged.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' If cancelled is True and no exception was given, this throws
                ' InvalidOperationException. Nothing below it runs.
                Me.RaiseExceptionIfNecessary
                ' A Nothing or empty results array raises an exception on this line, because index
                ' 0 must exist.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub GetBounceListAllCompletedEventHandler(ByVal sender As Object, ByVal e As GetBounceListAllCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetBounceListAllCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the operation's decoded return values. Result exposes element 0 only.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend access means handlers receive but never create these arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class records the outcome that Result's guard later checks.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The guard runs each time Result is read, so caching the value in the handler
                ' avoids re-checking and re-converting.
                Me.RaiseExceptionIfNecessary
                ' Element 0 is converted to String at run time. An Integer 0 there comes back as
                ' "0", not Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub GetBounceListAll2CompletedEventHandler(ByVal sender As Object, ByVal e As GetBounceListAll2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub GetBounceListNormalCompletedEventHandler(ByVal sender As Object, ByVal e As GetBounceListNormalCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetBounceListNormalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores the reply array by reference. Index 0 is the text reply this class exposes.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Called by the proxy in this assembly once the reply has been decoded. The results
        ''' argument is not validated.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error, Cancelled and UserState are set here and are read-only afterward.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Turns a recorded failure into an exception at the point of use.
                ' TargetInvocationException wraps the original error as InnerException.
                Me.RaiseExceptionIfNecessary
                ' Reads the first reply value and converts it to text. A missing first element
                ' makes this line throw.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub GetBounceListNormal2CompletedEventHandler(ByVal sender As Object, ByVal e As GetBounceListNormal2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub GetBounceListNormal_IncludePastCompletedEventHandler(ByVal sender As Object, ByVal e As GetBounceListNormal_IncludePastCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetBounceListNormal_IncludePastCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Backing array for Result, assigned once in the constructor.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Instances come only from this assembly. The caller's token travels in userState so a
        ''' handler can tell which request finished.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Records the outcome in the base class so handlers can check Error and Cancelled
            ' without touching Result.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' If both an error and cancellation were recorded, the error is reported, because
                ' Error is checked before Cancelled.
                Me.RaiseExceptionIfNecessary
                ' Conversion happens on every access; slot 0 holding Nothing yields Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub GetBounceListNormal_IncludePast2CompletedEventHandler(ByVal sender As Object, ByVal e As GetBounceListNormal_IncludePast2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub GetGroupFieldListCompletedEventHandler(ByVal sender As Object, ByVal e As GetGroupFieldListCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetGroupFieldListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Decoded return values of the call, read only at index 0 by Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The proxy is the creator. Friend access keeps application code from building a
        ''' misleading instance.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Must run first; stores the three outcome values the base class exposes.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Prevents Result from being read after a failure or cancellation. Test Error and
                ' Cancelled first to avoid the throw.
                Me.RaiseExceptionIfNecessary
                ' An Integer 12 in slot 0 is returned as "12"; Option Strict Off allows this
                ' run-time conversion.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub GetGroupMemberCountCompletedEventHandler(ByVal sender As Object, ByVal e As GetGroupMemberCountCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub GetMassEmailReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetMassEmailReportCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub GetMassEmailReport_Multiple_StringCompletedEventHandler(ByVal sender As Object, ByVal e As GetMassEmailReport_Multiple_StringCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub GetMassEmailStatusCompletedEventHandler(ByVal sender As Object, ByVal e As GetMassEmailStatusCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetMassEmailStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply values kept from the completed call. The text result is the first
        ''' element.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructed inside this assembly when the asynchronous call completes, with the array
        ''' and outcome side by side.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the error, the cancellation flag and the caller's token, and
            ' exposes them read-only.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Re-throws on every access when the call did not succeed, so each reader must
                ' handle or avoid the exception.
                Me.RaiseExceptionIfNecessary
                ' If the array is empty, IndexOutOfRangeException is thrown here after the guard
                ' has passed.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub GetMassEmailStatus_CustomCampaignIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetMassEmailStatus_CustomCampaignIDCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetMassEmailStatus_CustomCampaignIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply values of one call; Result reads index 0 only.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor, so creation stays with the proxy side of this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the outcome fields up so UserState returns the token the caller supplied when
            ' starting the call.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Cancellation without an error produces InvalidOperationException here, so the
                ' array is never read for a cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Converts slot 0 at run time: True becomes "True", and Nothing remains Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub GetSpamScoreCompletedEventHandler(ByVal sender As Object, ByVal e As GetSpamScoreCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub GetTransactionalGroupIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetTransactionalGroupIDCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetTransactionalGroupIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores the decoded return values. No other member writes to this field.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Called by the proxy in this assembly after decoding; it does not check the array for
        ''' Nothing or length.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor must come first in Visual Basic; it fixes the outcome for this
            ' object's lifetime.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' When the call failed, the original exception is available as InnerException of
                ' the TargetInvocationException thrown here.
                Me.RaiseExceptionIfNecessary
                ' The first reply value is converted to text. An Integer 5 there is returned as
                ' "5".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub GetTransactionalIDsFromCustomIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetTransactionalIDsFromCustomIDCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub GetTransactionalIDsFromRelayIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetTransactionalIDsFromRelayIDCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub GetUnsubscribeListCompletedEventHandler(ByVal sender As Object, ByVal e As GetUnsubscribeListCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetUnsubscribeListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply array by reference. Result surfaces only its first element.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only this assembly constructs these arguments, at completion time.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Records the error, the cancellation flag and the caller's token for the base class's
            ' read-only properties.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws rather than returning a value when the call ended in error or was
                ' cancelled.
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 yields Nothing, and an empty array throws here.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub GetUnsubscribeList2CompletedEventHandler(ByVal sender As Object, ByVal e As GetUnsubscribeList2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GetUnsubscribeList2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Decoded return values, with the text reply at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend access keeps construction with the proxy, which pairs the reply with its outcome.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error, Cancelled and UserState are fixed here and cannot be changed by handlers.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Runs on each read, so a handler that reads Result twice after a failure gets two
                ' exceptions.
                Me.RaiseExceptionIfNecessary
                ' Option Strict Off makes this a run-time conversion; an Integer 3 in slot 0 is
                ' returned as "3".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub GetViewAsWebPageURLCompletedEventHandler(ByVal sender As Object, ByVal e As GetViewAsWebPageURLCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Groups_DeleteAllMembersCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_DeleteAllMembersCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Groups_DeleteBulkMembersCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_DeleteBulkMembersCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Groups_EditMember_ByAddressCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_EditMember_ByAddressCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Groups_EditMember_ByIDCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_EditMember_ByIDCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Groups_GetList_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_GetList_DataSetCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Groups_GetList_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_GetList_StringCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Groups_GetList_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_GetList_XMLCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Groups_GetMember_ByAddress_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_GetMember_ByAddress_DataSetCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Groups_GetMember_ByAddress_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_GetMember_ByAddress_XMLCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Groups_GetMember_ByID_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_GetMember_ByID_DataSetCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Groups_GetMember_ByID_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_GetMember_ByID_XMLCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Groups_GetMembers_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_GetMembers_DataSetCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Groups_GetMembers_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_GetMembers_StringCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Groups_GetMembers_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_GetMembers_XMLCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Groups_RenameCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_RenameCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub ImportGroupMembersFromDataCompletedEventHandler(ByVal sender As Object, ByVal e As ImportGroupMembersFromDataCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub ImportGroupMembersFromData2CompletedEventHandler(ByVal sender As Object, ByVal e As ImportGroupMembersFromData2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub ImportGroupMembersFromFileCompletedEventHandler(ByVal sender As Object, ByVal e As ImportGroupMembersFromFileCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub ImportGroupMembersFromFile2CompletedEventHandler(ByVal sender As Object, ByVal e As ImportGroupMembersFromFile2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub IsMemberInGroupCompletedEventHandler(ByVal sender As Object, ByVal e As IsMemberInGroupCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub MergeEmailListsCompletedEventHandler(ByVal sender As Object, ByVal e As MergeEmailListsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub PauseMassEmailCompletedEventHandler(ByVal sender As Object, ByVal e As PauseMassEmailCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetAccountUsage_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetAccountUsage_StringCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetAccountUsage_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetAccountUsage_XMLCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetAllClicks_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetAllClicks_DataSetCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetAllClicks_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetAllClicks_StringCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetAllClicks_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetAllClicks_XMLCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetBouncesByCampaign_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetBouncesByCampaign_DataSetCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetBouncesByCampaign_DataSet2CompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetBouncesByCampaign_DataSet2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetBouncesByCampaign_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetBouncesByCampaign_StringCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetBouncesByCampaign_String2CompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetBouncesByCampaign_String2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetBouncesByCampaign_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetBouncesByCampaign_XMLCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetBouncesByCampaign_XML2CompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetBouncesByCampaign_XML2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetBouncesByTransactionalGroup_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetBouncesByTransactionalGroup_DataSetCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Reports_GetBouncesByTransactionalGroup_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply values. Unlike the text-returning classes, this one expects a DataSet at
        ''' index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructed only in this assembly, when the call has finished and its reply has been
        ''' decoded into the array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The outcome values go to the base class, whose RaiseExceptionIfNecessary the
            ' property below depends on.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws when the call failed or was cancelled, so the DataSet is only handed out
                ' after a successful call.
                Me.RaiseExceptionIfNecessary
                ' For a reference type, CType is a cast, not a conversion: a DataSet in slot 0 is
                ' returned as the same object, and any other type throws InvalidCastException.
                ' Every read returns that same instance, so changes made by one handler are seen
                ' by the next.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetBouncesByTransactionalGroup_DataSet2CompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetBouncesByTransactionalGroup_DataSet2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Reports_GetBouncesByTransactionalGroup_DataSet2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores the reply array. Index 0 is expected to hold a DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; the proxy supplies the decoded reply and the outcome together.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Sets Error, Cancelled and UserState, which stay fixed for the object's lifetime.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guards the cast below, so a failed call reports its error instead of an
                ' unrelated cast or index exception.
                Me.RaiseExceptionIfNecessary
                ' Returns the stored DataSet itself rather than a copy. Nothing in slot 0 yields
                ' Nothing, while a String there throws InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetBouncesByTransactionalGroup_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetBouncesByTransactionalGroup_StringCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Reports_GetBouncesByTransactionalGroup_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply values for this call; the text form of the result is at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only this assembly creates these arguments when the request completes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Forwards the outcome to the base class for Error, Cancelled and UserState.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A failure recorded at construction becomes a TargetInvocationException on every
                ' read of Result.
                Me.RaiseExceptionIfNecessary
                ' Converts slot 0 to text at run time; for example, an Integer 9 becomes "9".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetBouncesByTransactionalGroup_String2CompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetBouncesByTransactionalGroup_String2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Reports_GetBouncesByTransactionalGroup_String2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the decoded return values; Result exposes element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The proxy builds this object at completion; the array is kept as passed.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores the three outcome values and exposes them read-only.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Cancelled without an error gives InvalidOperationException here, so the reply
                ' array is not read.
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 comes back as Nothing, and an empty array throws
                ' IndexOutOfRangeException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetBouncesByTransactionalGroup_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetBouncesByTransactionalGroup_XMLCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Reports_GetBouncesByTransactionalGroup_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores the reply array. Index 0 is expected to hold an XmlNode.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only this assembly builds these arguments from a completed call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Records error, cancellation and token in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Throws on failure or cancellation before the node is touched.
                Me.RaiseExceptionIfNecessary
                ' A cast, not a conversion: an XmlNode in slot 0 is returned as the same object on
                ' every read, so edits to it are visible to later readers, and any other type
                ' throws InvalidCastException.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetBouncesByTransactionalGroup_XML2CompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetBouncesByTransactionalGroup_XML2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Reports_GetBouncesByTransactionalGroup_XML2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply values, with an XmlNode expected at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Created by the proxy in this assembly once the call completes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the outcome that the property's guard checks.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' A recorded error surfaces as InnerException of the TargetInvocationException
                ' thrown here.
                Me.RaiseExceptionIfNecessary
                ' Returns the shared XmlNode from slot 0. Nothing yields Nothing, and a String
                ' there throws InvalidCastException.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetClicksByURL_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetClicksByURL_DataSetCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetClicksByURL_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetClicksByURL_StringCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetClicksByURL_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetClicksByURL_XMLCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetComplaintsAll_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetComplaintsAll_DataSetCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetComplaintsAll_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetComplaintsAll_StringCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetComplaintsAll_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetComplaintsAll_XMLCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetComplaintsByCampaign_DatasetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetComplaintsByCampaign_DatasetCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetComplaintsByCampaign_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetComplaintsByCampaign_StringCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetComplaintsByCampaign_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetComplaintsByCampaign_XMLCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetComplaintsByTransactionalGroup_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetComplaintsByTransactionalGroup_DataSetCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetComplaintsByTransactionalGroup_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetComplaintsByTransactionalGroup_StringCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Reports_GetComplaintsByTransactionalGroup_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Decoded return values; the text reply sits at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; the reply and the outcome are joined here for the handler.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Sets Error, Cancelled and UserState, all read-only afterward.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Re-checks the outcome on each read, so cache the value if Result is used more
                ' than once.
                Me.RaiseExceptionIfNecessary
                ' Run-time conversion to text: True becomes "True", and Nothing stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetComplaintsByTransactionalGroup_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetComplaintsByTransactionalGroup_XMLCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetForwards_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetForwards_DataSetCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetForwards_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetForwards_StringCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetForwards_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetForwards_XMLCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetMailboxFull_DatasetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetMailboxFull_DatasetCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetMailboxFull_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetMailboxFull_StringCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetMailboxFull_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetMailboxFull_XMLCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetMassEmailInformation_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetMassEmailInformation_DataSetCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetMassEmailInformation_DataSet2CompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetMassEmailInformation_DataSet2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetMassEmailInformation_DataSet3CompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetMassEmailInformation_DataSet3CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetMassEmailInformation_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetMassEmailInformation_StringCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetMassEmailInformation_String2CompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetMassEmailInformation_String2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetMassEmailInformation_String3CompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetMassEmailInformation_String3CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetMassEmailInformation_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetMassEmailInformation_XMLCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetMassEmailInformation_XML2CompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetMassEmailInformation_XML2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetMassEmailInformation_XML3CompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetMassEmailInformation_XML3CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetOpens_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetOpens_DataSetCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetOpens_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetOpens_StringCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetOpens_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetOpens_XMLCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetPageViews_DatasetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetPageViews_DatasetCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetPageViews_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetPageViews_StringCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetPageViews_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetPageViews_XMLCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetRecipientActions_DatasetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetRecipientActions_DatasetCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetRecipientActions_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetRecipientActions_StringCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetRecipientActions_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetRecipientActions_XMLCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetRecipients_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetRecipients_DataSetCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetRecipients_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetRecipients_StringCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetRecipients_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetRecipients_XMLCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetReplies_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetReplies_DataSetCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetReplies_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetReplies_StringCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetReplies_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetReplies_XMLCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetSMTPLogCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetSMTPLogCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetSMTPLog_TransactionalCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetSMTPLog_TransactionalCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetSentMessageCountCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetSentMessageCountCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetSurveyResponses_DatasetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetSurveyResponses_DatasetCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetSurveyResponses_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetSurveyResponses_StringCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetSurveyResponses_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetSurveyResponses_XMLCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetUnsubscribesAll_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetUnsubscribesAll_DataSetCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetUnsubscribesAll_DataSet2CompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetUnsubscribesAll_DataSet2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetUnsubscribesAll_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetUnsubscribesAll_StringCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetUnsubscribesAll_String2CompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetUnsubscribesAll_String2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetUnsubscribesAll_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetUnsubscribesAll_XMLCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetUnsubscribesAll_XML2CompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetUnsubscribesAll_XML2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetUnsubscribesByCampaign_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetUnsubscribesByCampaign_DataSetCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetUnsubscribesByCampaign_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetUnsubscribesByCampaign_StringCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_GetUnsubscribesByCampaign_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_GetUnsubscribesByCampaign_XMLCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_Transactional_GetClicks_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_Transactional_GetClicks_DataSetCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Reports_Transactional_GetClicks_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply array, with a DataSet expected in the first slot.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Construction is limited to this assembly, where the decoded reply is available.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the outcome fields up so handlers can check them before reading Result.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws instead of casting when the call did not succeed.
                Me.RaiseExceptionIfNecessary
                ' Casts slot 0 to DataSet and returns that same instance; a value of another type
                ' throws InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_Transactional_GetClicks_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_Transactional_GetClicks_StringCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Reports_Transactional_GetClicks_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply values for the call, with the text result at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The proxy creates this object when the request completes; Friend access keeps it that
        ''' way.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error, Cancelled and UserState are recorded here for the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' On a failed call, the TargetInvocationException thrown here wraps the original
                ' error.
                Me.RaiseExceptionIfNecessary
                ' Converts the first value to text; an Integer 20 is returned as "20".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_Transactional_GetClicks_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_Transactional_GetClicks_XMLCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Reports_Transactional_GetClicks_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores the reply array; index 0 should hold an XmlNode.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built inside this assembly at completion time from the decoded reply.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The outcome values fixed here drive the guard in Result.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Cancellation alone throws InvalidOperationException here before the node is
                ' read.
                Me.RaiseExceptionIfNecessary
                ' Returns the same XmlNode object on every read; a value of a different type in
                ' slot 0 throws InvalidCastException.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_Transactional_GetOpens_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_Transactional_GetOpens_DataSetCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Reports_Transactional_GetOpens_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the decoded return values, with a DataSet expected at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; only the proxy side pairs a reply with its outcome.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the error, the cancellation flag and the token in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Prevents handing out a DataSet from a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Cast, not conversion: the stored DataSet is returned as is, and Nothing in slot
                ' 0 yields Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_Transactional_GetOpens_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_Transactional_GetOpens_StringCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Reports_Transactional_GetOpens_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply values of the call; the text form is the first element.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only this assembly constructs these, once the call has finished.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Records the outcome that Error, Cancelled and UserState expose.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws on every read after a failure; checking Error first avoids the exception.
                Me.RaiseExceptionIfNecessary
                ' Run-time conversion of slot 0 to String; a Boolean False becomes "False".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_Transactional_GetOpens_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_Transactional_GetOpens_XMLCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Reports_Transactional_GetOpens_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply array, expecting an XmlNode at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor used by the proxy at completion.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the three outcome values, read-only.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' A recorded error is reported before a cancellation if both were supplied.
                Me.RaiseExceptionIfNecessary
                ' Returns the stored XmlNode itself; edits made through it affect every other
                ' reader of Result.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_Transactional_GetRecipients_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_Transactional_GetRecipients_DataSetCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Reports_Transactional_GetRecipients_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores the reply values, with a DataSet in the first slot.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Construction stays inside this assembly, where the reply has been decoded.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes error, cancellation and token to the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Stops a failed call from returning data by throwing first.
                Me.RaiseExceptionIfNecessary
                ' Casts element 0 to DataSet; a String there raises InvalidCastException rather
                ' than being converted.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_Transactional_GetRecipients_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_Transactional_GetRecipients_StringCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Reports_Transactional_GetRecipients_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply array; Result reads its first element as text.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Created by the proxy when the call completes, never by application code.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Fixes Error, Cancelled and UserState for this object.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Example: cancelled = True with no exception makes this throw
                ' InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' Converts slot 0 to text; an Integer 4 is returned as "4".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_Transactional_GetRecipients_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_Transactional_GetRecipients_XMLCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Reports_Transactional_GetRecipients_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the decoded return values, expecting an XmlNode at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; the completion path in this assembly supplies every argument.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Stores the outcome used by the guard in Result.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Throws when the call failed or was cancelled, before the cast is attempted.
                Me.RaiseExceptionIfNecessary
                ' Returns the same node instance on each read; any non-XmlNode value in slot 0
                ' throws InvalidCastException.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_Transactional_GetReport_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_Transactional_GetReport_XMLCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_Transactional_GetSingleEmailStats_DatasetCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_Transactional_GetSingleEmailStats_DatasetCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_Transactional_GetSingleEmailStats_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_Transactional_GetSingleEmailStats_StringCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Reports_Transactional_GetSingleEmailStats_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Reports_Transactional_GetSingleEmailStats_XMLCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub ResumeMassEmailCompletedEventHandler(ByVal sender As Object, ByVal e As ResumeMassEmailCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub SMTPRelay_AddIPCompletedEventHandler(ByVal sender As Object, ByVal e As SMTPRelay_AddIPCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub SMTPRelay_DeleteIPCompletedEventHandler(ByVal sender As Object, ByVal e As SMTPRelay_DeleteIPCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub SendMassEmailCompletedEventHandler(ByVal sender As Object, ByVal e As SendMassEmailCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub SendMassEmailPreviousCompletedEventHandler(ByVal sender As Object, ByVal e As SendMassEmailPreviousCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub SendMassEmailPrevious2CompletedEventHandler(ByVal sender As Object, ByVal e As SendMassEmailPrevious2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub SendMassEmailRawCompletedEventHandler(ByVal sender As Object, ByVal e As SendMassEmailRawCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub SendTransactionalEmailCompletedEventHandler(ByVal sender As Object, ByVal e As SendTransactionalEmailCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SendTransactionalEmailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply values of the call, with the text result at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only this assembly builds these arguments, pairing the reply with the outcome.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Records error, cancellation and the caller's token in the base class.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A failure becomes a TargetInvocationException whose InnerException is the
                ' original error.
                Me.RaiseExceptionIfNecessary
                ' Converts the first value to text; Nothing stays Nothing, and an empty array
                ' throws here.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub SendTransactionalEmailFromTemplateCompletedEventHandler(ByVal sender As Object, ByVal e As SendTransactionalEmailFromTemplateCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SendTransactionalEmailFromTemplateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the decoded reply array; Result reads index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The proxy constructs this at completion; the array is stored without checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Error, Cancelled and UserState are set here and cannot change later.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Runs on every read, so a failed call throws each time Result is accessed.
                Me.RaiseExceptionIfNecessary
                ' Run-time conversion: an Integer 100 in slot 0 is returned as "100".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub SendTransactionalEmailRawCompletedEventHandler(ByVal sender As Object, ByVal e As SendTransactionalEmailRawCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class SendTransactionalEmailRawCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores the reply values, with the text result first.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor; creation stays with the completion code in this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Hands the outcome to the base class so handlers can inspect it directly.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Cancelled without an error gives InvalidOperationException here.
                Me.RaiseExceptionIfNecessary
                ' Reads and converts slot 0; a Nothing results array throws NullReferenceException
                ' on this line.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub Settings_ExternallyLaunchedEmailsCompletedEventHandler(ByVal sender As Object, ByVal e As Settings_ExternallyLaunchedEmailsCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub TransactionalGroups_RenameCompletedEventHandler(ByVal sender As Object, ByVal e As TransactionalGroups_RenameCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TransactionalGroups_RenameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply array, with the text result at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built only inside this assembly, when the call completes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Records Error, Cancelled and UserState, all read-only afterward.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws before reading the array whenever the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Converts the first reply value to text: True becomes "True", and Nothing stays
                ' Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub UploadAssetCompletedEventHandler(ByVal sender As Object, ByVal e As UploadAssetCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Delegate Sub UploadAttachmentCompletedEventHandler(ByVal sender As Object, ByVal e As UploadAttachmentCompletedEventArgs)
End Namespace
