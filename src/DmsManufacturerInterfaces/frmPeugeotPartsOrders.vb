''' <summary>
''' When the form loads, it creates a scratch "tmp" record and puts the user's branch number in it
''' at position 1, 0, 0. It then hands that record to the report's asynchronous
''' "WIN.PSA.PARTS.ORDERS.LIST" call, so the listed orders depend on the branch.
''' </summary>
Public Class frmPeugeotPartsOrders
    Inherits TalvoTia.frmDmsBase

    Private Sub DmsReport1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles DmsReport1.Load
    End Sub

    Private Sub frmPeugeotPartsOrders_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        dms.CreateRecordOnly("tmp")
        dms.set_data("tmp", 1, 0, 0, CStr(dmsuser.BranchNo))
        DmsReport1.PopulateCallAsync("WIN.PSA.PARTS.ORDERS.LIST", dms.get_record("tmp"), False)
    End Sub
End Class
