''' <summary>
''' Builds an Invoice record for one asset and dates it when the form loads. The invoice button then
''' adds branch and staff numbers and passes the record to the named program through CallProg.
''' </summary>
Public Class frmAssetSalesInvoice
    Private _AssetNo As String

    Public Sub New(AssetNo As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _AssetNo = AssetNo

        ' The record is created here so field 1 can hold the asset number before the form is
        ' shown.
        dms.CreateRecordOnly("Invoice")
        dms.data("Invoice", 1) = AssetNo
    End Sub
    Private Sub frmAssetSalesInvoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.data("Invoice", 8) = DorleVo.clsDmsData.Date
    End Sub

    Private Sub btnInvoice_Click(sender As Object, e As EventArgs) Handles btnInvoice.Click
        dms.CreateRecordOnly("Result")
        dms.data("Invoice", 9) = dmsuser.BranchNo
        dms.data("Invoice", 10) = dmsuser.StaffNo
        dms.record("Result") = dms.CallProg("WIN.ASSETS.INVOICE.FINANCE.COMPANY", dms.record("Invoice"))
        ' A zero in result field 1 means failure. Field 2 carries the message, and the form stays
        ' open so the user can retry.
        If dms.data("Result", 1) = 0 Then
            DorleVo.clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2), MsgBoxStyle.Exclamation, "Invoicing Finance Company")
            Exit Sub
        End If

        Me.Close()
    End Sub

    Private Sub DmsCheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles DmsCheckBox2.CheckedChanged

    End Sub
End Class
