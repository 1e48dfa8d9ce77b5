' Defines the completion arguments that the mail service client's asynchronous calls pass to their
' completed events. Each class takes the call's raw result array together with its error,
' cancellation flag and caller state, passes the last three to AsyncCompletedEventArgs, and keeps
' the array. Where a class declares Result, it first asks the base class to throw for a failed or
' cancelled call and only then converts element 0 to the return type: String, Integer, Boolean,
' Integer(), XmlNode or DataSet. Option Strict Off lets the String, Integer and Boolean
' conversions be decided at run time from the element's actual type.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel

' The rest of this JangoMail proxy's *CompletedEventArgs types, which the event-handler delegates
' in Reference.2.vb and Reference.3.vb name: taken from the same generated service in 017, 023,
' 029 and 032.
Namespace com.jangomail.api

''' <summary>
''' Completion arguments whose Result is a String. DebuggerStepThrough makes the debugger step over
''' its members instead of into them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class AddGroupFieldCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Written once in the constructor and read only by Result.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Nothing is checked here. A Nothing or empty array is accepted and fails only when Result is
    ''' read after a successful call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            ' When both Error and Cancelled are set, the Error check wins: a
            ' TargetInvocationException is thrown, with the original exception as its
            ' InnerException.
            Me.RaiseExceptionIfNecessary()
            ' A String element passes through unchanged. With Option Strict Off, a boxed Integer 7
            ' would come back as "7".
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class
    
''' <summary>
''' Completion arguments whose String Result is guarded by the base class's error and cancellation
''' check.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class AddGroupField_BigCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Holds the call's return values. Result looks at slot 0 only.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' exception, cancelled and userState are passed on unchanged. A handler reads them back
    ''' through Error, Cancelled and UserState, none of which throws.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            ' Reading Error or Cancelled first avoids this throw, since those properties never
            ' throw.
            Me.RaiseExceptionIfNecessary()
            ' An empty string in slot 0 stays an empty string and is not turned into Nothing.
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class
    
''' <summary>
''' Completion arguments with a String Result. DesignerCategory("code") keeps the designer from
''' opening the class as a visual component.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class AddGroupMemberCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    ''' <summary>
    ''' The base constructor runs first and stores the three status values. results is assigned
    ''' afterwards and is not read until Result is called.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Keeps the caller's array itself, so this object and its creator share the same elements.
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            ' A cancelled call with no error raises InvalidOperationException here instead of
            ' returning a value.
            Me.RaiseExceptionIfNecessary()
            ' With the run-time conversion that Option Strict Off allows, a boxed Boolean True
            ' would come back as "True".
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class
    
''' <summary>
''' Completion arguments whose Result converts slot 0 to String after the error and cancellation
''' check.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class AddGroupMemberStringCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Private and never exposed directly. Result is the only public way to its contents.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' UserState returns the object the caller supplied when starting the call, so a handler can
    ''' tell several calls of the same operation apart.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            ' Throws on every read while Error or Cancelled is set. Reading again does not clear
            ' the condition.
            Me.RaiseExceptionIfNecessary()
            ' An element that is neither a String nor a value the run-time conversion understands,
            ' such as an XmlNode, throws InvalidCastException.
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result. Because of DebuggerStepThrough, stepping into its
    ''' members in a debugger skips over them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddTransactionalGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' No member of this class checks the array's length. A successful call must supply at
        ''' least one element for Result to work.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Takes the status values as given and throws nothing itself. All error reporting waits
        ''' until Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' With Error set, the base class wraps it in TargetInvocationException, so catch
                ' that type and read InnerException for the original failure.
                Me.RaiseExceptionIfNecessary
                ' A boxed Char 'A' would convert to "A", and Nothing comes back as Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result. It checks for failure before reading the array,
    ''' like the classes around it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AuthenticateUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Shared with the creator by reference. No copy is made when the object is built or when
        ''' Result is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Nothing is validated here, so building the object never fails because of a bad array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Runs before the index, so a failed call reports its own error and not a failure
                ' from reading the array.
                Me.RaiseExceptionIfNecessary
                ' Returns the same String instance on every read. Strings cannot be changed, so a
                ' caller cannot alter what later reads see.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
''' <summary>
''' Completion arguments that return slot 0 as a String once the call has neither failed nor been
''' cancelled.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class DeleteGroupByIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Slot 0 carries the return value. Any later slots are kept but never read.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' The base class exposes cancelled through Cancelled and exception through Error. Both are
    ''' plain getters that never throw.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            ' Error takes precedence: a call that both failed and was cancelled reports the
            ' failure, not the cancellation.
            Me.RaiseExceptionIfNecessary()
            ' With Option Strict Off this is a run-time conversion, so a boxed Long 12 would
            ' become "12".
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class
    
''' <summary>
''' Completion arguments whose String Result is read from slot 0 after the success check.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class DeleteGroupByNameCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Filled once and never replaced, so Result returns the same element however often it is read.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' userState is stored in the base class exactly as passed, including Nothing.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            ' Throws instead of returning a default, so a handler cannot mistake a failed call for
            ' an empty reply.
            Me.RaiseExceptionIfNecessary()
            ' A String element, including an empty one, is returned as the same instance.
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class
    
''' <summary>
''' Completion arguments with a String Result, guarded by the base class's checks.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class DeleteGroupFieldCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' No setter or other member writes this field after construction.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Passing cancelled as True with exception Nothing gives an object whose Result always throws
    ''' InvalidOperationException.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            ' The original exception is the InnerException of the TargetInvocationException raised
            ' here.
            Me.RaiseExceptionIfNecessary()
            ' Nothing in slot 0 returns Nothing, so test the reply before calling string methods
            ' on it.
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class
    
