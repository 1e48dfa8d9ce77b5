Option Strict Off
Option Explicit On

' Completion delegates of the generated client in this folder, missing from its generated files:
' one for each XxxCompleted event the client declares, taking that operation's event args.
Namespace reefservices

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3056.0")>  _
    Public Delegate Sub submitLeadCompletedEventHandler(ByVal sender As Object, ByVal e As submitLeadCompletedEventArgs)

End Namespace
