' Builds a goods-in record from an existing order and posts it as a sub-contract invoice. The
' constructor fills "GoodsIn" from the "Order" record and the current user. Loading the form hides
' txtPostToPl unless a staff flag is set. The button handler passes the record to the WIN.GOODS.IN
' program, shows the returned reference, may print it, and closes the form.
Imports TalvoTia
Imports DorleVo
Public Class frmPostSubContractInv
    Inherits TalvoTia.frmDmsBase

    Public Sub New(ByVal orderNo As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        dms.CreateRecordOnly("GoodsIn")
        dms.createrecord("Order", "ORDERS", orderNo, DorleVo.clsDmsData.ReadAction.ReadRecord)
        ' Field 1 starts as order field 2, unprefixed; the post handler adds the company number
        ' only at send time.
        dms.set_data("GoodsIn", 1, 0, 0, dms.get_data("Order", 2, 0, 0))
        dms.set_data("GoodsIn", 2, 0, 0, "")
        dms.set_data("GoodsIn", 3, 0, 0, "")
        dms.set_data("GoodsIn", 4, 0, 0, DorleVo.clsDmsData.Date())
        dms.set_data("GoodsIn", 5, 0, 0, 4)
        dms.set_data("GoodsIn", 6, 0, 0, orderNo)
        dms.set_data("GoodsIn", 7, 0, 0, dmsuser.BranchNo)
        dms.set_data("GoodsIn", 8, 0, 0, "370")
        dms.set_data("GoodsIn", 9, 0, 0, "")
        dms.set_data("GoodsIn", 10, 0, 0, "")
        ' Field 17 takes the sum of order field 7's values rather than a single value.
        dms.set_data("GoodsIn", 17, 0, 0, dms.get_sumdata("Order", 7, 0, 0))
        dms.set_data("GoodsIn", 18, 0, 0, dmsuser.StaffNo)
    End Sub

    Private Sub FrmPostSubContractInv_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.createrecord("Staff", "STAFF", dmsuser.StaffNo, DorleVo.clsDmsData.ReadAction.ReadRecord)
            ' The comparison is against the string "1", so any other value, including empty, hides
            ' the control.
            If dms.get_datanumeric("Staff", 17, 2, 0) <> "1" Then
                txtPostToPl.Visible = False
            End If

            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("frmPostSubContractInv_frmPostSubContractInv_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub BtnPost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim supplier As String = Nothing
        Try
            supplier = dms.get_data("GoodsIn", 1, 0, 0)
            ' On an exception the catch block restores the unprefixed supplier, so posting again
            ' does not prefix it twice.
            dms.set_data("GoodsIn", 1, 0, 0, dmsuser.CompanyNo & supplier)
            dms.CreateRecordOnly("Result")
            dms.set_record("Result", dms.CallProg("WIN.GOODS.IN", dms.get_record("GoodsIn")))
            If dms.get_data("Result", 3, 0, 0) <> "" Then
                DorleVo.clsDmsData.DmsMsgbox("Goods in ref: " & dms.get_data("Result", 3, 0, 0), MsgBoxStyle.Exclamation, "Post sub-contract invoice")
            End If

            ' The document is fetched by the reference from result field 3, even when that
            ' reference is empty.
            If dms.get_datanumeric("Print", 1, 0, 0) = "1" Then
                Dim DocOutput As New DmsObjects.Functions
                DocOutput.GetDocument("GOODSIN", dms.get_data("Result", 3, 0, 0), False, dmsuser.BranchNo, False, 5, 1, True)
            End If
            ' The form closes only after posting succeeds; on an exception it stays open.
            Me.Close()
        Catch ex As Exception
            If supplier IsNot Nothing Then
                dms.set_data("GoodsIn", 1, 0, 0, supplier)
            End If
            WriteDiagnostics("frmPostSubContractInv_btnPost_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
