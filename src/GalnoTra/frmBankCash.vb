''' <summary>
''' Form class part whose Load handler is empty and adds no behaviour.
''' </summary>
Public Class frmBankCash

    Private Sub frmBankCash_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

End Class
