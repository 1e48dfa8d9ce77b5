' Declares the completion handler signatures for the main service client, the largest of the
' three. Code subscribes to an operation's completion with AddHandler or Handles and reads the
' outcome from e once the asynchronous call finishes. Each delegate is bound to one args type, and
' its name must match the event declaration in the client. Option Strict Off leaves late binding
' and implicit narrowing allowed in this file.
Option Strict Off
Option Explicit On

' Completion delegates of the generated client in this folder, missing from its generated files:
' one for each XxxCompleted event the client declares, taking that operation's event args.
Namespace com.bribetor.webservice

    ''' <summary>
    ''' The agency-prefixed operations get their own delegates, separate from getactivity,
    ''' getcustomer, getstaff and inputcustomer below, because each one uses its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub agencygetactivityCompletedEventHandler(ByVal sender As Object, ByVal e As agencygetactivityCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub agencygetcustomerCompletedEventHandler(ByVal sender As Object, ByVal e As agencygetcustomerCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub agencygetstaffCompletedEventHandler(ByVal sender As Object, ByVal e As agencygetstaffCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub agencyinputcustomerCompletedEventHandler(ByVal sender As Object, ByVal e As agencyinputcustomerCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub getactivityCompletedEventHandler(ByVal sender As Object, ByVal e As getactivityCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub getallcustomersCompletedEventHandler(ByVal sender As Object, ByVal e As getallcustomersCompletedEventArgs)

    ''' <summary>
    ''' Suffixed variants such as _seat, _audi, _v2 and inputtask2 are separate operations with
    ''' separate args types, so their handlers cannot be swapped with those of the base operation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub getallcustomers_seatCompletedEventHandler(ByVal sender As Object, ByVal e As getallcustomers_seatCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub getcustomerCompletedEventHandler(ByVal sender As Object, ByVal e As getcustomerCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub getcustomer_audiCompletedEventHandler(ByVal sender As Object, ByVal e As getcustomer_audiCompletedEventArgs)

    ''' <summary>
    ''' This name also appears in the demo and hub namespaces. The namespace that is imported
    ''' decides which args type a handler gets.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub getmakemodelCompletedEventHandler(ByVal sender As Object, ByVal e As getmakemodelCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub getstaffCompletedEventHandler(ByVal sender As Object, ByVal e As getstaffCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub inputactivityCompletedEventHandler(ByVal sender As Object, ByVal e As inputactivityCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub inputcustomerCompletedEventHandler(ByVal sender As Object, ByVal e As inputcustomerCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub inputcustomer_v2CompletedEventHandler(ByVal sender As Object, ByVal e As inputcustomer_v2CompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub inputstaffCompletedEventHandler(ByVal sender As Object, ByVal e As inputstaffCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub inputtask2CompletedEventHandler(ByVal sender As Object, ByVal e As inputtask2CompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub inputtaskCompletedEventHandler(ByVal sender As Object, ByVal e As inputtaskCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub postcodelookupCompletedEventHandler(ByVal sender As Object, ByVal e As postcodelookupCompletedEventArgs)

    ''' <summary>
    ''' In the System.Web.Services pattern, reading e.Result after a failed or cancelled call
    ''' throws, so handlers should check e.Error and e.Cancelled before using the result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub searchcustomerCompletedEventHandler(ByVal sender As Object, ByVal e As searchcustomerCompletedEventArgs)

End Namespace
