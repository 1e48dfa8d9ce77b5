''' <summary>
''' Runs server report programs through named dms records and shows their results in grids. The
''' report button loads the main report with mode "1" and the branch. Picking a main-report row
''' reruns the same program in mode "2" with that row's key and loads the result into the detail
''' grid. Opening the second tab lists entries for the branch. Picking a list row shows columns 1
''' and 2 in CusBox and fetches that row's details.
''' </summary>
Public Class FrmMIMETOReportNew
    Private Sub BtnMimetoItemAdvance_Click(sender As Object, e As EventArgs) Handles btnMimetoReport.Click

        dms.set_data("reportargs", 1, 0, 0, "1")
        dms.set_data("reportargs", 2, 0, 0, dmsuser.BranchNo)
        mainReport.PopulateCallAsync("WIN.MIMETO.MAIN.REPORT", dms.get_record("reportargs"), False)

    End Sub

    Private Sub TabC_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles TabC.SelectedPageChanged
        If TabC.SelectedTabPageIndex = 1 Then
            dms.CreateRecordOnly("tmp1")
            dms.set_data("tmp1", 1, 0, 0, dmsuser.BranchNo)
            MIMETOList.PopulateCallAsync("MIMETO.LIST.V2", dms.get_record("tmp1"), False)
        End If
        If TabC.SelectedTabPageIndex = 2 Then
            ' The delete report sends "tmp2", and "tmp2" is created only here, so it holds
            ' whatever this tab left in it.
            dms.CreateRecordOnly("tmp2")
        End If
    End Sub
    Private Sub MIMETOList_RowSelected(rowNo As Integer) Handles MIMETOList.RowSelected
        CusBox.Text = MIMETOList.Item(rowNo, 1) & " " & MIMETOList.Item(rowNo, 2)
        dms.CreateRecordOnly("tmp1")
        dms.CreateRecordOnly("ACMcustomer")
        ' Column 0 of the selected row is the key sent to the detail program.
        dms.set_data("tmp1", 1, 0, 0, MIMETOList.Item(rowNo, 0))
        dms.set_record("ACMcustomer", dms.CallProg("MIMETO.LIST.DETAILED.V2", dms.get_record("tmp1")))
    End Sub
    Private Sub MainReport_RowSelected(rowNo As Integer) Handles mainReport.RowSelected
        dms.CreateRecordOnly("mainR")
        dms.set_data("mainR", 1, 0, 0, "2")
        dms.set_data("mainR", 2, 0, 0, dmsuser.BranchNo)
        ' Fields 3 and 4 are copied from "reportargs", so the detail query uses the same values
        ' the main report was run with.
        dms.set_data("mainR", 3, 0, 0, dms.get_data("reportargs", 3, 0, 0))
        dms.set_data("mainR", 4, 0, 0, dms.get_data("reportargs", 4, 0, 0))
        dms.set_data("mainR", 5, 0, 0, mainReport.Item(rowNo, 0))
        DetailRepor.PopulateCallAsync("WIN.MIMETO.MAIN.REPORT", dms.get_record("mainR"), False)
    End Sub

    Private Sub DeleteReprotButton_Click(sender As Object, e As EventArgs) Handles DeleteReprotButton.Click
        DeleteVehicleReport.PopulateCallAsync("MIMETO.REMOVED.DATA.REPORT", dms.get_record("tmp2"), False)
    End Sub
End Class