''' <summary>
''' Completion arguments with a String Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class DeleteGroupMemberCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Holds the raw values the call returned. This class reads slot 0 and nothing else.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' The array is taken as is, so the caller can still change its elements after this constructor
    ''' returns.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            ' A handler that first tests Error Is Nothing AndAlso Not Cancelled can read Result
            ' without a try block.
            Me.RaiseExceptionIfNecessary()
            ' With Option Strict Off, a boxed Integer 0 would convert to "0", not to an empty
            ' string.
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class
    
''' <summary>
''' Completion arguments whose Result returns slot 0 as a String after the success check.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class DeleteMassEmailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Its length is never checked. Result relies on slot 0 existing once the call has succeeded.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Takes four arguments: the result array, plus the three values the base class keeps.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            ' For a cancelled call this raises InvalidOperationException, and the array is never
            ' touched.
            Me.RaiseExceptionIfNecessary()
            ' Returns Nothing when slot 0 is Nothing, without raising an error.
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class
    
''' <summary>
''' Completion arguments whose String Result is read from slot 0 only after the base class's success
''' check.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class GetBounceListAll2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Only element 0 is ever read. Result indexes it only after the error and cancellation check,
    ''' so a failed or cancelled call never depends on what this array holds.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Friend, so only code in this assembly can build one. Outside code can only read it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' The base class keeps exception, cancelled and userState. Error, Cancelled and UserState
        ' expose them, and RaiseExceptionIfNecessary reads them.
        MyBase.New(exception, cancelled, userState)
        ' The array reference is stored, not copied, so later writes to the caller's array show
        ' through Result.
        Me.results = results
    End Sub

    ''' <summary>
    ''' Result throws instead of returning when the call did not succeed. A non-null Error comes
    ''' back wrapped in a TargetInvocationException, and a cancelled call raises
    ''' InvalidOperationException. Check Error and Cancelled first to avoid needing a try block.
    ''' </summary>
    Public ReadOnly Property Result() As String
        Get
            ' This must run before the index below. If the order were reversed, a failed call
            ' whose array is Nothing or empty would surface as NullReferenceException or
            ' IndexOutOfRangeException and hide the real error.
            Me.RaiseExceptionIfNecessary()
            ' A Nothing element returns Nothing, so callers need a null check even after a
            ' successful call.
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetBounceListAllCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The reply values as given to the constructor, in order.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState may be Nothing. The base class stores it unchanged, and UserState returns it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws on every read of Result for a failed call. Nothing is cached between
                ' reads.
                Me.RaiseExceptionIfNecessary
                ' Under the run-time conversion, a boxed Boolean False would become "False".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
