Public Class frmTechniciansPayAnalysis
    Private ReadOnly _TechNo As String
    ''' <summary>
    ''' Stays Nothing when the single-argument constructor is used, so field 4 of the "tmp" record
    ''' is then set to Nothing.
    ''' </summary>
    Private ReadOnly _Date As String
    Public Sub New(TechNo As String)
        InitializeComponent()
        _TechNo = TechNo
    End Sub
    Public Sub New(TechNo As String, [Date] As String)
        InitializeComponent()
        _TechNo = TechNo
        _Date = [Date]
    End Sub
    Private Sub frmTechniciansPayAnalysis_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' The "tmp" record must exist before its fields are assigned below.
            dms.CreateRecordOnly("tmp")

            dms.data("tmp", 1, 0, 0) = _TechNo
            dms.data("tmp", 4, 0, 0) = _Date

            ' Fills the report from the "tmp" record, so both field assignments must come first.
            DmsReport.PopulateCallAsync("WIN.CLOCK.CARD.BONUS.ANALYSIS", dms.record("tmp"), False)

        Catch ex As Exception
            ' Errors are only logged, and the form still opens.
            WriteDiagnostics("frmTechniciansPayAnalysis.vb_frmTechniciansPayAnalysis_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsReport_RowSelected(RowNo As Integer) Handles DmsReport.RowSelected


    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub
End Class
