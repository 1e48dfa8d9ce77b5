''' <summary>
''' Written here (the part's own report forms below have no files in the tree): the shared body of
''' the plain report forms the parts and retail shop managers toolkits open. Like frmRetailStockList
''' and frmPartsOldUnitsReport, it fills the report grid of the base report form from the server
''' program its subclass names, with the user's branch as field 1 of the parameters.
''' </summary>
Public Class frmPartsReportBase
    Inherits TalvoTia.fmDmsBaseReport

    Private ReadOnly _serverProgram As String
    Private ReadOnly _heading As String

    Public Sub New()
        MyBase.New()
    End Sub

    Protected Sub New(ByVal serverProgram As String, ByVal heading As String)
        MyBase.New()
        _serverProgram = serverProgram
        _heading = heading
        Me.Text = heading
    End Sub

    Private Sub frmPartsReportBase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PopulateReport()
    End Sub

    ''' <summary>
    ''' Fields after the branch that a report sends; none for most of them.
    ''' </summary>
    Protected Overridable Sub SetParameters()
    End Sub

    Public Sub PopulateReport()
        Try
            dms.PleaseWait("Populating Report")
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = CStr(dmsuser.BranchNo)
            SetParameters()
            DmsReport.Heading = _heading
            DmsReport.PopulateCallAsync(_serverProgram, dms.record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics(Me.Name & "_PopulateReport - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub Populated(ByVal Sender As DorleVo.DmsReport) Handles DmsReport.PopulateComplete
        dms.PleaseWaitClear()
    End Sub

End Class