''' <summary>
''' Completion arguments whose Result is the String in slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class GetBounceListNormal2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Keeps a reference to the creator's array. Its elements are not copied.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Only stores its arguments, so it cannot throw for any combination of them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            ' A set Error is rethrown wrapped in TargetInvocationException, even when Cancelled is
            ' also set.
            Me.RaiseExceptionIfNecessary()
            ' An object that is not a String and cannot be converted, such as a DataSet, throws
            ' InvalidCastException.
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetBounceListNormalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only Result reads this array, and only after the success check.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' exception, cancelled and userState go straight to the base class. results is the only
        ''' state this class adds.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Must stay before the index, because a failed call may arrive with an array that
                ' has no slot 0.
                Me.RaiseExceptionIfNecessary
                ' An empty string comes back as an empty string. Only Nothing comes back as
                ' Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
''' <summary>
''' Completion arguments that return slot 0 as a String once the call has succeeded.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class GetBounceListNormal_IncludePast2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Set in the constructor. No other member assigns it.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' A caller can pass an empty array here without error. The problem shows only as
    ''' IndexOutOfRangeException when Result is read after a successful call.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            ' Reading Cancelled first lets a handler deal with a cancelled call without catching
            ' InvalidOperationException.
            Me.RaiseExceptionIfNecessary()
            ' With Option Strict Off, a boxed Short 3 converts to "3".
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetBounceListNormal_IncludePastCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the call's return values. Only slot 0 is used.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The three status values are stored in the base class, where Result's check reads them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Error is checked before Cancelled, and whichever is found first decides the
                ' exception type.
                Me.RaiseExceptionIfNecessary
                ' Returns the stored String instance itself, or Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is an Integer converted from slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetGroupMemberCountCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 may hold a boxed Integer or another convertible value. A boxed Long above
        ''' 2147483647 would throw OverflowException when Result converts it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No conversion happens at construction. A value that cannot become an Integer fails only
        ''' when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Unboxes the first element. Under VB rules a Nothing element becomes 0, which looks the
        ''' same as an empty group.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                ' A failed call throws here, so an exception, not 0, signals that no count came
                ' back.
                Me.RaiseExceptionIfNecessary
                ' A boxed Integer unboxes directly. With Option Strict Off, a String element such
                ' as "12" is converted at run time to 12, and non-numeric text throws
                ' InvalidCastException.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
''' <summary>
''' Completion arguments whose Result is an Integer array taken from slot 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class GetMassEmailReportCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Slot 0 must itself be an Integer() for Result to succeed. An Object() whose elements happen
    ''' to be Integers is a different type and fails the cast.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Stores the results array without looking at the type of slot 0.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' Returns the stored array itself, not a copy, so a handler that writes into it changes what
    ''' every later read of Result sees.
    ''' </summary>
    Public ReadOnly Property Result() As Integer()
        Get
            ' Runs before the cast, so a failed call never reaches the type check.
            Me.RaiseExceptionIfNecessary()
            ' CType from Object to Integer() is a reference cast. An array of another element
            ' type, such as Long(), throws InvalidCastException, and a Nothing element returns
            ' Nothing.
            Return CType(Me.results(0), Integer())
        End Get
    End Property
End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetMassEmailReport_Multiple_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The reply values in the order they were supplied.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' All four arguments are kept as given, without checks or copies.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' A failed call raises TargetInvocationException here, and its InnerException is
                ' the value Error returns.
                Me.RaiseExceptionIfNecessary
                ' With Option Strict Off, a boxed Integer 42 in slot 0 would come back as "42".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result. This class has no DebuggerStepThrough, so the
    ''' debugger steps into its members.
    ''' </summary>
    Public Class GetSpamScoreCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Private, and reached only through Result.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The base class keeps exception, cancelled and userState. This class adds only the
        ''' results array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' A cancelled call throws InvalidOperationException before the array is read.
                Me.RaiseExceptionIfNecessary()
                ' Nothing returns Nothing, and an empty string returns an empty string.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is an XmlNode taken from slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTransactionalIDsFromCustomIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the return values. Slot 0 should be an XmlNode or Nothing.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The node is neither cloned nor checked when stored.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Runs before the cast, so a failed call reports its Error rather than an
                ' InvalidCastException.
                Me.RaiseExceptionIfNecessary
                ' XmlElement and the other types derived from XmlNode pass this cast unchanged.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is an XmlNode. With no DebuggerStepThrough, its members
    ''' can be stepped into.
    ''' </summary>
    Public Class GetTransactionalIDsFromRelayIDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot 0 is read as an XmlNode. No other slot is used.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend, so only code in this assembly creates these arguments. The results array is the
        ''' one the completion callback received.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The status values go to the base class first, and the array is stored afterwards.
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference, so the node in slot 0 is the same instance the creator put there.
            Me.results = results
        End Sub

        ''' <summary>
        ''' The response is returned as an XmlNode, left for the caller to parse.
        ''' </summary>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' When Error and Cancelled are both set, Error decides: the result is a
                ' TargetInvocationException, not an InvalidOperationException.
                Me.RaiseExceptionIfNecessary()
                ' Reached only when the call neither failed nor was cancelled, so results is
                ' present and index 0 holds the return value.
                Return CType(Me.results(0), System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetUnsubscribeList2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The reply values. Result reads index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Building the object with cancelled set to True makes every read of Result throw,
        ''' whatever the array holds.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' The check runs on each read, so reading Result twice after a failure throws
                ' twice.
                Me.RaiseExceptionIfNecessary
                ' With Option Strict Off, a boxed Decimal 5 would convert to "5".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetUnsubscribeListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Never reassigned after construction.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The array is not copied, so later changes the creator makes to its elements show up in
        ''' Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' The InvalidOperationException for a cancelled call carries no inner exception.
                ' Only a failure has one.
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing for a Nothing element.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result. The class has no DebuggerStepThrough, so the
    ''' debugger can step into it.
    ''' </summary>
    Public Class GetViewAsWebPageURLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot 0 holds the single value that Result converts. Other slots go unread.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Stores the four arguments and throws for none of them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' A cancelled call throws InvalidOperationException here, before slot 0 is read.
                Me.RaiseExceptionIfNecessary()
                ' Reached only after a successful call; index 0 holds the single string return
                ' value.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result returns slot 0 as a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_DeleteAllMembersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same contract: Result throws for a failed or cancelled call, and otherwise returns slot
        ''' 0 as a String.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The three status values belong to the base class. This class stores only the array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The creator's array is kept as is, not copied.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A failure is rethrown as TargetInvocationException. Read its InnerException for
                ' the underlying error.
                Me.RaiseExceptionIfNecessary
                ' Option Strict Off lets a boxed Integer 3 convert to "3" at run time.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_DeleteBulkMembersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the return value, and Result reads nothing else.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No argument is checked, so a Nothing results array is accepted.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Reading Result on a cancelled call always throws InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 gives Nothing, so test the reply before calling methods on it.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
