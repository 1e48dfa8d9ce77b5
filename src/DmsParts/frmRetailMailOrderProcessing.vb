''' <summary>
''' Lists the current user's branch's retail mail orders in a report grid and opens related forms as
''' modal dialogs. Populate sends the branch number in a temporary record to an asynchronous report
''' call. Loading the form, the refresh button and an auto-refresh list click all rerun Populate.
''' Each handler writes exceptions to diagnostics instead of letting them reach the user.
''' </summary>
Public Class frmRetailMailOrderProcessing
    Private Sub frmRetailMailOrderProcessing_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Populate()
    End Sub

    Private Sub btnClose_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub

    Private Sub lstAutoRefresh_ListItemClick(sender As System.Object, e As DevExpress.XtraBars.ListItemClickEventArgs) Handles lstAutoRefresh.ListItemClick
        Populate()
    End Sub
    Private Sub Populate()

        Try
            ' Field 1 of the tmp record carries the user's branch number as the argument of the
            ' list call.
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = frmDmsBase.dmsuser.BranchNo
            ' The call is asynchronous, so the grid fills after Populate returns rather than
            ' before.
            DmsReport1.PopulateCallAsync("WIN.RETAIL.MAILORDER.LIST", dms.record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrderProcessing_Populate - Error: " & ex.Message, Nothing)
        End Try


    End Sub
    ''' <summary>
    ''' Passes the selected row's column 0 value to the order form's constructor. The list is not
    ''' repopulated when that dialog closes.
    ''' </summary>
    Private Sub DmsReport1_RowSelected(RowNo As Integer) Handles DmsReport1.RowSelected
        Try
            ' Using disposes the dialog even if ShowDialog throws.
            Using frm As New frmRetailMailOrder(DmsReport1.Item(RowNo, 0))
                frm.ShowDialog()
            End Using
        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrderProcessing_DmsReport1_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnRefresh_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRefresh.ItemClick
        Populate()
    End Sub

    Private Sub btnSearch_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSearch.ItemClick
        Try
            ' Each modal form blocks this handler until it closes, and is then disposed.
            Dim frm As New frmRetailMailOrderReport
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrderProcessing_btnSearch_ItemClick - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnFullPickList_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnFullPickList.ItemClick
        Try
            Dim frm As New frmRetailMailOrderFullPickList
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrderProcessing_btnFullPickList_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnRefunds_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRefunds.ItemClick
        Try
            Dim frm As New frmRetailMailOrderReturnsList
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrderProcessing_btnRefunds_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
