' Declares the handler signatures for the web-service client's asynchronous completion events, so
' callers can attach code to an operation's result with AddHandler or Handles. Each handler gets
' the raising object as sender and that operation's own args, which in the System.Web.Services
' pattern carry Result, Error and Cancelled. Renaming a delegate breaks the event declarations
' that refer to it.
Option Strict Off
Option Explicit On

' Completion delegates of the generated client in this folder, missing from its generated files:
' one for each XxxCompleted event the client declares, taking that operation's event args.
Namespace com.bribetor.demowebservice

    ''' <summary>
    ''' The plain and v2 operations each need their own delegate because their args types differ.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub getdemovehiclesCompletedEventHandler(ByVal sender As Object, ByVal e As getdemovehiclesCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub getdemovehiclesv2CompletedEventHandler(ByVal sender As Object, ByVal e As getdemovehiclesv2CompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub getmakemodelCompletedEventHandler(ByVal sender As Object, ByVal e As getmakemodelCompletedEventArgs)

    ''' <summary>
    ''' The same name exists in the hub and main namespaces, so the namespace decides which args
    ''' type the handler receives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub getmakemodelv2CompletedEventHandler(ByVal sender As Object, ByVal e As getmakemodelv2CompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub gettimeslotsCompletedEventHandler(ByVal sender As Object, ByVal e As gettimeslotsCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub removebookingCompletedEventHandler(ByVal sender As Object, ByVal e As removebookingCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub removevehicleCompletedEventHandler(ByVal sender As Object, ByVal e As removevehicleCompletedEventArgs)

End Namespace
