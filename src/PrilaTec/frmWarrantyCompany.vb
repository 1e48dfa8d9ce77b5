''' <summary>
''' Edits a warranty company name: the constructor stores the starting value, Load writes it into
''' the "tmp" record of dms and refreshes the controls, and OK copies the entry back to
''' WarrantyCompany, which callers read after an OK result.
''' </summary>
Public Class frmWarrantyCompany
    Public WarrantyCompany As String
    Public Sub New(warrantyCompanyName As String)
        WarrantyCompany = warrantyCompanyName
        InitializeComponent()
    End Sub

    Private Sub frmWarrantyCompany_Load(sender As Object, e As EventArgs) Handles Me.Load
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = WarrantyCompany
        dms.RefreshControls()
    End Sub
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        ' An empty entry shows a message and keeps the dialog open, with WarrantyCompany
        ' unchanged.
        If dms.data("tmp", 1, 0, 0) = "" Then
            DorleVo.clsDmsData.DmsMsgbox("Please enter the Warranty Company", MsgBoxStyle.Information, "Warranty Company")
        Else
            WarrantyCompany = dms.data("tmp", 1, 0, 0)
            DialogResult = System.Windows.Forms.DialogResult.OK
            Close()
        End If
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        DialogResult = System.Windows.Forms.DialogResult.Cancel
        Close()
    End Sub
End Class
