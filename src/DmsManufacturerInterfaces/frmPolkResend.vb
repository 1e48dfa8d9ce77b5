''' <summary>
''' Polk Resend. The form is not in the tree; Polk.resendPolk opens it with ShowDialog and calls nothing
''' else on it. What it showed and which server programs it called are not known, so it stands
''' here as an empty form of the part's base class with its caption.
''' </summary>
Public Class frmPolkResend
    Inherits TalvoTia.frmDmsBase

    Public Sub New()
        MyBase.New()
        Me.Name = "frmPolkResend"
        Me.Text = "Polk Resend"
    End Sub

End Class
