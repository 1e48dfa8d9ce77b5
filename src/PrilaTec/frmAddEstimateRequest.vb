''' <summary>
''' Calls CreateRecordOnly for "Requests" on construction; closing via btnClose copies that record's
''' StringVal into the public record field for callers.
''' </summary>
Public Class frmAddEstimateRequest

    Public record As String = ""

    Public Sub New()

        InitializeComponent()

        dms.CreateRecordOnly("Requests")

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        record = dms.record("Requests").StringVal
        Close()
    End Sub
End Class
