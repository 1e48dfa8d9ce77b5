''' <summary>
''' Lets the user pick customer part orders listed for one job and hand the picked ones, with the
''' old and new job numbers, to a transfer program. The constructor creates the OrderList record and
''' Load fills the table for the branch and source job. The row select, row deselect and select-all
''' handlers keep the keys in OrderList's first field matched to the table's ticks. Confirm passes
''' OrderList to the transfer call and closes the form. Each handler catches its own errors and
''' writes them to diagnostics instead of raising them.
''' </summary>
Public Class frmMovePartsOrders
    Private ReadOnly _JobNo As String
    Private ReadOnly _NewJobNo As String

    Public Sub New(JobNo As String, NewJobNo As String)
        InitializeComponent()
        _JobNo = JobNo
        _NewJobNo = NewJobNo
        ' OrderList must exist before any row event or Confirm runs, since all of them read or
        ' write it.
        dms.CreateRecordOnly("OrderList")
    End Sub

    Private Sub frmMovePartsOrders_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try

            dms.CreateRecordOnly("tmp")
            ' The tmp record carries the branch in field 1 and the source job in field 4 as the
            ' list call's argument.
            dms.data("tmp", 1) = dmsuser.BranchNo
            dms.data("tmp", 4) = _JobNo
            DmsTable1.PopulateCall("WIN.PARTS.CUSTOMER.ORDER.LIST", dms.record("tmp"))


        Catch ex As Exception
            WriteDiagnostics("frmMovePartsOrders.vb_frmMovePartsOrders_Load - Error: " & ex.Message)
        End Try
    End Sub


    Private Sub DmsTable1_RowSelected(ByVal RowNo As Integer) Handles DmsTable1.RowSelected
        Try
            Dim VATCode As String = DmsTable1.data(RowNo, 1, 1)
            ' A locate result of 0 means the key is not yet in field 1 of OrderList, so picking
            ' the same row twice stores it only once.
            If dms.locate("OrderList", VATCode, 1) = 0 Then
                dms.data("OrderList") = VATCode
            End If
            DoTicks()
        Catch ex As Exception
            WriteDiagnostics("frmMovePartsOrders.vb_DmsTable1_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DoTicks()
        Try

            ' Every row's tick is reset from OrderList, so the checkboxes follow the record and
            ' not just the last click.
            For i = 1 To DmsTable1.RowCount
                If dms.locate("OrderList", DmsTable1.data(i, 1, 1), 1) <> 0 Then
                    DmsTable1.RowChecked(i) = True
                Else
                    DmsTable1.RowChecked(i) = False
                End If
            Next

        Catch ex As Exception
            WriteDiagnostics("frmMovePartsOrders.vb_DoTicks - Error: " & ex.Message)
        End Try
    End Sub


    Private Sub DmsTable1_RowdeSelected(ByVal rowno As Integer) Handles DmsTable1.RowDeselected
        Dim Row As Integer

        Try
            ' The position found by locate tells Delete which entry of field 1 to remove.
            Row = dms.locate("OrderList", DmsTable1.data(rowno, 1, 1), 1)

            dms.Delete("OrderList", 1, Row)
            DoTicks()

        Catch ex As Exception
            WriteDiagnostics("frmMovePartsOrders.vb_DmsTable1_RowdeSelected - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSelectAll_Click(sender As Object, e As EventArgs) Handles btnSelectAll.Click
        Try
            ' Rows are ticked directly here, and only keys not already stored are added.
            For i = 1 To DmsTable1.RowCount
                DmsTable1.RowChecked(i) = True
                If dms.locate("OrderList", DmsTable1.data(i, 1, 1), 1) = 0 Then
                    dms.data("OrderList") = DmsTable1.data(i, 1, 1)
                End If
            Next
        Catch ex As Exception
            WriteDiagnostics("frmMovePartsOrders.vb_btnSelectAll_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnConfirm_Click(sender As Object, e As EventArgs) Handles btnConfirm.Click
        Try
            ' An empty first entry means nothing was picked, so the form stays open and no
            ' transfer is called.
            If dms.data("OrderList", 1) = "" Then Exit Sub
            dms.data("OrderList", 2) = _JobNo
            dms.data("OrderList", 3) = _NewJobNo

            ' The form closes only after CallProg returns; if it throws, the error is logged and
            ' the form stays open.
            dms.CallProg("WIN.WORKS.TRANSFER.PARTS.ORDERS", dms.record("OrderList"))
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmMovePartsOrders.vb_btnConfirm_Click - Error: " & ex.Message)
        End Try
    End Sub
End Class
