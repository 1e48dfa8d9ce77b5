''' <summary>
''' Confirmation dialog that shows the card details read-only. Canceled starts True and becomes
''' False only when OK is clicked, so closing the window any other way counts as a cancel. The
''' caller sets CardDetails before showing the form and reads Canceled afterwards.
''' </summary>
Public Class frmPayLinkRefund
    Private _CardDetails As String
    Public Canceled As Boolean = True

    Public Property CardDetails() As String
        Get
            Return _CardDetails
        End Get
        Set(ByVal value As String)
            _CardDetails = value
        End Set
    End Property

    Private Sub frmPayLinkRefund_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.DataTextBox.Text = Me.CardDetails
        Me.DataTextBox.Enabled = False
    End Sub

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        Me.Canceled = False
        Me.Close()
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Me.Canceled = True
        Me.Close()
    End Sub

End Class
