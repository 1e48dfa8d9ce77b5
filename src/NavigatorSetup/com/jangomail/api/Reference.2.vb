' Defines completion-argument classes for asynchronous web service calls. Each one wraps the reply
' of a single operation so an event handler can read it through a typed Result property. Every
' class keeps the raw reply as an object array and hands the error, cancellation flag and caller
' token to AsyncCompletedEventArgs. Result first calls RaiseExceptionIfNecessary and only then
' casts element zero to DataSet, XmlNode or String. A handler that wants to avoid exceptions
' should check Error and Cancelled before reading Result. The delegates at the end give handlers
' the standard sender-plus-arguments signature, each typed to one operation's argument class.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.jangomail.api

    ''' <summary>
    ''' Carries the outcome of one asynchronous call whose answer is a DataSet. DebuggerStepThrough
    ''' makes the debugger step over its members, and DesignerCategory("code") opens the class in
    ''' code view rather than a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetClicksByURL_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply values in positional order. Only slot 0 is ever read, so any extra
        ''' elements are kept but ignored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend limits construction to this assembly, so outside handlers receive instances but
        ''' cannot build them. The exception, cancelled and userState arguments surface as Error,
        ''' Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base must be initialised first so that Error and Cancelled are set before Result
            ' can be read.
            MyBase.New(exception, cancelled, userState)
            ' Stores the caller's array reference rather than a copy, so later writes to that
            ' array show up through Result.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Throws before any cast. It raises a TargetInvocationException wrapping Error
                ' when the call failed, otherwise an InvalidOperationException when Cancelled is
                ' True, so a failed call never yields a result.
                Me.RaiseExceptionIfNecessary
                ' This is a cast, not a conversion. A DataSet comes back as-is, Nothing comes back
                ' as Nothing, and any other type raises InvalidCastException; an empty array
                ' raises IndexOutOfRangeException.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetClicksByURL_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same positional layout as the DataSet variant. For results = {node}, Result yields node,
        ''' while an array left as Nothing makes Result throw NullReferenceException.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No argument is validated here; a Nothing or empty array is accepted and fails only when
        ''' Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Only the reference is kept, so the handler and the code that filled the array share
            ' the same element storage.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Error is checked before Cancelled, so a call that both failed and was cancelled
                ' reports the failure as the inner exception.
                Me.RaiseExceptionIfNecessary
                ' Any XmlNode subclass passes this cast, so an XmlElement or XmlDocument placed in
                ' slot 0 is returned typed as XmlNode.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetClicksByURL_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Declared as Object so one reply layout serves DataSet, XmlNode and String results alike;
        ''' the type becomes specific only in Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Parameter order mirrors the base constructor with the reply array added in front, so
        ''' every class here is built the same way.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A handler that tests e.Error and e.Cancelled first can read Result without a Try
                ' block, because this call then returns without throwing.
                Me.RaiseExceptionIfNecessary
                ' CType from Object to String uses Visual Basic conversion rather than a plain
                ' cast. A boxed number such as 42 comes back as "42", while Nothing stays Nothing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetComplaintsByCampaign_DatasetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The array length is never checked, so whoever builds this object must put the DataSet at
        ''' index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState is passed through untouched and comes back as UserState, which lets a handler
        ''' tell apart several calls that are in flight at once.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Reading Result on a cancelled call throws InvalidOperationException even when
                ' slot 0 holds a DataSet, since this check ignores the array.
                Me.RaiseExceptionIfNecessary
                ' For results = {ds} with exception Nothing and cancelled False, this returns ds.
                ' With cancelled True the line above throws and this cast never runs.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetComplaintsByCampaign_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Each instance keeps its own array reference. Nothing here is static, so concurrent
        ''' completions do not share reply storage.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Exception may be Nothing for a successful call; only a non-Nothing value makes Result
        ''' throw.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Every read of Result repeats this check, so a handler cannot get past a failure
                ' by catching the first exception and reading again.
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 yields Nothing rather than an error, so a handler must test
                ' the returned node before walking its children.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetComplaintsByCampaign_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply values arrive boxed; for a string that makes no difference, since String is
        ''' already a reference type.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Exception and cancelled are stored by the base and never looked at here, so this
        ''' constructor cannot fail on their values.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' When exception is Nothing and cancelled is False, this call does nothing and
                ' execution falls through to the conversion.
                Me.RaiseExceptionIfNecessary
                ' For results = {"", x}, the empty string is returned and x is ignored. A boxed
                ' Boolean True would instead convert to "True".
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_GetList_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Slot 0 is expected to hold the DataSet for this list call; a reply carrying something
        ''' else surfaces only as a cast failure in Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Instances are created by code inside this assembly and handed to a handler whose
        ''' delegate is declared at the end of this namespace.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Without this assignment Result would index a Nothing array and throw
            ' NullReferenceException on every read.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' The exception raised here wraps the original failure as InnerException, so
                ' handlers that catch it should unwrap it to see the real cause.
                Me.RaiseExceptionIfNecessary
                ' Returns the same DataSet object on each read, so changes a handler makes to its
                ' tables are seen by later reads of Result.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_GetList_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only the first element matters; results = {node, "extra"} still returns node.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The Friend constructor and the public read-only Result together mean callers can observe
        ''' the reply but never replace it through this class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The field is private and assigned only here, so after construction the reference
            ' cannot change.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' The cancellation check keeps a cancelled call from returning a stale or partial
                ' node that might be sitting in slot 0.
                Me.RaiseExceptionIfNecessary
                ' If slot 0 held a String, this line would throw InvalidCastException, because
                ' XmlNode has no conversion from String.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Groups_GetList_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' An empty array is accepted at construction; the fault appears only as
        ''' IndexOutOfRangeException when Result is first read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The same four arguments appear in every class here, so switching a call between its
        ''' DataSet, XML and String forms changes only the class name.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is kept as given, with no trimming or copying; its length is not recorded
            ' anywhere.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A handler reading Result inside a catch-all should expect
                ' TargetInvocationException or InvalidOperationException, not the service's own
                ' exception type.
                Me.RaiseExceptionIfNecessary
                ' Unlike the DataSet and XmlNode variants, a numeric or Boolean value in slot 0 is
                ' converted to text here instead of being rejected.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetUnsubscribesByCampaign_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the reply for this report call; only its first element is surfaced to handlers.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' A failed call can pass exception with an empty results array, since Result throws on
        ''' Error before it touches the array.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Storing the reply after the base call keeps Error, Cancelled and the reply in one
            ' object for the handler.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' For exception = ex, reading Result throws TargetInvocationException with
                ' InnerException = ex, and the cast below is skipped.
                Me.RaiseExceptionIfNecessary
                ' A DataSet subclass stored in slot 0 is returned as-is, typed as its base
                ' DataSet.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetUnsubscribesByCampaign_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The reply stays boxed as Object until Result converts it, so the stored value keeps its
        ''' original runtime type.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Passing cancelled = True with a filled array still makes Result throw; the array is
        ''' never consulted for cancellation.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Two instances built from the same array share it, so a write through one caller is
            ' seen by both.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Error is checked first, so a non-Nothing exception wins over a False cancelled
                ' flag.
                Me.RaiseExceptionIfNecessary
                ' For results = {Nothing} this returns Nothing, not an empty string, so handlers
                ' comparing with "" need to handle Nothing as well.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetUnsubscribesByCampaign_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Placed after the String variant in this file but built and read exactly like the other
        ''' XmlNode classes.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend access keeps construction inside the assembly that completes the asynchronous
        ''' call.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The base class stores nothing about the reply, so this field is the only place the
            ' result lives.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' This guard runs on every get, not once, so repeated reads of a failed result
                ' keep throwing.
                Me.RaiseExceptionIfNecessary
                ' Example: results = {doc.DocumentElement} returns that element; results = {ds}
                ' throws InvalidCastException.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetBouncesByCampaign_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The reply array is not read in the constructor, so building the object costs nothing
        ''' beyond storing the reference.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Example: New({ds}, Nothing, False, token) gives Result = ds and UserState = token.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Assigning the shadowing parameter to Me.results is what connects the constructor
            ' argument to the private field.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Because of this check, Result is meaningful only when Error is Nothing and
                ' Cancelled is False.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 must hold a DataSet or Nothing; any other value makes this line throw.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetBouncesByCampaign_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Each reply slot is typed Object, so nothing at construction stops a mismatched value
        ''' from being stored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Cancelled and exception are independent inputs, and a caller may set both at once.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The field shares the name of the parameter, and Me is what separates the two in this
            ' assignment.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' A handler that reads Result without checking Error first must be ready for
                ' TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' Returns the stored node without cloning it, so handlers editing the node change
                ' what later reads see.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetBouncesByCampaign_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only index 0 is read from this array; its other contents never affect Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Every argument is optional in meaning: Nothing for exception and userState is valid, and
        ''' results may be Nothing.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the reply alongside the state the base class holds, so the handler finds
            ' everything in one argument object.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' Throws InvalidOperationException when the call was cancelled and did not fail.
                Me.RaiseExceptionIfNecessary
                ' Conversion rules allow a boxed Date or Decimal in slot 0 to come back as its
                ' text form rather than failing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetBouncesByCampaign_DataSet2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Belongs to the second form of the bounce report, and its reply layout is the same
        ''' single-slot array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built like the first DataSet form, so handlers for either form can share code apart from
        ''' the argument class name.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Holds the reference for the lifetime of the argument object, which keeps the DataSet
            ' alive while a handler can still reach it.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Without this check, a failed call could return whatever happens to be in slot 0,
                ' possibly Nothing.
                Me.RaiseExceptionIfNecessary
                ' results = {ds, ds2} returns ds only; ds2 is never reachable through this class.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetBouncesByCampaign_XML2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores the XML reply of the second bounce form in slot 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Arguments are stored, never checked, so every failure shows up when Result is read, not
        ''' at construction.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Nothing else in the class writes this field, so Result sees exactly the array passed
            ' in here.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' When the call succeeded, the node can be read any number of times and each read
                ' returns the same reference.
                Me.RaiseExceptionIfNecessary
                ' A Nothing array here gives NullReferenceException, which a handler would see
                ' instead of an index error.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetBouncesByCampaign_String2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Reply storage for the second string form; the element type is resolved only when Result
        ''' runs.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState may be any object, including Nothing; it is kept only by the base.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The assignment is the constructor's only step after the base call, so the object is
            ' complete once it returns.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' A failure raised here reaches the handler's caller only if the handler lets it
                ' escape.
                Me.RaiseExceptionIfNecessary
                ' results = {12.5} yields the text of 12.5 under current-culture conversion rather
                ' than an InvalidCastException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetForwards_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the DataSet reply for the forwards report; slot 0 is the only meaningful entry.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The reply array comes first in the parameter list, ahead of the three values the base
        ''' class consumes.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Because the array is held by reference, code that later clears it leaves Result with
            ' nothing to return.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' Handlers checking only e.Cancelled will still hit an exception here if Error is
                ' set.
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 returns Nothing, so handlers should test the DataSet before
                ' reading its Tables.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetForwards_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Carries the XML reply of the forwards report in the same single-slot layout.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' No copy of the exception is made; Error returns the same object that was passed in.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Once assigned, the field is only read by Result, never written again.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Result cannot be read on failure, so a handler that wants the failure should
                ' read Error directly.
                Me.RaiseExceptionIfNecessary
                ' An XmlAttribute in slot 0 is also an XmlNode and is returned without error.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetForwards_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores the string form of the forwards reply in slot 0, kept boxed until Result converts
        ''' it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The same argument shape as every other completion class here, so one completion routine
        ''' can create any of them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeping the array rather than extracting slot 0 here means any conversion error is
            ' deferred until Result is read.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' This is the only guard; once it returns, conversion of slot 0 proceeds
                ' unconditionally.
                Me.RaiseExceptionIfNecessary
                ' results = {Nothing} returns Nothing; results = {} throws
                ' IndexOutOfRangeException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetReplies_DataSetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the DataSet reply for the replies report at index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' exception and cancelled feed Error and Cancelled, which decide whether Result throws or
        ''' returns.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Reading slot 0 is postponed until Result, so an array filled after construction is
            ' still seen.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Data.DataSet
            Get
                ' The check uses the base flags only, so a non-empty array does not make a failed
                ' call readable.
                Me.RaiseExceptionIfNecessary
                ' A value whose runtime type is not DataSet, even one with the same tables, fails
                ' this cast.
                Return CType(Me.results(0),System.Data.DataSet)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetReplies_StringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Keeps the replies report text in slot 0, converted only on read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructed only within this assembly, and handed to the matching handler delegate
        ''' declared below.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The stored array is the sole source of Result; the base class contributes only the
            ' guard.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As String
            Get
                ' For cancelled = True and exception Nothing, this throws
                ' InvalidOperationException and the string is never produced.
                Me.RaiseExceptionIfNecessary
                ' Boxed Char "A" in slot 0 converts to "A"; a DataSet there throws
                ' InvalidCastException since it has no string conversion.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class Reports_GetReplies_XMLCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The last XML reply holder in this group; it follows the same single-slot rule as the
        ''' others.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' An instance built with results Nothing is valid until Result is read, and then it throws
        ''' NullReferenceException.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' This reference is the only reply state this class keeps.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As System.Xml.XmlNode
            Get
                ' Guarding here keeps the cast below from running on the reply of a failed or
                ' cancelled call.
                Me.RaiseExceptionIfNecessary
                ' Example: results = {xmlDoc} returns xmlDoc typed as XmlNode; results = {"text"}
                ' throws InvalidCastException.
                Return CType(Me.results(0),System.Xml.XmlNode)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub AddBounceCompletedEventHandler(ByVal sender As Object, ByVal e As AddBounceCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub AddGroupCompletedEventHandler(ByVal sender As Object, ByVal e As AddGroupCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub AddGroupFieldCompletedEventHandler(ByVal sender As Object, ByVal e As AddGroupFieldCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub AddGroupField_BigCompletedEventHandler(ByVal sender As Object, ByVal e As AddGroupField_BigCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub AddGroupMemberCompletedEventHandler(ByVal sender As Object, ByVal e As AddGroupMemberCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub AddGroupMemberStringCompletedEventHandler(ByVal sender As Object, ByVal e As AddGroupMemberStringCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub AddTransactionalGroupCompletedEventHandler(ByVal sender As Object, ByVal e As AddTransactionalGroupCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub AddUnsubscribeCompletedEventHandler(ByVal sender As Object, ByVal e As AddUnsubscribeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub ApproveMassEmailCompletedEventHandler(ByVal sender As Object, ByVal e As ApproveMassEmailCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub AuthenticateUserCompletedEventHandler(ByVal sender As Object, ByVal e As AuthenticateUserCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub CheckBounceCompletedEventHandler(ByVal sender As Object, ByVal e As CheckBounceCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub CheckUnsubscribeCompletedEventHandler(ByVal sender As Object, ByVal e As CheckUnsubscribeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub CreateAccountCompletedEventHandler(ByVal sender As Object, ByVal e As CreateAccountCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub CreateLocalDBProfileCompletedEventHandler(ByVal sender As Object, ByVal e As CreateLocalDBProfileCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub DeleteBounceCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteBounceCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub DeleteGroupByIDCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteGroupByIDCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub DeleteGroupByNameCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteGroupByNameCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub DeleteGroupFieldCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteGroupFieldCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub DeleteGroupMemberCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteGroupMemberCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub DeleteMassEmailCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteMassEmailCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub DeleteTransactionalGroupCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteTransactionalGroupCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub DeleteUnsubscribeCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteUnsubscribeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetBounceListAll2CompletedEventHandler(ByVal sender As Object, ByVal e As GetBounceListAll2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetBounceListAllCompletedEventHandler(ByVal sender As Object, ByVal e As GetBounceListAllCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetBounceListNormal2CompletedEventHandler(ByVal sender As Object, ByVal e As GetBounceListNormal2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetBounceListNormalCompletedEventHandler(ByVal sender As Object, ByVal e As GetBounceListNormalCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetBounceListNormal_IncludePast2CompletedEventHandler(ByVal sender As Object, ByVal e As GetBounceListNormal_IncludePast2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetBounceListNormal_IncludePastCompletedEventHandler(ByVal sender As Object, ByVal e As GetBounceListNormal_IncludePastCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetGroupFieldListCompletedEventHandler(ByVal sender As Object, ByVal e As GetGroupFieldListCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetGroupMemberCountCompletedEventHandler(ByVal sender As Object, ByVal e As GetGroupMemberCountCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetMassEmailReportCompletedEventHandler(ByVal sender As Object, ByVal e As GetMassEmailReportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetMassEmailReport_Multiple_StringCompletedEventHandler(ByVal sender As Object, ByVal e As GetMassEmailReport_Multiple_StringCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetMassEmailStatusCompletedEventHandler(ByVal sender As Object, ByVal e As GetMassEmailStatusCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetMassEmailStatus_CustomCampaignIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetMassEmailStatus_CustomCampaignIDCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetSpamScoreCompletedEventHandler(ByVal sender As Object, ByVal e As GetSpamScoreCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetTransactionalGroupIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetTransactionalGroupIDCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetTransactionalIDsFromCustomIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetTransactionalIDsFromCustomIDCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetTransactionalIDsFromRelayIDCompletedEventHandler(ByVal sender As Object, ByVal e As GetTransactionalIDsFromRelayIDCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetUnsubscribeList2CompletedEventHandler(ByVal sender As Object, ByVal e As GetUnsubscribeList2CompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetUnsubscribeListCompletedEventHandler(ByVal sender As Object, ByVal e As GetUnsubscribeListCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub GetViewAsWebPageURLCompletedEventHandler(ByVal sender As Object, ByVal e As GetViewAsWebPageURLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Groups_DeleteAllMembersCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_DeleteAllMembersCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Groups_DeleteBulkMembersCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_DeleteBulkMembersCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Groups_EditMember_ByAddressCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_EditMember_ByAddressCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Groups_EditMember_ByIDCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_EditMember_ByIDCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Groups_GetList_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_GetList_DataSetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Groups_GetList_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_GetList_StringCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Groups_GetList_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_GetList_XMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Groups_GetMember_ByAddress_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_GetMember_ByAddress_DataSetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Groups_GetMember_ByAddress_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_GetMember_ByAddress_XMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Groups_GetMember_ByID_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_GetMember_ByID_DataSetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Groups_GetMember_ByID_XMLCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_GetMember_ByID_XMLCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Groups_GetMembers_DataSetCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_GetMembers_DataSetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub Groups_GetMembers_StringCompletedEventHandler(ByVal sender As Object, ByVal e As Groups_GetMembers_StringCompletedEventArgs)
    
End Namespace
