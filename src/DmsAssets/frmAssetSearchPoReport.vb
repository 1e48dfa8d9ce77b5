''' <summary>
''' Lists outstanding asset purchase orders for the user's branch and lets the user delete one after
''' a Yes/No confirmation. A row click stores the row number in _CurrentRow and enables the cancel
''' button. A RowSelected event stores the row number and goes straight to the confirmation. After
''' each deletion the report is reloaded.
''' </summary>
Public Class frmAssetSearchPoReport
    Inherits TalvoTia.frmDmsBase

    Private Sub frmAssetSearchPoReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Report()
    End Sub

    Private Sub Report()
        Dim dms = New DorleVo.clsDmsData(Me.dms.ServerName)
        dms.CreateRecordOnly("tmp")
        ' Field 1 of the temporary record carries the branch number, the report's only parameter.
        dms.set_data("tmp", 1, 0, 0, dmsuser.BranchNo)
        DmsReport1.PopulateCallAsync("WIN.ASSETS.OUTSTANDING.PURCHASE.ORDERS", dms.get_record("tmp"), False)
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private _CurrentRow As Integer
    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowClicked

        _CurrentRow = RowNo
        btnCancelOrder.Enabled = True

    End Sub

    Private Sub btnCancelOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelOrder.Click
        deleteline()
    End Sub
    Private Sub deleteline()
        Dim dms As New DorleVo.clsDmsData(Me.dms.ServerName)
        Dim ans As MsgBoxResult
        ans = DorleVo.clsDmsData.DmsMsgbox("Delete Purchase Order?", MsgBoxStyle.YesNo, "Delete Purchase Order")
        If ans = MsgBoxResult.No Then
            Exit Sub

        End If
        dms.CreateRecordOnly("tmp")
        ' Column 0 of the stored row is sent as field 1, with the staff number as field 2.
        dms.set_data("tmp", 1, 0, 0, DmsReport1.Item(_CurrentRow, 0))
        dms.set_data("tmp", 2, 0, 0, dmsuser.StaffNo)
        dms.CallProg("WIN.ASSETS.DELETE.PO", dms.get_record("tmp"))
        Report()
        ' Disabled until another row click, since the report was reloaded after the deletion.
        btnCancelOrder.Enabled = False


    End Sub


    Private Sub DmsReport1_RowSelected_1(RowNo As Integer) Handles DmsReport1.RowSelected
        _CurrentRow = RowNo
        deleteline()
    End Sub
End Class
