Imports TalvoTia

Public Class frmVehicleExtendedInfo
    Sub New(StockNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Dim extinfo As New VehicleExtendedInformationControl(dms, dmsuser) With {.VehicleId = StockNo, .VehicleType = dms.Data("Vehicle", 125, 0, 0)}
        PanelControl1.Controls.Add(extinfo)
        ' Fill docking keeps the info control sized to the panel, which is anchored to all form
        ' edges.
        extinfo.Dock = DockStyle.Fill
        Text = "Extended Information for Stock " & StockNo
    End Sub

    Private Sub frmVehicleExtendedInfo_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub


End Class
