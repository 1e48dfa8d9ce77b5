' Shows a report of purchase orders for the user's branch, filtered by the order type given to the
' constructor, and acts on the order key in the first column of a row. Clicking a row stores that
' key for printing. Selecting a row hands the key to the goods-in step and closes the form.
Imports DmsObjects.Functions
Imports TalvoTia.frmDmsBase
Partial Public Class frmPostPurchaseOrder
    Inherits TalvoTia.frmDmsBase
    Private Enum PurchaseOrderList
        All
        SubContract
    End Enum
    ''' <summary>
    ''' CInt throws on a non-numeric Type, so the form would not be built.
    ''' </summary>
    Public Sub New(Optional ByVal Type As String = "0")
        MyBase.New()
        InitializeComponent()
        PurchaseOrderType = CInt(Type)
    End Sub
    Dim PurchaseOrderType As Integer
    Dim _CurrentOrder As String

    Private Sub frmPostPurchaseOrder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        populateList()
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub
    Private Sub populateList()
        Try
            dms.CreateRecordOnly("tmp")
            ' Slot 1 of the temporary record carries the order type and slot 3 the branch into the
            ' report call.
            dms.data("tmp", 1) = PurchaseOrderType
            dms.data("tmp", 3) = dmsuser.BranchNo
            DmsReport1.PopulateCallAsync("WIN.PURCHASE.ORDER.LIST", dms.record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("frmPostPurchaseOrder_populateList - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
        Try
            ' The form closes only if the goods-in call returns without an exception.
            Call PurchaseOrder.GoodsInSubContract(DmsReport1(RowNo, 0))
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmPostPurchaseOrder_DmsReport1_RowSelected - Error: " + ex.Message, Nothing)
        End Try

    End Sub

    Private Sub DmsReport1_RowClicked(ByVal rowno As Integer) Handles DmsReport1.RowClicked
        Try
            _CurrentOrder = DmsReport1(rowno, 0)
        Catch ex As Exception
            WriteDiagnostics("frmPostPurchaseOrder_DmsReport1_RowClicked - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Try
            ' Nothing compares equal to "" in VB, so this exits until a row has been clicked.
            If _CurrentOrder = "" Then Exit Sub
            Dim dmsfunc As DmsObjects.Functions
            dmsfunc = New DmsObjects.Functions
            dmsfunc.GetDocument("ORDER", _CurrentOrder, True, CStr(dmsuser.BranchNo), False, 5, 1, True)
        Catch ex As Exception
            WriteDiagnostics("frmPostPurchaseOrder_btnPrint_Click - Error: " + ex.Message, Nothing)
        End Try
    End Sub

End Class
