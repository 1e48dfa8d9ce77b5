' Opens the labour and parts line editors for a selected grid row and then refreshes the job card
' from the server. Each row handler calls SaveJob and passes the job number from field 47, plus a
' comma-joined row description, to a line dialog. It then awaits LoadJob before repopulating its
' grid, so the grid shows the reloaded record.
Imports MinoZa.CCC.Hpi.Impl.Xml._1.Job
Imports MinoZa.CCC.Hpi.Impl.Xml._1.MasterData
Imports MinoZa.CCC.Hpi.Impl.Xml._1.MasterData.Extensions
Imports MinoZa.CCC.Hpi.Impl.Xml._1.Vehicles
Imports System.Threading.Tasks

Partial Public Class frmBodyshop
    Inherits TalvoTia.frmDmsBase

    Private Async Function LoadJob() As Task
        ' An empty job number in field 47 leaves the current JobCard record untouched and skips
        ' the server call.
        If dms.data("JobCard", 47) = "" Then Exit Function
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1) = dms.data("JobCard", 47)
        ' The scratch record carries only the job number, and the program's result replaces the
        ' whole JobCard record.
        dms.record("Jobcard") = Await dms.CallProgAsync("WIN.WORKS.SCREEN.DATA", dms.record("tmp"))
    End Function

    Private Async Sub rptLabour_RowSelected(rowNo As Integer) Handles rptLabour.RowSelected2
        If rowNo > -1 Then
            'RECALC THE Jobcard
            SaveJob()
            ' The parameter is the row index followed by columns 0 to 3; for example, row 2 with
            ' cells A, B, C and D gives "2,A,B,C,D".
            Dim prm As String = rowNo & "," & rptLabour.Item(rowNo, 0) & "," & rptLabour.Item(rowNo, 1) & "," & rptLabour.Item(rowNo, 2) & "," & rptLabour.Item(rowNo, 3)
            Using frm As New frmBodyshopLabourLine(dms.data("JobCard", 47), prm)
                If frm.ShowDialog = DialogResult.OK Then
                    ' Only an OK result copies the dialog's labour total into field 175, while the
                    ' reload below runs either way.
                    dms.datamr2("JobCard", 175) = frm.TotalLabour
                End If
            End Using
            Await LoadJob()
            Await populateLabour()
        End If
    End Sub

    Private Async Sub rptParts_RowSelected2(rowNo As Integer) Handles rptParts.RowSelected2
        If rowNo > -1 Then
            'RECALC THE Jobcard
            SaveJob()
            Dim prm As String = rowNo & "," & rptParts.Item(rowNo, 0) & "," & rptParts.Item(rowNo, 1) & "," & rptParts.Item(rowNo, 2) & "," & rptParts.Item(rowNo, 3)
            Using frm As New frmBodyshopPartLine(dms.data("JobCard", 47), prm)
                ' The parts dialog result is not checked, so the reload after it always runs.
                frm.ShowDialog()
            End Using
            Await LoadJob()
            Await populateParts()
        End If
    End Sub

End Class
