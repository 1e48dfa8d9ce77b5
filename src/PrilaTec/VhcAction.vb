' Enumerates three actions; only FollowedUp has a Display name, which gives it a spaced label.
Imports System.ComponentModel.DataAnnotations

Public Enum VhcAction
    <Display(Name:="Followed Up")> FollowedUp
    Open
    Dismissed
End Enum
