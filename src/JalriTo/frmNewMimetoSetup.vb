' Partial form class that keeps branch and SMS state in fields, builds its controls in the
' constructor, and releases designer components on disposal.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraLayout.Customization.Controls
Imports System.Net.Mail

Partial Public Class frmNewMimetoSetup
    Inherits TalvoTia.frmDmsBase

    'Variables to store branch information
    Dim _currentBranchNumber As Integer = 0
    Dim _currentBranchName As String = String.Empty
    Dim _currentBranch As String = String.Empty

    Dim _currentSmsType As Integer = -1

    Dim _smsLoadError As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are disposed only on an explicit dispose, and only if the designer created
        ' the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base class is disposed in every case, including finalization.
        MyBase.Dispose(disposing)
    End Sub

End Class
