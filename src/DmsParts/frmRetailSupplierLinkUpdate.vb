''' <summary>
''' Edits one value position of the retail supplier table record and one value on that supplier's
''' purchase ledger account. The constructor loads the table and binds both controls to the
''' position. ReadSupplier loads the account whenever a supplier is known or picked, and closing
''' saves the table before copying the value onto a newly read account.
''' </summary>
Public Class frmRetailSupplierLinkUpdate
    Public Sub New(ByVal RowNo As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

        dms.createrecord("Record", "PROFILE.TABLES", "RETAIL.SUPPLIERS", DorleVo.clsDmsData.ReadAction.Read)
        DmsAccountList1.Vmc = RowNo
        DmsTextBox1.Vmc = RowNo
        ' Only positions that already hold a supplier key load an account, so a new position skips
        ' the read.
        If dms.data("Record", 2, RowNo, 0) <> "" Then
            ReadSupplier()
        End If
    End Sub

    Private Sub frmRetailSupplierLinkUpdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ReadSupplier()
        Try
            ' The ledger key is the company number followed by the supplier key stored in field 2.
            dms.createrecord("PlAccount", "PURCHASE.LEDGER", dmsuser.CompanyNo & dms.data("Record", 2, DmsTextBox1.Vmc, 0), DorleVo.clsDmsData.ReadAction.Read)
            txtEmail.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("frmRetailSupplierLinkUpdate_ReadSupplier - Error: " + ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            dms.writerecord("Record")
            If dms.data("Record", 2, DmsTextBox1.Vmc, 0) <> "" Then
                ' Reading the account again into a second record means only the one copied value
                ' is written over its stored contents.
                dms.createrecord("PlAccount2", "PURCHASE.LEDGER", dmsuser.CompanyNo & dms.data("Record", 2, DmsTextBox1.Vmc, 0), DorleVo.clsDmsData.ReadAction.Read)
                dms.data("PlAccount2", 4, 10, 1) = dms.data("PlAccount", 4, 10, 1)
                dms.writerecord("PlAccount2")
            End If

            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmRetailSupplierLinkUpdate_btnClose_Click - Error: " + ex.Message, Nothing)
            DmsMsgbox("The supplier link or the account email could not be saved. Please check and try again." & vbCrLf & ex.Message, MsgBoxStyle.Exclamation, Me.Text)
        End Try
    End Sub

    Private Sub DmsAccountList1_AccountSelected() Handles DmsAccountList1.AccountSelected
        ReadSupplier()
    End Sub
End Class
