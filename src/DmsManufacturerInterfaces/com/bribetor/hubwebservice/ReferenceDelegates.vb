' Declares the completion handler signatures for the hub service client, letting callers attach
' code that runs when an asynchronous call finishes and reads its outcome from e. The names must
' stay exactly as they are, since the client's event declarations refer to them.
Option Strict Off
Option Explicit On

' Completion delegates of the generated client in this folder, missing from its generated files:
' one for each XxxCompleted event the client declares, taking that operation's event args.
Namespace com.bribetor.hubwebservice

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub getcentralleadsCompletedEventHandler(ByVal sender As Object, ByVal e As getcentralleadsCompletedEventArgs)

    ''' <summary>
    ''' getmakemodel is declared in three namespaces. To attach to the hub client's event, a handler
    ''' must use this namespace's args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub getmakemodelCompletedEventHandler(ByVal sender As Object, ByVal e As getmakemodelCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub getstaffCompletedEventHandler(ByVal sender As Object, ByVal e As getstaffCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub inputactivityCompletedEventHandler(ByVal sender As Object, ByVal e As inputactivityCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub inputcustomerCompletedEventHandler(ByVal sender As Object, ByVal e As inputcustomerCompletedEventArgs)

    ''' <summary>
    ''' inputstaff also exists in the main service namespace, with its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub inputstaffCompletedEventHandler(ByVal sender As Object, ByVal e As inputstaffCompletedEventArgs)

End Namespace
