Imports System.Windows.Forms

''' <summary>
''' Asked when WIN.CUSTOMER.CHECK.REG.DUPLICATION finds the registration already on the database
''' (reply attribute 1 = "1"). OK takes the vehicle held there (the reply's attributes after the
''' flag) as Vehicle; Ignore keeps the new lookup; Cancel drops the registration.
''' </summary>
Public Class frmDuplicateVehicle
    Inherits TalvoTia.frmDmsBase

    Private ReadOnly _result As String
    Private ReadOnly lblMessage As New Label
    Private WithEvents btnUseExisting As New Button
    Private WithEvents btnKeepNew As New Button
    Private WithEvents btnCancel As New Button

    Public Sub New(result As String, regNo As String, customerId As String, chassisNo As String)
        _result = If(result, "")
        Text = "Duplicate Vehicle"
        ClientSize = New Size(460, 150)
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterParent
        lblMessage.SetBounds(12, 12, 436, 80)
        lblMessage.Text = "Registration " & regNo & If(chassisNo <> "", " (chassis " & chassisNo & ")", "") &
            " is already on the database." & vbCrLf & "Use the vehicle details held there for customer " & customerId & "?"
        btnUseExisting.SetBounds(12, 108, 140, 28) : btnUseExisting.Text = "Use existing details"
        btnKeepNew.SetBounds(160, 108, 140, 28) : btnKeepNew.Text = "Keep new details"
        btnCancel.SetBounds(308, 108, 140, 28) : btnCancel.Text = "Cancel"
        Controls.AddRange(New Control() {lblMessage, btnUseExisting, btnKeepNew, btnCancel})
        CancelButton = btnCancel
    End Sub

    ''' <summary>The vehicle record held on the database: the reply without its flag attribute.</summary>
    Public ReadOnly Property Vehicle As String
        Get
            Dim i As Integer = _result.IndexOf(ChrW(254))
            Return If(i < 0, "", _result.Substring(i + 1))
        End Get
    End Property

    Private Sub btnUseExisting_Click(sender As Object, e As EventArgs) Handles btnUseExisting.Click
        DialogResult = DialogResult.OK
    End Sub

    Private Sub btnKeepNew_Click(sender As Object, e As EventArgs) Handles btnKeepNew.Click
        DialogResult = DialogResult.Ignore
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        DialogResult = DialogResult.Cancel
    End Sub
End Class
