Public Class frmSalesOrderCommissionOnly

    Private _SalesOrder As SalesOrder
    Public Sub New(ByVal SalesOrder As SalesOrder)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _SalesOrder = SalesOrder
    End Sub


    Private Sub frmSalesOrderCommissionOnly_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        Try
            ' An empty account stops here with a warning and leaves the order unchanged.
            If dms.data("Account", 1, 0, 0) = "" Then
                DorleVo.clsDmsData.DmsMsgbox("Must enter an account no!", MsgBoxStyle.Exclamation, "Commission Only")
                Exit Sub
            End If
            ' The account is set before MakeCommissionOnly, so if that call throws, the order
            ' gets its previous invoice account back.
            Dim previousAccount = _SalesOrder.InvoiceToAccount
            _SalesOrder.InvoiceToAccount = dms.data("Account", 1, 0, 0)
            Try
                _SalesOrder.MakeCommissionOnly()
            Catch
                _SalesOrder.InvoiceToAccount = previousAccount
                Throw
            End Try
            Me.Close()
        Catch ex As Exception
            ' Errors are logged and shown, and Close is skipped, so the dialog stays open.
            WriteDiagnostics("frmSalesOrderCommissionOnly_btnCreate_Click - Error: " & ex.Message, Nothing)
            DorleVo.clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, "Commission Only")
        End Try
    End Sub
    Public ReadOnly Property SalesOrder() As SalesOrder
        Get
            Return _SalesOrder
        End Get
    End Property

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
