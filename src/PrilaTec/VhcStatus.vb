' Enumerates five statuses, each with a Display name giving the spaced text to show instead of the
' member name.
Imports System.ComponentModel.DataAnnotations

Public Enum VhcStatus
    <Display(name:= "Awaiting Inspection")> AwaitingInspection
    <Display(name:="Awaiting Parts")> AwaitingParts
    <Display(name:="Awaiting Labour")> AwaitingLabour
    <Display(name:="Complete")> Complete
    <Display(name:="Awaiting Authorisation")> AwaitingAuthorisation
End Enum
