' On load, this form sends the current staff number to the host program and builds a funnel chart
' from the reply, with one point per returned value. Each point is labelled with its percentage.
Imports DevExpress.XtraCharts

Public Class frmSalesKpiEnquiryFunnel
    Private Async Sub frmSalesKpiEnquiryFunnel_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.CreateRecordOnly("Funnel")
        dms.data("Funnel", 1, 0, 0) = dmsuser.StaffNo
        With dms
            ' The reply replaces the request record. Field 1 holds the stage names and field 2
            ' holds their numbers, matched by position.
            .record("Funnel") = Await dms.CallProgAsync("WIN.SALES.KPI.ENQUIRY.FUNNEL", dms.record("Funnel"))
        End With

        Dim series As New Series("Enquiry Funnel", ViewType.Funnel)

        ' If the count is zero, the loop does not run and the chart shows an empty series.
        Dim max As Integer = dms.Dcount("Funnel", 1, 0)
        For i As Integer = 1 To max
            series.Points.Add(New SeriesPoint(dms.data("Funnel", 1, i, 0), New Double() {dms.datanumeric("Funnel", 2, i, 0)}))
        Next

        ChartControl1.Series.Add(series)

        Dim view As FunnelSeriesView = CType(series.View, FunnelSeriesView)
        view.Titles.Add(New SeriesTitle())
        view.Titles(0).Text = series.Name

        view.HeightToWidthRatioAuto = False
        view.HeightToWidthRatio = 1.5
        view.PointDistance = 10

        ' {A} is the point's name and {VP:p0} is its percentage with no decimals.
        series.Label.TextPattern = "{A}: {VP:p0}"
        CType(series.Label, FunnelSeriesLabel).Position = FunnelSeriesLabelPosition.RightColumn

        ChartControl1.Legend.Visibility = DevExpress.Utils.DefaultBoolean.True
    End Sub

End Class
