''' <summary>
''' Collects the maximum single-claim setting for new GardX and Result records created on load,
''' writing "Purchase Price" into GardX field 3,0,0 when that option changes, and the typed value on
''' save only when rbValue is checked.
''' </summary>
Public Class frmCreateGardXProduct

    Private Sub frmCreateGardXProduct_Load(sender As Object, e As EventArgs) Handles Me.Load

        dms.CreateRecordOnly("GardX")
        dms.CreateRecordOnly("Result")

    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click

        If rbValue.Checked Then
            dms.data("GardX", 3, 0, 0) = txtMaxSingleClaim.Text
        End If
        Me.Close()

    End Sub

    ''' <summary>
    ''' This fires on uncheck as well as check, so any change of selection writes the text, and
    ''' btnSave overwrites it whenever rbValue ends up checked.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles rbPurchasePRice.CheckedChanged

        txtMaxSingleClaim.Visible = False
        dms.data("GardX", 3, 0, 0) = "Purchase Price"
    End Sub

    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles rbValue.CheckedChanged

        txtMaxSingleClaim.Visible = True
    End Sub
End Class
