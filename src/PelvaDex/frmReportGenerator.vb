' Lists reports in a grid and lets the user run, create or edit them. populate fills the grid from
' the WIN.REPGEN.REPORT.LIST call, sorts it and disables Edit. It runs on load and again after
' each create or edit dialog closes, so the list reflects changes. Selecting a row opens the run
' dialog for that row, while a single click only stores the row number in _CurrentRow and enables
' Edit, which btnEdit_Click then reads. Errors in loading, running, creating and editing are
' caught and written to diagnostics rather than passed to the caller.
Imports DorleVo
Imports TalvoTia
Imports DorleVo.DmsGeneral
Public Class frmReportGenerator
    Inherits TalvoTia.frmDmsBase

#Region "   Private Variables"
    ''' <summary>
    ''' Row number from the last RowClick, read only by btnEdit_Click; populate disables Edit until
    ''' a row is clicked again.
    ''' </summary>
    Private _CurrentRow As Integer
#End Region

    Private Sub frmReportGenerator_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ------------------------------------------------------------------------------------
        ' Load Data
        '   Parameters:
        ' ------------------------------------------------------------------------------------
        populate()
    End Sub

    Private Sub populate()
        ' ------------------------------------------------------------------------------------
        ' Load Data
        '   Parameters:
        ' ------------------------------------------------------------------------------------
        Try

            ' The list call takes a record argument, so a throwaway record named Junk is created
            ' and given one value at position (1,0,0) before being passed in.
            dms.CreateRecordOnly("Junk")
            dms.data("Junk", 1, 0, 0) = "Junk"
            Me.tbReportList.PopulateCallWaiting("WIN.REPGEN.REPORT.LIST", dms.record("Junk"))
            ' Sorts ascending on column index 2 after loading, so later row numbers refer to the
            ' sorted order rather than the order the call returned.
            Me.tbReportList.SortColumn(2, System.Windows.Forms.SortOrder.Ascending)
            ' Rows may have moved, so a row must be clicked again before Edit.
            Me.btnEdit.Enabled = False

        Catch ex As Exception
            WriteDiagnostics("frmReportGenerator_populate - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tabChoose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabChoose.Click

    End Sub

    Private Sub tbReportList_RowSelected(ByVal RowNo As Integer) Handles tbReportList.RowSelected
        ' ------------------------------------------------------------------------------------
        ' Load Data
        '   Parameters:
        ' ------------------------------------------------------------------------------------
        Try

            ' Passes the selected row's cell value at (1,1) to the run dialog. ShowDialog blocks
            ' this handler until the dialog closes, and only then is the dialog disposed.
            Dim Form As New frmReportGeneratorRunReport(Me.tbReportList.data(RowNo, 1, 1))
            Form.ShowDialog()
            Form.Dispose()

        Catch ex As Exception
            WriteDiagnostics("frmReportGenerator_tbReportList_RowSelected - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnExit_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExit.ItemClick
        ' ------------------------------------------------------------------------------------
        ' Exit
        '   Parameters:
        ' ------------------------------------------------------------------------------------

        Me.Close()

    End Sub

    Private Sub BarButtonItem1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem1.ItemClick
        ' ------------------------------------------------------------------------------------
        ' Create a new Report
        '   Parameters:
        ' ------------------------------------------------------------------------------------
        Try

            ' The parameterless constructor opens the create dialog empty; btnEdit_Click uses the
            ' same form with a row value to edit an existing report.
            Dim Form As New frmReportGeneratorCreate()
            Form.ShowDialog()
            Form.Dispose()
            ' Forces two collection passes, each followed by a wait for pending finalizers, so
            ' objects left by the disposed dialog are finalized before the list reloads.
            System.GC.Collect()
            System.GC.WaitForPendingFinalizers()
            System.GC.Collect()
            System.GC.WaitForPendingFinalizers()
            ' Reloads so a newly created report appears; this also sets Edit back to disabled.
            Me.populate()

        Catch ex As Exception
            WriteDiagnostics("frmReportGenerator_BarButtonItem1_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tbReportList_RowClick(ByVal RowNo As Integer) Handles tbReportList.RowClick
        ' ------------------------------------------------------------------------------------
        ' Select the report to edit
        '   Parameters:
        ' ------------------------------------------------------------------------------------
        Try
            ' Only records the row; unlike RowSelected, a click opens no dialog.
            _CurrentRow = RowNo
            Me.btnEdit.Enabled = True

        Catch ex As Exception
            WriteDiagnostics("frmReportGenerator_tbReportList_RowClick - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' ------------------------------------------------------------------------------------
        ' Edit report
        '   Parameters:
        ' ------------------------------------------------------------------------------------
        Try

            ' Reads the row stored by the last RowClick. populate disables Edit after each
            ' successful reload, so this row was clicked after the list was re-sorted.
            Dim Form As New frmReportGeneratorCreate(Me.tbReportList.data(_CurrentRow, 1, 1))
            Form.ShowDialog()
            Form.Dispose()
            System.GC.Collect()
            System.GC.WaitForPendingFinalizers()
            System.GC.Collect()
            System.GC.WaitForPendingFinalizers()
            ' Reloads after editing, so the user must click a row again before editing another
            ' report.
            Me.populate()

        Catch ex As Exception
            WriteDiagnostics("frmReportGenerator_btnEdit_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
