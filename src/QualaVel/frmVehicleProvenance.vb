' Loads the passed vehicle record string into the shared dms "Vehicle" record, and the title and
' both buttons then read their fields from it. One button retrieves and shows Hpi results, but
' only when field 94 reads "2". The other runs a new check before showing the results.
Imports DorleVo
Imports MinoZa
Imports TalvoTia

Public Class frmVehicleProvenance

    Public Sub New(ByVal VehicleRecord As String)

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("Vehicle")
        dms.Record("Vehicle").StringVal = VehicleRecord

        Me.Text = "Provenance Details for Stock " & dms.Data("Vehicle", 100, 0, 0)
    End Sub

    Private Sub frmVehicleProvenance_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
    Private Sub btnViewHPI_Click(sender As Object, e As EventArgs) Handles btnViewHPI.Click
        ' check there is hpi data to view
        If dms.Data("Vehicle", 94, 1, 0) <> "2" Then
            clsDmsData.DmsMsgbox("No Provenance to display", vbInformation, "Provenance Display")
            Exit Sub
        End If
        ' Using disposes the Hpi instance once the results have been shown.
        Using hpiService As New Hpi
            hpiService.RetrieveHPI(dms.Data("Vehicle", 6, 0, 0))
            hpiService.DisplayHpi(dms.Data("Vehicle", 6, 0, 0))
        End Using
    End Sub

    Private Sub btnHPI_Click(sender As Object, e As EventArgs) Handles btnHPI.Click
        Using hpiService As New Hpi
            ' The check takes field 6 and field 49, and the same field 6 value keys the display
            ' that follows.
            hpiService.HpiCheck(dms.Data("Vehicle", 6, 0, 0), "", dms.Data("Vehicle", 49, 0, 0))
            hpiService.DisplayHpi(dms.Data("Vehicle", 6, 0, 0))
        End Using
    End Sub
End Class