''' <summary>
''' Completion arguments with a String Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class Groups_EditMember_ByAddressCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Private storage for the call's return values.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' userState comes back unchanged, so a handler can match this completion to the call that
    ''' supplied it.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            ' Throws before the array is touched, so an empty array on a failed call never
            ' matters.
            Me.RaiseExceptionIfNecessary()
            ' A String element passes through as the same instance.
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class
    
''' <summary>
''' Completion arguments with a String Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class Groups_EditMember_ByIDCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Assigned once, and read only by Result.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' When built with exception set, every later read of Result throws, while Error returns that
    ''' exception unchanged.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            ' Error wins over Cancelled when both are set.
            Me.RaiseExceptionIfNecessary()
            ' With Option Strict Off, a boxed Boolean True becomes "True".
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is a DataSet taken from slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_GetMember_ByAddress_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 should hold a DataSet or Nothing.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The DataSet is stored by reference, not cloned.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Runs first, so a failed call surfaces its Error rather than a cast failure.
                Me.RaiseExceptionIfNecessary
                ' A typed DataSet subclass passes this cast unchanged. A DataTable on its own
                ' throws InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is an XmlNode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_GetMember_ByAddress_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the node that Result returns.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores references only. The node is not parsed, cloned or checked.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' A cancelled call raises InvalidOperationException here.
                Me.RaiseExceptionIfNecessary
                ' An XmlDocument is itself an XmlNode and would pass, but a String holding XML
                ' text throws InvalidCastException.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is a DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_GetMember_ByID_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Every read of Result shares the DataSet in slot 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Nothing is validated at construction.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A failure throws TargetInvocationException, with the original error as its
                ' InnerException.
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 comes back as Nothing, and a DataSet with no tables comes back
                ' as is.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is an XmlNode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_GetMember_ByID_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Kept as supplied. Slot 0 is the node that gets returned.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The status values go to the base class, and its check in Result reads them back.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Throws on every read while Error or Cancelled is set.
                Me.RaiseExceptionIfNecessary
                ' Returns the same node instance each time, or Nothing.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is a DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_GetMembers_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the return values. Only slot 0 is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array without copying it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Error is checked before Cancelled, so a call that both failed and was cancelled
                ' reports the failure.
                Me.RaiseExceptionIfNecessary
                ' The same object is returned each time, so changes a handler makes to its tables
                ' are seen by any other reader.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is the String in slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_GetMembers_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply values in the order they were supplied. Every Result getter in this file
        ''' reads slot 0 only, so any further slots are ignored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' This constructor is Friend, so only code in this assembly can build these arguments. The
        ''' array is kept by reference, not copied, so any later change its creator makes to the
        ''' elements shows through Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor sets Error, Cancelled and UserState, which
            ' RaiseExceptionIfNecessary reads when Result is accessed.
            MyBase.New(exception, cancelled, userState)
            ' Stored after the base constructor has already recorded the status values.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Each read checks the outcome again and nothing is cached. A handler can read Result
        ''' several times and gets the same element each time.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' Throws before the array is read. A failed call raises a
                ' TargetInvocationException that wraps Error, and a cancelled call raises an
                ' InvalidOperationException. Because this check comes first, slot 0 is never
                ' indexed for a call that did not complete. A handler that would rather not catch
                ' these should test Error and Cancelled before reading Result.
                Me.RaiseExceptionIfNecessary
                ' Converting from Object to String with CType happens at run time. Nothing in slot
                ' 0 comes back as Nothing, and a String passes through unchanged. Other values go
                ' through the Visual Basic string conversion, which throws InvalidCastException
                ' for types it cannot handle. An empty array throws IndexOutOfRangeException here,
                ' and a Nothing array throws NullReferenceException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is an XmlNode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_GetMembers_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the XmlNode, or Nothing.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The node is not cloned here, so it stays tied to the document that created it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Every read returns the same node instance held in the array, so edits a handler makes to
        ''' the node are seen by later reads. Test for Nothing before walking it.
        ''' </summary>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' A failed call throws TargetInvocationException here, before the cast runs.
                Me.RaiseExceptionIfNecessary
                ' Converting to XmlNode is a cast, not a conversion. A string or any other object
                ' that is not an XmlNode throws InvalidCastException here. Derived node types such
                ' as XmlElement pass, and Nothing passes through as Nothing.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_RenameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The raw return values. Result reads slot 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Accepts any arguments without checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' A cancelled call raises InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' With Option Strict Off, a boxed Integer -1 converts to "-1".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ImportGroupMembersFromData2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Written only by the constructor.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState can be any object or Nothing, and it is passed to the base class unchanged.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' The check runs on every read. Nothing is cached after the first read.
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing for a Nothing element, and otherwise the same String instance.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ImportGroupMembersFromDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Return values in order. Result uses the first.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base class records whether the call was cancelled, and Result checks that flag.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' A failure is rethrown wrapped in TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' An element that is neither a String nor convertible, such as a DataSet, throws
                ' InvalidCastException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ImportGroupMembersFromFile2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' A reference to the creator's array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Nothing is validated, so construction cannot fail because of the array's contents.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Runs before any indexing, so the shape of the array never matters for a failed
                ' call.
                Me.RaiseExceptionIfNecessary
                ' Under Option Strict Off, a boxed Long 100 converts to "100".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ImportGroupMembersFromFileCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Assigned once, in the constructor.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array and passes the three status values to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' A call that was cancelled without an error gives InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' Nothing comes back as Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is a Boolean converted from slot 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class IsMemberInGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 may hold a boxed Boolean. With Option Strict Off, a boxed Integer 0 converts to
        ''' False and 2 converts to True.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No conversion is attempted here. A value that cannot be converted fails only when Result
        ''' is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A failed call throws here rather than returning False. Read Error first if "not a
        ''' member" and "unknown" must be kept apart.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Runs before the conversion, so a failed call never reaches the Boolean
                ' conversion.
                Me.RaiseExceptionIfNecessary
                ' Under VB conversion rules a Nothing element becomes False. A String element such
                ' as "True" is converted at run time, and other text throws InvalidCastException.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class MergeEmailListsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The call's return values. Slot 0 is the one used.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The status values go to the base class, and the array is kept by reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' If Error or Cancelled is set, this throws on every read.
                Me.RaiseExceptionIfNecessary
                ' Option Strict Off lets a boxed Integer 9 come back as "9".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class PauseMassEmailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Read only by Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No argument is checked or copied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' A failure is reported as a TargetInvocationException that wraps Error.
                Me.RaiseExceptionIfNecessary
                ' An empty string stays empty, and Nothing stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetAccountUsage_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply values.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array after the base class has recorded exception, cancelled and userState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' A cancelled call throws InvalidOperationException, and a failed one throws
                ' TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' A String element is returned as the same instance.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is an XmlNode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetAccountUsage_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the node.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The node is kept by reference and not inspected.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Runs first, so a failed call never reaches the cast.
                Me.RaiseExceptionIfNecessary
                ' An XmlElement or XmlDocument in slot 0 passes, while a String throws
                ' InvalidCastException.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is a DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetAllClicks_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the DataSet, or Nothing.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Nothing is validated or cloned at construction.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Error takes precedence over Cancelled.
                Me.RaiseExceptionIfNecessary
                ' A DataTable or any other object that is not a DataSet throws
                ' InvalidCastException, while a typed DataSet subclass passes.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetAllClicks_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The return values, in order.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stored as passed.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws before the array is read when the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' A boxed Integer 12 would convert to "12".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is an XmlNode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetAllClicks_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the node in slot 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No copy of the node is made.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' A cancelled call throws InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' Returns the same node each time, or Nothing.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is a DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetMailboxFull_DatasetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base constructor records exception, cancelled and userState, and this one adds the
        ''' array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A failure surfaces as TargetInvocationException, whose InnerException is the
                ' value of Error.
                Me.RaiseExceptionIfNecessary
                ' Returns the stored DataSet instance, which every reader shares.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetMailboxFull_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The return values. Slot 0 is the one read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The arguments are stored without checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' A call cancelled without an error raises InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' Under Option Strict Off, a boxed Boolean False would convert to "False".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is an XmlNode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetMailboxFull_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is the node that gets returned.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores references only.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Error is checked before Cancelled.
                Me.RaiseExceptionIfNecessary
                ' Any subtype of XmlNode passes the cast, and Nothing returns Nothing.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is a DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetMassEmailInformation_DataSet2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same contract as the class above: Result throws for a failed or cancelled call, and
        ''' otherwise returns slot 0 as a DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array after passing the status values to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Not copied, so the array is shared with its creator.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws before the cast for a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' A DataSet subclass passes, and any other type throws InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Reports_GetMassEmailInformation_DataSet3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds a DataSet. The error check and cast rules match
        ''' Reports_GetMailboxFull_DatasetCompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The status values go to the base class. No argument is checked.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A failed call raises a TargetInvocationException that wraps Error.
                Me.RaiseExceptionIfNecessary
                ' Returns the same DataSet instance on every read.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is a DataSet. Its attributes are listed in a different
    ''' order from its neighbours', with the same effect.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Class Reports_GetMassEmailInformation_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot 0 holds the DataSet.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Stores the four arguments without checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A cancelled call gives InvalidOperationException, and a failed one gives
                ' TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 gives Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetMassEmailInformation_String2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The return values. Only slot 0 is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState is passed on unchanged, for UserState to return.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws on every read while the call is marked as failed or cancelled.
                Me.RaiseExceptionIfNecessary
                ' Under the run-time conversion, a boxed Integer 5 becomes "5".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Reports_GetMassEmailInformation_String3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the text result. The error check and conversion rules match
        ''' Reports_GetPageViews_StringCompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array and passes the three status values to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Shared with the creator, not copied.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' The base class checks Error before Cancelled.
                Me.RaiseExceptionIfNecessary
                ' Nothing returns Nothing, and a String returns itself.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetMassEmailInformation_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Typed completion data for one asynchronous operation. It keeps the raw result array from
        ''' the call and reads slot 0 only once the call is known to have succeeded.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Because the constructor is Friend, only code in this assembly can create these objects.
        ''' The array is stored as passed, not copied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps the status values that Result's check reads.
            MyBase.New(exception, cancelled, userState)
            ' Stored as a reference, so elements the creator changes later show through Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws InvalidOperationException when the call was cancelled, or
                ' TargetInvocationException wrapping Error when it failed. It must come before the
                ' read of slot 0, since the array need not hold a value in either case.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 holds the return value, and Nothing passes through as Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is an XmlNode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetMassEmailInformation_XML2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same contract: Result throws for a failed or cancelled call, and otherwise returns slot
        ''' 0 as an XmlNode.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores references. The node is not validated.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is the creator's own.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' A failed call raises TargetInvocationException, with Error as its
                ' InnerException.
                Me.RaiseExceptionIfNecessary
                ' A String of XML text is not an XmlNode, so it throws InvalidCastException.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Reports_GetMassEmailInformation_XML3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds an XmlNode. The error check and cast rules match
        ''' Reports_GetMailboxFull_XMLCompletedEventArgs.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Passes exception, cancelled and userState to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Runs before the cast on every read.
                Me.RaiseExceptionIfNecessary
                ' Returns the same node instance, or Nothing.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is an XmlNode.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    Public Class Reports_GetMassEmailInformation_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot 0 holds the node.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Nothing is checked or copied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' A cancelled call raises InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' An XmlElement passes the cast as an XmlNode.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is a DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetOpens_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the arguments without checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A failure throws TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' A typed DataSet subclass passes, and other types throw InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetOpens_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The return values.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The status values go to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Error is checked before Cancelled.
                Me.RaiseExceptionIfNecessary
                ' A boxed Integer 1 becomes "1".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is an XmlNode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetOpens_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the node.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only references are kept.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Throws before the cast.
                Me.RaiseExceptionIfNecessary
                ' Nothing returns Nothing.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is a DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetPageViews_DatasetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Nothing is validated at construction.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is shared, not copied.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The DataSet is handed out by reference on every read. A handler that edits its tables or
        ''' rows changes what every other reader of this object sees.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A failed call throws here, before the cast.
                Me.RaiseExceptionIfNecessary
                ' This is a cast, not a conversion. The element must already be a DataSet or a
                ' subclass of one, or InvalidCastException is thrown. Nothing comes back as
                ' Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetPageViews_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The return values. Slot 0 is the one read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No argument is checked.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' A cancelled call throws InvalidOperationException before any read.
                Me.RaiseExceptionIfNecessary
                ' Nothing returns Nothing, and an empty string stays empty.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is an XmlNode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetPageViews_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the node, or Nothing.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores references without inspecting them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Error is checked before Cancelled.
                Me.RaiseExceptionIfNecessary
                ' Any subtype of XmlNode passes, and other objects throw InvalidCastException.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is a DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetRecipientActions_DatasetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The DataSet is neither cloned nor checked here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' A failure throws TargetInvocationException, with Error as its InnerException.
                Me.RaiseExceptionIfNecessary
                ' Returns the same DataSet instance on every read.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetRecipientActions_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The reply values, in order.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The base class stores userState as passed.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws on every read of a failed or cancelled call.
                Me.RaiseExceptionIfNecessary
                ' A boxed Integer 20 would come back as "20".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is an XmlNode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetRecipientActions_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the node.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No copy is made.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' A cancelled call throws InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' Returns the stored node, or Nothing.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is a DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetRecipients_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the DataSet, or Nothing.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the four arguments without checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Runs before the cast on every read.
                Me.RaiseExceptionIfNecessary
                ' A DataTable on its own is not a DataSet, so it throws InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetRecipients_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The return values.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The status values go to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Error takes precedence over Cancelled.
                Me.RaiseExceptionIfNecessary
                ' A String returns itself, and Nothing returns Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is an XmlNode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetRecipients_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the node.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only references are kept.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' A failed call throws TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' An XmlElement passes, while a String throws InvalidCastException.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetSMTPLogCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The raw reply values.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No argument is checked.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' A cancelled call throws InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' With Option Strict Off, a boxed Long 7 converts to "7".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetSMTPLog_TransactionalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the array by reference.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws before the array is read.
                Me.RaiseExceptionIfNecessary
                ' Nothing returns Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is an Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetSentMessageCountCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result throws for a failed or cancelled call, and otherwise converts slot 0 to Integer.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No conversion happens here. Later, under Option Strict Off, a boxed Double 2.5 in slot 0
        ''' converts to 2 and 3.5 converts to 4, because Visual Basic rounds halves to the even
        ''' number.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Integer
            Get
                ' Throws before the conversion, so a failed call never reports a count of 0.
                Me.RaiseExceptionIfNecessary
                ' CType turns Nothing into 0, so a missing value reads as 0 and cannot be told
                ' apart from a real count of 0. A value that cannot convert to Integer throws
                ' InvalidCastException.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is a DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetSurveyResponses_DatasetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Nothing is validated at construction.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Error is checked before Cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns the same DataSet on every read, and a typed subclass passes the cast.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetSurveyResponses_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The return values.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The status values go to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' A failure is wrapped in TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' A boxed Boolean True becomes "True".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is an XmlNode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetSurveyResponses_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the node.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only references are kept.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' A cancelled call raises InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' Nothing returns Nothing.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is a DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetUnsubscribesAll_DataSet2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the DataSet.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stored without checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws before the cast.
                Me.RaiseExceptionIfNecessary
                ' An object that is not a DataSet throws InvalidCastException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is a DataSet.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetUnsubscribesAll_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same contract: failure or cancellation makes Result throw before slot 0 is read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Passes the status values to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Error takes precedence over Cancelled.
                Me.RaiseExceptionIfNecessary
                ' Returns the shared DataSet instance, or Nothing.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetUnsubscribesAll_String2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The return values.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Nothing is checked.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' After a failure, every read throws.
                Me.RaiseExceptionIfNecessary
                ' A boxed Integer 4 becomes "4".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetUnsubscribesAll_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The reply values, in order.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState is stored as passed.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A cancelled call raises InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' A String returns itself.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is an XmlNode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetUnsubscribesAll_XML2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the node.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only references are kept.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' A failure raises TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' Any subtype of XmlNode passes.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is an XmlNode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0")>  _
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetUnsubscribesAll_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the node.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Nothing is copied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Throws before the cast.
                Me.RaiseExceptionIfNecessary
                ' Nothing returns Nothing.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is a DataSet. Without DebuggerStepThrough, the debugger
    ''' steps into its members.
    ''' </summary>
    Public Class Reports_Transactional_GetSingleEmailStats_DatasetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot 0 holds the DataSet.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Stores the four arguments without checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference.
            Me.results = results
        End Sub

        ''' <summary>
        ''' The response is returned as a DataSet, deserialized from the XML the server sent.
        ''' </summary>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Error is checked before Cancelled.
                Me.RaiseExceptionIfNecessary()
                ' Index 0 holds the DataSet; this line is not reached on error or cancellation.
                Return CType(Me.results(0), System.Data.DataSet)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result. This class also has no DebuggerStepThrough.
    ''' </summary>
    Public Class Reports_Transactional_GetSingleEmailStats_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The reply values.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Nothing is validated.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' A cancelled call raises InvalidOperationException.
                Me.RaiseExceptionIfNecessary()
                ' A boxed Integer 8 converts to "8".
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments whose Result is an XmlNode.
    ''' </summary>
    Public Class Reports_Transactional_GetSingleEmailStats_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot 0 holds the node.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Only references are kept.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Shared with the creator.
            Me.results = results
        End Sub

        ''' <summary>
        ''' The XML form of the same statistics request, returned as an XmlNode without further
        ''' parsing.
        ''' </summary>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Throws before the cast.
                Me.RaiseExceptionIfNecessary()
                ' An XmlElement passes, while a String throws InvalidCastException.
                Return CType(Me.results(0), System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ResumeMassEmailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The return values. Slot 0 is the one read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No argument is checked or copied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' A failure is rethrown as TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' A boxed Integer 2 converts to "2".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SMTPRelay_AddIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The reply values.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The status values go to the base class, and the array is kept.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' A cancelled call raises InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' Nothing returns Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SMTPRelay_DeleteIPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Read only by Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the arguments without checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Error is checked before Cancelled.
                Me.RaiseExceptionIfNecessary
                ' A String element returns itself.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
''' <summary>
''' Completion arguments with a String Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class SendMassEmailCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The return values, in order.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' userState is passed on unchanged.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            ' Throws on every read of a failed or cancelled call.
            Me.RaiseExceptionIfNecessary()
            ' Under Option Strict Off, a boxed Long 30 becomes "30".
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class
    
''' <summary>
''' Completion arguments with a String Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class SendMassEmailPrevious2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Slot 0 holds the reply.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Nothing is validated.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            ' A failure raises TargetInvocationException, with Error as its InnerException.
            Me.RaiseExceptionIfNecessary()
            ' Nothing returns Nothing.
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class
    
''' <summary>
''' Completion arguments with a String Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class SendMassEmailPreviousCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The reply values.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Stores the array by reference.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            ' A cancelled call raises InvalidOperationException.
            Me.RaiseExceptionIfNecessary()
            ' An empty string stays empty.
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class
    
''' <summary>
''' Completion arguments with a String Result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class SendMassEmailRawCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' The return values.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' No argument is checked.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            ' Throws before the array is read.
            Me.RaiseExceptionIfNecessary()
            ' A boxed Integer 6 becomes "6".
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SendTransactionalEmailFromTemplateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The status values go to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Error takes precedence over Cancelled.
                Me.RaiseExceptionIfNecessary
                ' A String returns itself, and Nothing returns Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.2556.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class Settings_ExternallyLaunchedEmailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 holds the text result. Reading Result throws first on error or cancellation, then
        ''' converts slot 0 to String.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Passes exception, cancelled and userState to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws on every read while the call is marked as failed or cancelled.
                Me.RaiseExceptionIfNecessary
                ' A boxed Boolean False becomes "False".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result. With no DebuggerStepThrough, its members can be
    ''' stepped into.
    ''' </summary>
    Public Class UploadAssetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' The reply values.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Stores the arguments without checks.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' A cancelled call raises InvalidOperationException.
                Me.RaiseExceptionIfNecessary()
                ' Nothing returns Nothing.
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion arguments with a String Result, also without DebuggerStepThrough.
    ''' </summary>
    Public Class UploadAttachmentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Slot 0 holds the reply.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Nothing is validated or copied.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' A failure raises TargetInvocationException.
                Me.RaiseExceptionIfNecessary()
                ' A boxed Integer 11 becomes "11".
                Return CType(Me.results(0), String)
            End Get
        End Property
    End Class    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ApproveMassEmailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Passes exception, cancelled and userState to the base class, which exposes them as
        ''' Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
    End Class
End Namespace
