' Each class carries the outcome of one finished asynchronous web service call to the handler of
' its completion event. Each constructor passes the error, the cancelled flag and the user state
' to AsyncCompletedEventArgs and keeps the raw results array. Each Result property first asks the
' base class to throw for a failed or cancelled call, then converts element 0 of that array to a
' String. The classes share this shape and differ only in their names. Option Strict Off and
' Option Explicit On apply to every class below.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.bribetor.webservice
    
    ''' <summary>
    ''' Holds the outcome of an asynchronous getactivity call: the raw results array plus the error,
    ''' cancelled flag and user state handed over by the completion callback.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getactivityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Kept as the array reference passed in; index 0 is the service's return value, and the
        ''' array is only read after a success check.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only this assembly builds these; the base class keeps the exception,
        ''' cancelled flag and userState for callers to inspect.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' RaiseExceptionIfNecessary checks Error before Cancelled, so if an exception is given
            ' and cancelled is True, Result throws TargetInvocationException rather than
            ' InvalidOperationException.
            MyBase.New(exception, cancelled, userState)
            ' Neither the reference nor the length is checked here. A successful call built with
            ' results Nothing makes Result throw NullReferenceException, and one built with an
            ' empty array makes it throw IndexOutOfRangeException.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Example: with results = {"ok"}, exception Nothing and cancelled False, Result returns
        ''' "ok". With the same array and cancelled True, Result throws before the array is read.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' Throws a TargetInvocationException wrapping the call's error, or an
                ' InvalidOperationException if the call was cancelled, so results(0) is never read
                ' for a failed call.
                Me.RaiseExceptionIfNecessary
                ' A nil response arrives as Nothing and comes back as a Nothing string rather than
                ' an error.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as getactivityCompletedEventArgs, for the getstaff call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getstaffCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only element 0 is ever read, and any later elements are ignored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState comes back unchanged through the inherited UserState property, so a handler
        ''' can match this event to the getstaff call that supplied it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' This assignment follows MyBase.New because Visual Basic requires the base
            ' constructor call to be the first statement of a constructor.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The getter throws on both error and cancellation, so read it only after checking Error
        ''' and Cancelled, or inside a Try block.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' Throws here on error or cancellation instead of returning a partial value.
                Me.RaiseExceptionIfNecessary
                ' CType from Object uses the Visual Basic string conversion, so a boxed Integer 5
                ' would come back as "5". An object with no string conversion throws
                ' InvalidCastException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as getactivityCompletedEventArgs, for the agencygetstaff call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class agencygetstaffCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Nothing in this class changes the array after construction. It is only read, by Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' A Nothing exception with cancelled False marks success, which is the only state in which
        ''' Result returns a value.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Nothing is cached, so every read repeats the check and the conversion. A failed call
        ''' therefore throws on every read.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' On error this throws TargetInvocationException, and its InnerException is the
                ' exception given to the constructor.
                Me.RaiseExceptionIfNecessary
                ' A Nothing element yields a Nothing String, so test for Nothing before calling
                ' string members on the result.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as getactivityCompletedEventArgs, for the postcodelookup call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class postcodelookupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the postcodelookup reply exactly as it was received, before any conversion to
        ''' String.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Passing an exception here does not throw. The failure only surfaces when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The reply is exposed as a single String, so any structure inside it is left to the
        ''' caller to parse.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' Throws here on error or cancellation instead of returning a partial value.
                Me.RaiseExceptionIfNecessary
                ' Example: results = {"x"} returns "x", and results = {Nothing} returns Nothing
                ' without an error.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as getactivityCompletedEventArgs, for the agencygetactivity call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class agencygetactivityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The array is typed Object so it can hold the reply as deserialized. The String type is
        ''' imposed only when Result converts element 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The three trailing arguments are owned by the base class and exposed as Error, Cancelled
        ''' and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' With cancelled True and no exception this throws InvalidOperationException, so a
                ' cancelled call built with results Nothing still fails cleanly here.
                Me.RaiseExceptionIfNecessary
                ' Reached only when the call succeeded and was not cancelled.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as getactivityCompletedEventArgs, for the getallcustomers call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getallcustomersCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Set once in the constructor and read only by Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No argument is validated. Whatever the constructor receives is what Result later checks
        ''' and converts.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' There is no setter, so the value can only come from the array handed to the constructor.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' Keep this call before the conversion below. Reversing the order would read
                ' results(0) for a failed call, where the array may be Nothing.
                Me.RaiseExceptionIfNecessary
                ' The whole reply is one string; Nothing when the service sends a nil element.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as getactivityCompletedEventArgs, for the getmakemodel call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getmakemodelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the getmakemodel reply at index 0. The rest of the array plays no part in Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend access limits construction to this assembly, while handlers anywhere can read
        ''' Result, Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Read-only. Each read checks the base state first and only then touches the stored array.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' A TargetInvocationException from here carries the original service error as its
                ' InnerException.
                Me.RaiseExceptionIfNecessary
                ' Example: results = {"m"} gives "m". A boxed Double 1.5 would come back as its
                ' string form instead of throwing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as getactivityCompletedEventArgs, for the agencygetcustomer call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class agencygetcustomerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The stored reference is read only after the success check in Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState is whatever object was supplied with the agencygetcustomer call, Nothing
        ''' included, and is returned as given.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' This throws for failure or cancellation, so a handler that reads Result without checking
        ''' Error has to catch the exception.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' Cancellation is tested only after Error, so an error always takes precedence in
                ' the exception type.
                Me.RaiseExceptionIfNecessary
                ' A Nothing first element returns Nothing rather than an empty string.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as getactivityCompletedEventArgs, for the getcustomer call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getcustomerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same rules as the other results fields: index 0 only, read after the success check.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' An exception passed here is stored, not thrown. The first Result read rethrows it,
        ''' wrapped.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' This is the only member that exposes the getcustomer reply. The base members carry only
        ''' status and state.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {"c"} gives "c". An empty array on a successful call throws
                ' IndexOutOfRangeException here.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as getactivityCompletedEventArgs, for the searchcustomer call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class searchcustomerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The searchcustomer reply is kept as a single Object element until it is converted to
        ''' String.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built with cancelled True, this object reports Cancelled to handlers, and Result then
        ''' throws InvalidOperationException.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The search reply comes back as one String, not as a list of matches.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Executed only after RaiseExceptionIfNecessary returns normally.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as getactivityCompletedEventArgs, for the inputcustomer call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class inputcustomerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reference to the inputcustomer results array. Only element 0 is used.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The arguments are forwarded and stored in the same order in every class here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Even for an input call the reply is read as a String, such as whatever acknowledgement
        ''' the service returns.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing maps to Nothing, and non-string primitives map to their string form.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as getactivityCompletedEventArgs, for the inputstaff call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class inputstaffCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Read only by Result, never written after construction.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Success is defined by the base class as no error and not cancelled.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws rather than returning a default for failed or cancelled inputstaff calls.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {"s"} returns "s".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as getactivityCompletedEventArgs, for the inputactivity call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class inputactivityCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Index 0 holds the inputactivity reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor does no work beyond storing its arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Each read checks again. A failed instance never yields a value.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A cancelled instance throws before this line is reached, so the array may be
                ' Nothing then.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as getactivityCompletedEventArgs, for the inputcustomer_v2 call; kept apart from
    ''' inputcustomerCompletedEventArgs so each call's handler gets its own type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class inputcustomer_v2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Separate storage per instance. Nothing is shared between classes or instances.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same argument rules as inputcustomerCompletedEventArgs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the inputcustomer_v2 reply as a String after the status check.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing first element returns Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as getactivityCompletedEventArgs, for the inputtask call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class inputtaskCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the inputtask reply at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The exception, if any, becomes the InnerException of the TargetInvocationException that
        ''' Result throws.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Read-only. Throws on error or cancellation.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {"t"} returns "t".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as getactivityCompletedEventArgs, for the getcustomer_audi call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getcustomer_audiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The getcustomer_audi reply is stored unconverted.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState is returned unchanged through UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Throws before reading the array when the call failed.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A boxed non-string primitive is converted to its string form rather than
                ' rejected.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as getactivityCompletedEventArgs, for the inputtask2 call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class inputtask2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only index 0 matters to Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Forwards status to the base class and keeps the array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Read only after checking Error and Cancelled, or inside a Try block.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing element returns Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as getactivityCompletedEventArgs, for the getallcustomers_seat call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getallcustomers_seatCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the getallcustomers_seat reply as received.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Storing an exception does not throw here. It surfaces on the first Result read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The whole reply is exposed as one String.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: results = {"g"} gives "g". results Nothing on success gives
                ' NullReferenceException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as getactivityCompletedEventArgs, for the agencyinputcustomer call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class agencyinputcustomerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Index 0 holds the agencyinputcustomer reply.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' cancelled True with no exception makes Result throw InvalidOperationException.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Read-only. Each read rechecks status, and a failure throws every time.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Reached only on success, where the element is converted to String, with Nothing
                ' staying Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
