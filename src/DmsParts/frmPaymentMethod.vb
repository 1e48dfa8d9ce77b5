''' <summary>
''' Collects payment for a sale in a modal dialog, leaving the entry and the calculation to the
''' multi-payment control. The constructor creates the Total and PaymentMethod records and passes
''' the total and the available loyalty points to the control. Confirm returns OK only when the
''' control reports the sale as fully paid, and first announces any change due. Cancel returns
''' Cancel. The result properties pass through live values from the control, so callers read them
''' after the dialog closes.
''' </summary>
Public Class frmPaymentMethod
    Inherits TalvoTia.frmDmsBase

    Public Sub New(ByVal Total As String, ByVal LoyaltyPointsAvailable As Integer)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        dms.CreateRecordOnly("Total")
        ' The total is stored through datamr2, but the control is given the raw string that was
        ' passed in.
        dms.datamr2("Total", 1, 0, 0) = Total
        DmsMultiPaymentMethod1.InvoiceTotal = Total
        DmsMultiPaymentMethod1.LoyaltyPointsAvailable = LoyaltyPointsAvailable
        dms.CreateRecordOnly("PaymentMethod")
        ' The PaymentMethod property reads this field back.
        dms.data("PaymentMethod", 1, 0, 0) = "1"
    End Sub
    Private Sub frmPaymentMethod_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        dms.RefreshControls()
    End Sub

    Public WriteOnly Property InvoiceTotal() As String
        Set(ByVal value As String)
            ' The value goes through the shared tmp record, so the control receives whatever
            ' datamr2 returns for it, and any existing tmp data is replaced.
            dms.CreateRecordOnly("tmp")
            dms.datamr2("tmp", 1, 0, 0) = value
            DmsMultiPaymentMethod1.InvoiceTotal = dms.datamr2("tmp", 1, 0, 0)
        End Set
    End Property
    Public ReadOnly Property AmountTendered() As String
        Get
            Return DmsMultiPaymentMethod1.AmountTendered
        End Get
    End Property
    Public ReadOnly Property CustomerId() As String
        Get
            Return DmsMultiPaymentMethod1.CustomerId
        End Get
    End Property

    Public ReadOnly Property LoyaltyPointsAllocated() As Integer
        Get
            Return DmsMultiPaymentMethod1.LoyaltyPointsAllocated
        End Get
    End Property

    Public ReadOnly Property LoyaltyPointsRedeemed() As Integer
        Get
            Return DmsMultiPaymentMethod1.LoyaltyPointsRedeemed
        End Get
    End Property

    Private Sub btnConfirm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConfirm.Click
        Try
            If DmsMultiPaymentMethod1.IsFullyPaid = True Then
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                ' Setting OK closes a modal dialog once this handler returns, so the change
                ' message appears first. The message is skipped when the change is the string 0 or
                ' the sale is a reverse.
                If DmsMultiPaymentMethod1._ChangeRequired <> "0" And _
                DmsMultiPaymentMethod1._IsReverse = False Then
                    DorleVo.clsDmsData.DmsMsgbox("Change Required", MsgBoxStyle.MsgBoxHelp, "£ " & DmsMultiPaymentMethod1._ChangeRequired)
                End If
            Else
                ' DialogResult is left unset here, so the dialog stays open for more payment.
                DorleVo.clsDmsData.DmsMsgbox("The sale is not fully paid", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Unable to confirm")
            End If

        Catch ex As System.Exception
            WriteDiagnostics("frmPaymentMethod_btnConfirm_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub
    Public ReadOnly Property PaymentMethod() As String
        Get
            PaymentMethod = dms.data("PaymentMethod", 1, 0, 0)

        End Get
    End Property

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
            Me.Close()

        Catch ex As System.Exception
            WriteDiagnostics("frmPaymentMethod_btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
