' Lets a user choose quantities from a mail order's products and raise a refund for them. On load
' it creates an empty "Refund" record and a "tmp" request holding the order reference, then fills
' the product grid asynchronously. Clicking a row toggles its "To be Returned" quantity. The
' create button copies those quantities into "Refund", calls the server, shows the refund number
' on success and closes the form.
Imports DorleVo
Imports TalvoTia

Public Class frmRetailMailOrderCreateReturn
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Mail order reference from the constructor, used in both the product list request and the
    ''' refund record.
    ''' </summary>
    Private _MailOrder As String

    Public Sub New(ByVal MailOrderRef As String)
        InitializeComponent()
        _MailOrder = MailOrderRef

    End Sub

    Private Sub frmRetailMailOrderCreateReturn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("Refund")
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = _MailOrder
            dms.data("tmp", 2, 0, 0) = "1"
            rptProducts.PopulateCallAsync("WIN.RETAIL.MAILORDER.PRODUCT.LIST", dms.record("tmp"), False)

        Catch ex As Exception
            Me.WriteDiagnostics("frmRetailMailOrderCreateReturn_frmRetailMailOrderCreateReturn_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub rptProducts_RowSelected(ByVal RowNo As Integer) Handles rptProducts.RowSelected
        Try
            ' Selecting a row that already has a quantity clears it, so a second click deselects
            ' the row.
            If rptProducts.Columns("To be Returned", RowNo).Text <> "" Then rptProducts.Columns("To be Returned", RowNo).Text = "" : Exit Sub
            Dim Ordered As Integer
            Dim Refunds As Integer
            Dim Pending As Integer
            If IsNumeric(rptProducts.Columns("Ordered", RowNo).Text) Then Ordered = rptProducts.Columns("Ordered", RowNo).Text Else Ordered = 0
            If IsNumeric(rptProducts.Columns("Pending", RowNo).Text) Then Pending = rptProducts.Columns("Pending", RowNo).Text Else Pending = 0
            If IsNumeric(rptProducts.Columns("Refunds", RowNo).Text) Then Refunds = rptProducts.Columns("Refunds", RowNo).Text Else Refunds = 0
            ' The returnable quantity is what is left after pending and refunded units, e.g.
            ' Ordered 5, Pending 1, Refunds 2 gives 3. Non-numeric cells count as 0.
            rptProducts.Columns("To be Returned", RowNo).Text = CStr(Ordered - Pending - Refunds)
        Catch ex As Exception
            Me.WriteDiagnostics("frmRetailMailOrderCreateReturn_rptProducts_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        Try
            dms.data("Refund", 1, 0, 0) = _MailOrder
            dms.data("Refund", 2, 0, 0) = dmsuser.BranchNo
            dms.data("Refund", 3, 0, 0) = dmsuser.StaffNo
            ' Grid rows start at 0 but refund field 4 values start at 1, hence index - 1.
            ' Unselected rows send an empty quantity.
            For index As Integer = 1 To rptProducts.Splits(0).Rows.Count
                dms.data("Refund", 4, index, 0) = rptProducts.item(index - 1, "To be Returned")
            Next index
            dms.CreateRecordOnly("Result")
            dms.record("Result") = dms.CallProg("WIN.RETAIL.MAILORDER.REFUND.CREATE", dms.record("Refund"))
            ' A "1" in result field 1 means success, with the refund number in field 2. The form
            ' closes whatever the result.
            If dms.data("Result", 1, 0, 0) = "1" Then
                clsDmsData.DmsMsgbox("Refund No : " & dms.data("Result", 2, 0, 0), MsgBoxStyle.OkOnly, Nothing)
            End If
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmRetailMailOrderCreateReturn_btnCreate_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
