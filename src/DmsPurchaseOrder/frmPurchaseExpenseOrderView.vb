''' <summary>
''' Shows one purchase expense order and lets the user authorise, print or close it. ReloadData asks
''' the server program for the order, using the order number and the current staff number, and
''' stores the reply in the shared "Order" record. PopulateDetails and checkButtons read only that
''' record, so they must run after the fetch. Authorising calls ReloadData again so the tables and
''' buttons reflect the server's new state. Each step catches its own errors and writes them to
''' diagnostics instead of showing them.
''' </summary>
Public Class frmPurchaseExpenseOrderView
    Dim _OrderNo As String

    Public Sub New(ByVal OrderNo As String)
        InitializeComponent()
        ' The order number stays fixed for the life of the form and is used in every server call
        ' and in the print request.
        _OrderNo = OrderNo
    End Sub


    Private Sub frmPurchaseExpenseOrderView_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ReloadData()
    End Sub

    Private Sub ReloadData()
        Try
            ' The request record puts the order number in attribute 1 and the staff number in
            ' attribute 2, the same layout the authorise call uses.
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0) = _OrderNo
            dms.data("tmp", 2, 0) = dmsuser.StaffNo
            dms.CreateRecordOnly("Order")
            dms.record("Order") = dms.CallProg("WIN.PURCHASE.EXPENSE.ORDER.GET", dms.record("tmp"))

            PopulateDetails()
            checkButtons()
        Catch ex As Exception
            WriteDiagnostics("frmPurchaseExpenseOrderView_ReloadData - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub PopulateDetails()
        Try
            With tblDetails
                .ClearTable()
                .Cols = 2
                .ColHeaderDesc(1) = "Description"
                .ColWidth(1) = 200
                .ColHeaderDesc(2) = "Price"
                .ColWidth(2) = 100
                .ColJustification(2) = HorizontalAlignment.Right

                ' Descriptions sit in attribute 9 and prices in attribute 10 at matching value
                ' positions, so row i pairs them. A count of zero leaves only the headers.
                Dim dcount As Integer = dms.Dcount("Order", 9)
                For i As Integer = 1 To dcount
                    .AddRow({dms.data("Order", 9, i), dms.datamr2("Order", 10, i)})
                Next i
            End With

            With tblAuthorisation
                .ClearTable()
                .Cols = 3
                .ColHeaderDesc(1) = "Level"
                .ColWidth(1) = 100
                .ColHeaderDesc(2) = "Authorised by"
                .ColWidth(2) = 100
                .ColHeaderDesc(3) = "Date"
                .ColWidth(3) = 100

                ' Level comes from attribute 14, authoriser from 16 and date from 15, so the
                ' column order differs from the attribute order.
                Dim dcount As Integer = dms.Dcount("Order", 14)
                For i As Integer = 1 To dcount
                    .AddRow({dms.data("Order", 14, i), dms.data("Order", 16, i), dms.dataDate("Order", 15, i)})
                Next i
            End With
        Catch ex As Exception
            WriteDiagnostics("frmPurchaseExpenseOrderView_PopulateDetails - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub checkButtons()
        Try
            ' Authorise is enabled only when attribute 20 is exactly 1.
            If dms.datanumeric("Order", 20) = 1 Then
                btnAuthorise.Enabled = True
            Else
                btnAuthorise.Enabled = False
            End If

            ' A value in attribute 17 enables print and email. Mark-sent also needs attribute 18
            ' to be empty, so if both 17 and 18 are set, print and email are on and mark-sent is
            ' off.
            If dms.data("Order", 17) <> "" Then
                If dms.data("Order", 18) = "" Then
                    btnMarkSent.Enabled = True
                Else
                    btnMarkSent.Enabled = False
                End If
                btnPrintOrder.Enabled = True
                btnEmailOrder.Enabled = True
            Else
                btnMarkSent.Enabled = False
                btnPrintOrder.Enabled = False
                btnEmailOrder.Enabled = False
            End If

        Catch ex As Exception
            WriteDiagnostics("frmPurchaseExpenseOrderView_checkButtons - Error: " & ex.Message)
        End Try
    End Sub
   
    Private Sub btnClose_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnClose.ItemClick
        Me.Close()
    End Sub

    Private Sub btnAuthorise_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnAuthorise.ItemClick
        Try
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0) = _OrderNo
            dms.data("tmp", 2, 0) = dmsuser.StaffNo
            dms.CreateRecordOnly("Result")
            dms.record("Result") = dms.CallProg("WIN.PURCHASE.EXPENSE.ORDER.AUTHORISE", dms.record("tmp"))
            ' A "0" in result attribute 1 means failure, with the message in attribute 2. The
            ' reload runs on success and on failure.
            If dms.data("Result", 1, 0, 0) = "0" Then
                DorleVo.clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Authorise Order")
            End If
            ReloadData()
        Catch ex As Exception
            WriteDiagnostics("frmPurchaseExpenseOrderView_btnAuthorise_ItemClick - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnPrintOrder_ItemClick(sender As System.Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrintOrder.ItemClick
        Try
            Dim Doc As New DmsObjects.Functions

            ' Asks for the purchase order document for this order number at the user's branch,
            ' with the remaining arguments fixed.
            Doc.GetDocument("PURCHASEORDER", _OrderNo, True, dmsuser.BranchNo, False, 5, 1, True)

        Catch ex As Exception
            WriteDiagnostics("frmPurchaseExpenseOrderView_btnPrintOrder_ItemClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub


End Class
