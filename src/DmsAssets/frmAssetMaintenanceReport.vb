''' <summary>
''' A form whose button click has DmsReport1 run a named call with the current record's Report
''' value.
''' </summary>
Public Class frmAssetMaintenanceReport
    Inherits TalvoTia.frmDmsBase

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        DmsReport1.PopulateCallAsync("WIN.ASSETS.MAINTENANC.WARNING.REPORT", dms.record("Report"), False)
    End Sub
End Class
