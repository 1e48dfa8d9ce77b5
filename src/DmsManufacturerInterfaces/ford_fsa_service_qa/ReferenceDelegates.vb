Option Strict Off
Option Explicit On

' Completion delegates of the generated client in this folder, missing from its generated files:
' one for each XxxCompleted event the client declares, taking that operation's event args.
Namespace ford_fsa_service_qa

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub listCompletedEventHandler(ByVal sender As Object, ByVal e As listCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub vehicleModelCompletedEventHandler(ByVal sender As Object, ByVal e As vehicleModelCompletedEventArgs)

End Namespace
