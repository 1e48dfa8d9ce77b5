''' <summary>
''' On load, the form calls CreateRecordOnly on dms for "Report" and "Prog"; the report button then
''' passes dms's Prog data and Report record to DmsReport1.PopulateCallAsync, and a second button
''' calls DmsReport1.ExportCsv.
''' </summary>
Public Class frmTestReport
    Inherits TalvoTia.fmDmsBaseReport

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    Private Sub frmTestReport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dms.CreateRecordOnly("Report")
        dms.CreateRecordOnly("Prog")
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click
        ' Relies on the Load handler having already run CreateRecordOnly for both "Prog" and
        ' "Report".
        DmsReport1.PopulateCallAsync(dms.data("Prog"), dms.record("Report"))
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        DmsReport1.ExportCsv()
    End Sub
End Class
