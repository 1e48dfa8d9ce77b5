' Dialog for entering a template name: both TemplateName and the OK button read the "Name" value
' from dms.data, and the form closes with OK only when that value is non-empty.
Option Strict On
Option Explicit On

Public Class frmNewMarketingTemplatename
    Inherits TalvoTia.frmDmsBase
    Public ReadOnly Property TemplateName As String
        Get
            Return dms.data("Name", 1, 0, 0)
        End Get
    End Property

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ctnOk_Click(sender As Object, e As EventArgs) Handles ctnOk.Click
        ' An empty name closes the form as Cancel, the same as the Cancel button.
        If dms.data("Name", 1, 0, 0) <> "" Then
            DialogResult = DialogResult.OK
        Else
            DialogResult = DialogResult.Cancel

        End If
        Me.Close()

    End Sub
End Class
