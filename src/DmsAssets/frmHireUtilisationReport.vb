''' <summary>
''' Passes the WIN.HIRE.UTILISATION.REPORT call and dms.Record("Report") to
''' DmsReport.PopulateCallAsync each time btnReport is clicked.
''' </summary>
Public Class frmHireUtilisationReport

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmHireUtilisationReport_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnReport_Click(sender As Object, e As EventArgs) Handles btnReport.Click

        DmsReport.PopulateCallAsync("WIN.HIRE.UTILISATION.REPORT", dms.Record("Report"), False)

    End Sub
End Class
