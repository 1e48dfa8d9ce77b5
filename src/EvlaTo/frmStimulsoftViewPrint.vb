' Shows a given Stimulsoft report in a viewer and closes the form when the viewer raises Close.
Imports Stimulsoft.Report
Friend Class frmStimulsoftViewPrint

    Public Sub New(ByVal rpt As StiReport)
        InitializeComponent()
        StiViewerControl1.Report = rpt
    End Sub

    Private Sub StiViewerControl1_Close(ByVal sender As Object, ByVal e As System.EventArgs) Handles StiViewerControl1.Close
        Me.Close()
    End Sub
End Class
