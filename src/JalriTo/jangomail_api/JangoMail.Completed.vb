' Generated web-service client pieces (Completed delegates and event args) restored for this part's
' own proxy copy: written from the operations declared in the other files of this folder.
Option Strict Off
Option Explicit On

Namespace jangomail_api

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub AddBounceCompletedEventHandler(ByVal sender As Object, ByVal e As AddBounceCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub AddGroupCompletedEventHandler(ByVal sender As Object, ByVal e As AddGroupCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddGroupFieldCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the values the completion was built with. Result reads only element 0, so any
        ''' later elements are carried but never exposed by this class.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend, so only code in this assembly can build one, and handlers elsewhere receive it
        ''' already finished. The exception and cancelled arguments decide once and for all whether
        ''' Result will hand out the value or throw.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passes the failure, cancel flag and caller token up to AsyncCompletedEventArgs,
            ' which exposes them as the read-only Error, Cancelled and UserState properties.
            MyBase.New(exception, cancelled, userState)
            ' The parameter has the same name as the field, so Me is what makes this a field
            ' write. Without it the parameter would be assigned to itself, the field would stay
            ' Nothing and Result would throw NullReferenceException.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws before any value is read: a TargetInvocationException wrapping Error when
                ' a failure was passed in, or InvalidOperationException when cancelled was True.
                ' The array of a failed completion may be Nothing, so indexing first would hide
                ' the real error behind a NullReferenceException.
                Me.RaiseExceptionIfNecessary
                ' Under Option Strict Off this is a run-time conversion. A String element comes
                ' back as it is, Nothing stays Nothing, and a boxed number such as 42 comes back
                ' as "42".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub AddGroupFieldCompletedEventHandler(ByVal sender As Object, ByVal e As AddGroupFieldCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddGroupField_BigCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Stored as a reference to the creator's array, not a copy, so a change made to that array
        ''' after construction shows up in Result.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The exception and cancelled values set here cannot be changed later by anything in this
        ''' class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' This is the only write to the field in this class. After it, what Result reads
            ' changes only if the shared array itself is altered.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Runs on every read, not just the first. A handler that reads Result twice on a
                ' cancelled completion gets InvalidOperationException both times.
                Me.RaiseExceptionIfNecessary
                ' An empty array throws IndexOutOfRangeException here. A Nothing array with no
                ' error and no cancel throws NullReferenceException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub AddGroupField_BigCompletedEventHandler(ByVal sender As Object, ByVal e As AddGroupField_BigCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddGroupMemberCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Element 0 is the only slot used, and the array's length is never checked.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The userState argument comes back unchanged as UserState, which lets a handler tell
        ''' which of several outstanding requests this completion answers.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A handler that tests e.Error and e.Cancelled first can skip reading Result and
                ' so avoid this throw.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element gives a Nothing string, so code that calls a member such as
                ' Length on Result must test for Nothing first.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub AddGroupMemberCompletedEventHandler(ByVal sender As Object, ByVal e As AddGroupMemberCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddGroupMemberStringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Not declared ReadOnly, yet the constructor is its only writer in this class.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Every completion class in this file has this same shape; only the name and the Result
        ''' type differ. Each delegate's e parameter names the class its handlers receive.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' If a failure and the cancel flag were both passed in, the failure wins, because
                ' Error is checked before Cancelled.
                Me.RaiseExceptionIfNecessary
                ' Each read converts again. A String element is returned as the same instance,
                ' while a non-string element yields a fresh String on every call.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub AddGroupMemberStringCompletedEventHandler(ByVal sender As Object, ByVal e As AddGroupMemberStringCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub AddTransactionalGroupCompletedEventHandler(ByVal sender As Object, ByVal e As AddTransactionalGroupCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub AddUnsubscribeCompletedEventHandler(ByVal sender As Object, ByVal e As AddUnsubscribeCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub AuthenticateUserCompletedEventHandler(ByVal sender As Object, ByVal e As AuthenticateUserCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub CheckBounceCompletedEventHandler(ByVal sender As Object, ByVal e As CheckBounceCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub CheckUnsubscribeCompletedEventHandler(ByVal sender As Object, ByVal e As CheckUnsubscribeCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub CreateAccountCompletedEventHandler(ByVal sender As Object, ByVal e As CreateAccountCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub CreateLocalDBProfileCompletedEventHandler(ByVal sender As Object, ByVal e As CreateLocalDBProfileCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub DeleteBounceCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteBounceCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteGroupByIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds whatever array the constructor received, Nothing included. Nothing checks it until
        ''' Result is read.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' No argument is validated here. A Nothing array, exception or userState is accepted and
        ''' only matters once Result or the base properties are read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' On success, with Error Nothing and Cancelled False, this call does nothing and
                ' the conversion below runs.
                Me.RaiseExceptionIfNecessary
                ' A Boolean element True comes back as "True", following VB's conversion of
                ' Boolean to String.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub DeleteGroupByIDCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteGroupByIDCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteGroupByNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Private with no accessor of its own, so element 0 read through Result is the only way
        ''' the stored values leave the object.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the reference, so two completion objects built from one array report the same
            ' value, and a later change to that array reaches both.
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The failure text is not in Result. A handler that wants it reads e.Error, or the
                ' InnerException of the TargetInvocationException thrown here.
                Me.RaiseExceptionIfNecessary
                ' Converts only element 0. For a one-element array {"OK"} Result is "OK", and for
                ' {"A", "B"} it is "A".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub DeleteGroupByNameCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteGroupByNameCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteGroupFieldCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Typed Object() so one field can carry any reply shape; the String type is imposed only
        ''' when Result converts element 0.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' There are no setters, so this constructor is the only point where the value, failure and
        ''' cancel flag enter, and a handler cannot replace them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A handler can still read Error, Cancelled and UserState freely; only Result
                ' throws on a failed or cancelled completion.
                Me.RaiseExceptionIfNecessary
                ' A Char element such as "A"c becomes the one-letter string "A".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub DeleteGroupFieldCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteGroupFieldCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteGroupMemberCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Set once and never reassigned, so after construction the object behaves as read-only,
        ''' apart from changes made to the shared array.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Must stay ahead of the return. Moved after the index, a failed call would
                ' surface as an index or null-reference error instead of its own exception.
                Me.RaiseExceptionIfNecessary
                ' A reply of Nothing and an absent reply both give Nothing here, so success is
                ' told by Error and Cancelled, not by whether Result is Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub DeleteGroupMemberCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteGroupMemberCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteMassEmailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Element 0 is read without a bounds check, so a creator that passes an empty array on
        ''' success makes every Result read throw.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Result returns a value only when exception is Nothing and cancelled is False; any other
        ''' combination makes every read throw.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The TargetInvocationException thrown here keeps the original failure as its
                ' InnerException, so logging only the wrapper's message loses the cause.
                Me.RaiseExceptionIfNecessary
                ' Nothing in gives Nothing out; no empty-string default is substituted.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub DeleteMassEmailCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteMassEmailCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub DeleteTransactionalGroupCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteTransactionalGroupCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub DeleteUnsubscribeCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteUnsubscribeCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetBounceListAllCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Element types are not checked when stored, so a wrong type is found only when Result
        ''' converts it.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' With Error and Cancelled both clear, this returns at once.
                Me.RaiseExceptionIfNecessary
                ' An element VB cannot turn into text, such as an arbitrary object, throws
                ' InvalidCastException here rather than at construction.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub GetBounceListAllCompletedEventHandler(ByVal sender As Object, ByVal e As GetBounceListAllCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetBounceListAll2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Built exactly like GetBounceListAllCompletedEventArgs but declared as a separate type,
        ''' so a handler for one delegate cannot be given the other's arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Reading Result in a handler of a cancelled completion throws
                ' InvalidOperationException even when the array holds a value.
                Me.RaiseExceptionIfNecessary
                ' Only element 0 is returned; extra elements in the array are dropped without any
                ' check.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub GetBounceListAll2CompletedEventHandler(ByVal sender As Object, ByVal e As GetBounceListAll2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub GetBounceListNormalCompletedEventHandler(ByVal sender As Object, ByVal e As GetBounceListNormalCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetBounceListNormal2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Kept private so handlers cannot swap the array; they see only the converted first
        ''' element.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The base class stores the cancel flag as given. True here makes the Result read below
        ''' throw no matter what the array holds.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A Long element 100 converts to "100". The element's type is known only at run
                ' time, which Option Strict Off permits here.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub GetBounceListNormal2CompletedEventHandler(ByVal sender As Object, ByVal e As GetBounceListNormal2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetBounceListNormal_IncludePastCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Same single-value store as the other classes. The field shares its name with the
        ''' constructor parameter, which is why the constructor qualifies it with Me.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The userState object is kept by reference, so the handler gets back the very object the
        ''' caller supplied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Exceptions thrown here leave the Result getter and enter the calling handler, so
                ' a handler that reads Result unguarded needs its own Try.
                Me.RaiseExceptionIfNecessary
                ' The cast is applied on each read; the stored element itself keeps its original
                ' type.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub GetBounceListNormal_IncludePastCompletedEventHandler(ByVal sender As Object, ByVal e As GetBounceListNormal_IncludePastCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetBounceListNormal_IncludePast2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' The exception argument is not thrown here. The base class holds it until something reads
        ''' Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Same guard as the sibling without the 2 suffix: a failure or a cancel blocks the
                ' value.
                Me.RaiseExceptionIfNecessary
                ' Returns the converted first element. An array {Nothing} gives Nothing, the same
                ' as an element that was cleared.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub GetBounceListNormal_IncludePast2CompletedEventHandler(ByVal sender As Object, ByVal e As GetBounceListNormal_IncludePast2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub GetGroupFieldListCompletedEventHandler(ByVal sender As Object, ByVal e As GetGroupFieldListCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub GetGroupMemberCountCompletedEventHandler(ByVal sender As Object, ByVal e As GetGroupMemberCountCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetMassEmailReportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Expected to hold an Integer array in element 0; until Result casts it, that value is
        ''' just an Object.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The array passed in is an Object array whose first item is itself an array, so two
        ''' levels of reference are kept without copying.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Integer()
            Get
                ' On a failed call this throws before the cast, so a Nothing array never reaches
                ' the conversion below.
                Me.RaiseExceptionIfNecessary
                ' A reference conversion, so the caller gets the very array that was stored, and a
                ' handler that changes its items changes what later readers of Result see. Nothing
                ' gives Nothing. An Object() or Long() in element 0 throws InvalidCastException,
                ' because value-type arrays do not convert element by element.
                Return CType(Me.results(0),Integer())
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub GetMassEmailReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetMassEmailReportCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub GetMassEmailReport_Multiple_StringCompletedEventHandler(ByVal sender As Object, ByVal e As GetMassEmailReport_Multiple_StringCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub GetMassEmailStatusCompletedEventHandler(ByVal sender As Object, ByVal e As GetMassEmailStatusCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub GetMassEmailStatus_CustomCampaignIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetMassEmailStatus_CustomCampaignIDCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub GetSpamScoreCompletedEventHandler(ByVal sender As Object, ByVal e As GetSpamScoreCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub GetTransactionalGroupIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetTransactionalGroupIDCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub GetTransactionalIDsFromCustomIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetTransactionalIDsFromCustomIDCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub GetTransactionalIDsFromRelayIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetTransactionalIDsFromRelayIDCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub GetUnsubscribeListCompletedEventHandler(ByVal sender As Object, ByVal e As GetUnsubscribeListCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub GetUnsubscribeList2CompletedEventHandler(ByVal sender As Object, ByVal e As GetUnsubscribeList2CompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub GetViewAsWebPageURLCompletedEventHandler(ByVal sender As Object, ByVal e As GetViewAsWebPageURLCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_DeleteAllMembersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' One slot of interest: element 0, a String for this class.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Keeps the failure itself, not a message: Error holds the exception object, so its type
        ''' and stack trace stay available to handlers.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Raises nothing on success, and Result is then a plain read of element 0.
                Me.RaiseExceptionIfNecessary
                ' Nothing here trims or parses the text, so a handler gets the string exactly as
                ' stored.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub Groups_DeleteAllMembersCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_DeleteAllMembersCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_DeleteBulkMembersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Not validated on entry, so a Nothing array is noticed only at the first read of Result.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Every argument is stored as passed; none is copied or checked.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A cancel is reported as InvalidOperationException rather than
                ' TargetInvocationException, so a handler that catches only the latter misses it.
                Me.RaiseExceptionIfNecessary
                ' Same conversion as the other String classes: Nothing stays Nothing and non-text
                ' values turn into their text form.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub Groups_DeleteBulkMembersCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_DeleteBulkMembersCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_EditMember_ByAddressCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Fixed after construction, like every results field in this file.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The cancelled argument is a plain Boolean, so a completion cannot be half-cancelled:
        ''' Result either returns or throws.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' When Error is not Nothing or Cancelled is True, this line always throws, so
                ' reading those properties first avoids exceptions entirely.
                Me.RaiseExceptionIfNecessary
                ' For an array {"x", "y"} Result is "x"; the trailing item is ignored.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub Groups_EditMember_ByAddressCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_EditMember_ByAddressCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_EditMember_ByIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the full array even though Result exposes only its first item.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Whether Result throws is settled here and never changes for this object: the same
        ''' instance either always throws or always returns.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The base method itself reads Error and Cancelled, so the guard is only as
                ' accurate as the arguments given to the constructor.
                Me.RaiseExceptionIfNecessary
                ' A Nothing array with no error set fails here with NullReferenceException, not at
                ' construction.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub Groups_EditMember_ByIDCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_EditMember_ByIDCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_GetList_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' For this class element 0 is expected to hold a DataSet, and it stays an Object until
        ''' Result casts it.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The DataSet reference is stored without copying, so the instance a handler reads is the
        ''' one that was passed in.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guards the DataSet just as the String classes guard their text; a failed
                ' completion never hands out a partial DataSet.
                Me.RaiseExceptionIfNecessary
                ' Returns the same DataSet instance on every read, so tables a handler removes or
                ' rows it edits are gone for any later reader of this object. Nothing passes
                ' through as Nothing, and any element that is not a DataSet throws
                ' InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub Groups_GetList_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_GetList_DataSetCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_GetList_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The text counterpart of the DataSet and XML list classes beside it.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Same constructor contract as the DataSet variant; only what Result produces differs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Placed first so the guard runs even when a handler reads Result only to log it.
                Me.RaiseExceptionIfNecessary
                ' Returns text only; nothing here converts between the String, DataSet and XML
                ' shapes.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub Groups_GetList_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_GetList_StringCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_GetList_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds an XmlNode in element 0 when used as intended; the array may still carry more.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The node is kept by reference, together with the document it belongs to.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' A failed or cancelled completion never exposes a node, even if one was placed in
                ' the array.
                Me.RaiseExceptionIfNecessary
                ' Accepts any XmlNode subtype, so an XmlElement or XmlDocument in element 0
                ' passes. The same node instance is handed out each time, and edits made to it are
                ' shared by every reader.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub Groups_GetList_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_GetList_XMLCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_GetMember_ByAddress_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' One DataSet per completion, held in element 0.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Nothing in the constructor touches the DataSet, so its tables and rows are exactly as
        ''' the creator left them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Same guard as every other Result getter in this file.
                Me.RaiseExceptionIfNecessary
                ' Nothing stays Nothing, so a handler must test the DataSet before touching its
                ' Tables.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>
    Public Delegate Sub Groups_GetMember_ByAddress_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_GetMember_ByAddress_DataSetCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_GetMember_ByAddress_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Element 0 is expected to be an XmlNode for this class.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Stores the node array as passed; a later change to the array's first item changes what
        ''' Result returns.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Throws before the cast, so the node of a failed completion is never reached.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element comes back as a Nothing node, and calling a member such as
                ' InnerXml on it throws NullReferenceException.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_GetMember_ByID_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the DataSet in element 0 by reference.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Like its sibling keyed by address, this keeps the caller token as UserState so
        ''' overlapping lookups can be told apart.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Runs again on every read of Result.
                Me.RaiseExceptionIfNecessary
                ' Hands out the same instance on every read. A handler that wants an independent
                ' copy calls Copy on the result.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_GetMember_ByID_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Element 0 should hold an XmlNode; the declared type is Object.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' No check is made on the node's type when it is stored.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' A cancel throws InvalidOperationException here even when a node was stored.
                Me.RaiseExceptionIfNecessary
                ' An XmlDocument passes because it derives from XmlNode, but a string that holds
                ' XML text does not convert and throws InvalidCastException.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_GetMembers_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' One DataSet in element 0 is all Result reads.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The DataSet is kept as given, so memory for large member lists stays held for as long as
        ''' this object is referenced.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Blocks the read on a failure or a cancel, as elsewhere.
                Me.RaiseExceptionIfNecessary
                ' A DataTable in element 0 is not a DataSet and throws InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetBouncesByCampaign_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' For this class element 0 is the DataSet to return.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' A completion that both failed and carries a DataSet still keeps it here, but Result
        ''' never returns it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A handler that first checks e.Error Is Nothing and Not e.Cancelled never hits
                ' this throw.
                Me.RaiseExceptionIfNecessary
                ' The cast neither validates nor copies the DataSet; its schema is whatever the
                ' creator supplied.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetBouncesByCampaign_DataSet2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Mirrors the DataSet class without the 2 suffix, field for field.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Identical construction to that class; only the type name differs, so each has its own
        ''' delegate.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws TargetInvocationException when Error is set, InvalidOperationException
                ' when cancelled.
                Me.RaiseExceptionIfNecessary
                ' The same DataSet object for every reader; changes by one handler are seen by the
                ' next.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetBouncesByCampaign_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Text form of the bounce data, held in element 0.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Holds the array, failure and token unchanged.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A handler that catches TargetInvocationException should inspect InnerException
                ' for the real cause.
                Me.RaiseExceptionIfNecessary
                ' Returns the stored text as is; nothing here splits or parses it.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetBouncesByCampaign_String2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The text variant with the 2 suffix, built the same way as the one without it.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The constructor is Friend, so only code in this assembly can supply the array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Guards the read exactly as the sibling does.
                Me.RaiseExceptionIfNecessary
                ' An element that is already a String is returned as the same instance, with no
                ' conversion cost.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetBouncesByCampaign_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Element 0 is expected to be an XmlNode.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The node keeps its owner document alive for as long as this object is referenced.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' No node is handed out on a failure.
                Me.RaiseExceptionIfNecessary
                ' Returns the same node each time. A handler that needs an independent node calls
                ' CloneNode(True) on the result.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetBouncesByCampaign_XML2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Same store as the XML class without the 2 suffix.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Stores references only; no XML is parsed during construction.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Checked on each read, not cached.
                Me.RaiseExceptionIfNecessary
                ' Any XmlNode subtype passes the cast, and other types throw InvalidCastException.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetComplaintsByCampaign_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Text value held in element 0.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The userState object is returned as UserState without being inspected.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The failure is thrown again on each read of Result, not just once.
                Me.RaiseExceptionIfNecessary
                ' Nothing stays Nothing, and a number turns into its text form.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetForwards_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' DataSet expected in element 0.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The DataSet is not cloned, so it stays shared with its creator.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Blocks the read when the completion failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' A Nothing DataSet passes through as Nothing, so test it before reading Tables.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetForwards_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Text variant of the forwards data.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Keeps whatever array it is given, empty ones included.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Stops the read before the index, so an empty array on a failed call throws the
                ' failure rather than IndexOutOfRangeException.
                Me.RaiseExceptionIfNecessary
                ' An empty array on success throws IndexOutOfRangeException here.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetForwards_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' XmlNode expected in element 0.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The node and its document are held by reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' A cancel throws here even if a node is present.
                Me.RaiseExceptionIfNecessary
                ' Edits that a handler makes to the returned node are seen by any later reader of
                ' Result.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetMassEmailInformation_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Element 0 is expected to be a DataSet.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Nothing is copied, so the stored DataSet and the returned one are the same object.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Guards the cast the same way as every other class here.
                Me.RaiseExceptionIfNecessary
                ' An element of another type throws InvalidCastException; Nothing yields Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetMassEmailInformation_DataSet2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Same store as the DataSet class without the 2 suffix.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Built identically; its separate type only ties it to its own delegate.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A failed completion throws here and a cancelled one throws
                ' InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' Returns the same DataSet instance on every read.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetMassEmailInformation_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the text form in element 0.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Arguments are kept exactly as received.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The exception thrown here carries Error as its InnerException.
                Me.RaiseExceptionIfNecessary
                ' No empty-string default: a Nothing element reads as Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetMassEmailInformation_String2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Text variant with the 2 suffix, shaped like the one without it.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend constructor; the caller token is kept for UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Runs before the index on every read.
                Me.RaiseExceptionIfNecessary
                ' A non-string element turns into text, for example a Long 100 becomes "100".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetMassEmailInformation_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' XmlNode expected in element 0.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Stores references only.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' A failed completion never hands out its node.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element reads as a Nothing node; guard before using members such as
                ' ChildNodes.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetMassEmailInformation_XML2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Same store as the XML class without the 2 suffix.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Identical construction, declared as its own type.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Checked on each read.
                Me.RaiseExceptionIfNecessary
                ' Derived node types pass, and any other type throws InvalidCastException.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetReplies_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' DataSet expected in element 0.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Kept by reference, not copied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Blocks the read on failure or cancel.
                Me.RaiseExceptionIfNecessary
                ' Shared instance, so a handler that needs private changes works on DataSet.Copy
                ' instead.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetReplies_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Text form held in element 0.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' No checks on entry.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The guard is the same as in every Result getter in this file.
                Me.RaiseExceptionIfNecessary
                ' Text is returned unchanged when it is already a String.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetReplies_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' XmlNode expected in element 0.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The node is held, not parsed or copied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Throws before any node is read.
                Me.RaiseExceptionIfNecessary
                ' The same node instance goes to every reader.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetSentMessageCountCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' For this class element 0 is expected to be a count held as a boxed Integer.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The count stays boxed inside the array until Result unboxes it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' A failed request throws here, so a count is never reported for a call that did
                ' not complete.
                Me.RaiseExceptionIfNecessary
                ' Converts by VB rules. Nothing becomes 0, so an absent value and a real zero look
                ' alike; a numeric string "15" becomes 15; a Double 2.5 becomes 2 because halves
                ' round to even; a non-numeric string throws InvalidCastException.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetUnsubscribesAll_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' DataSet expected in element 0.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Stored without copying.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Blocks the read on failure or cancel.
                Me.RaiseExceptionIfNecessary
                ' Nothing yields Nothing, and any type other than DataSet throws
                ' InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetUnsubscribesAll_DataSet2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Same store as the DataSet class without the 2 suffix.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Identical constructor, tied to its own delegate type.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Checked again on every read.
                Me.RaiseExceptionIfNecessary
                ' The same DataSet instance is returned each time.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetUnsubscribesAll_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Text held in element 0.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Keeps the arguments as given.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The failure travels out as TargetInvocationException and a cancel as
                ' InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' Nothing stays Nothing, so test before using the text.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetUnsubscribesAll_String2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Text variant with the 2 suffix.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Built like the one without the suffix.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Guards every read.
                Me.RaiseExceptionIfNecessary
                ' Only element 0 is returned.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetUnsubscribesAll_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' XmlNode expected in element 0.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Reference kept, not copied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' No node is exposed for a failed call.
                Me.RaiseExceptionIfNecessary
                ' The node is shared between readers.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetUnsubscribesAll_XML2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Same store as the XML class without the 2 suffix.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Identical constructor with a separate type.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Runs before the cast.
                Me.RaiseExceptionIfNecessary
                ' Derived node types pass, and other types throw InvalidCastException.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetUnsubscribesByCampaign_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' DataSet expected in element 0.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The DataSet is held as given.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Failure or cancel blocks the read.
                Me.RaiseExceptionIfNecessary
                ' The same instance is returned on each read.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetUnsubscribesByCampaign_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Text held in element 0.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' No validation on entry.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws before the index is read.
                Me.RaiseExceptionIfNecessary
                ' A non-string element converts to text; a Nothing element gives Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetUnsubscribesByCampaign_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' XmlNode expected in element 0.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Stored by reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' A cancel or failure throws here.
                Me.RaiseExceptionIfNecessary
                ' The same node goes to every reader.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SendMassEmailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the text reply of the send in element 0.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' A failed send keeps its exception here; Result then throws instead of returning text.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Reading Result is the point where a send failure surfaces, wrapped in
                ' TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' Returns the stored text unchanged; nothing here checks whether it reports
                ' success.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SendMassEmailPreviousCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Same single-value store as the send class above.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The caller token lets a handler match this reply to the send that started it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Guards the read as elsewhere.
                Me.RaiseExceptionIfNecessary
                ' Nothing stays Nothing, so test before use.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SendMassEmailPrevious2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Same store as the class without the 2 suffix.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Identical constructor with its own type and delegate.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws on a failure or a cancel.
                Me.RaiseExceptionIfNecessary
                ' Only element 0 is returned, converted to text.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SendMassEmailRawCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Text reply held in element 0.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' All arguments are kept as received.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Last guard in the file, the same as every other: failure first, then cancel.
                Me.RaiseExceptionIfNecessary
                ' Returns the first element as a String; an empty array throws
                ' IndexOutOfRangeException here.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class

End Namespace
