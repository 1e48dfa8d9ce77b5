' Written here: frmContractsMenu's "Search Contract" window, whose own file is not in the tree. The
' server program WIN.CONTRACTS.SEARCH is inferred from the form name (the code names none); a picked
' row opens the contract as frmContractsContractMaintenance(ContractNo) does.

''' <summary>
''' Lists the contracts matching the key typed in (field 1 of "SearchKey", as
''' frmContractsCustomerSearch sends its key); picking a row opens that contract.
''' </summary>
Public Class frmContractsSearchContract
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents txtSearch As DorleVo.DmsTextBox
    Friend WithEvents btnSearch As DorleVo.DmsButton
    Friend WithEvents DmsReport1 As DorleVo.DmsReport

    Public Sub New()
        MyBase.New()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label1 = New DorleVo.DmsLabel
        Me.txtSearch = New DorleVo.DmsTextBox
        Me.btnSearch = New DorleVo.DmsButton
        Me.DmsReport1 = New DorleVo.DmsReport
        Me.SuspendLayout()
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Size = New System.Drawing.Size(800, 34)
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Size = New System.Drawing.Size(80, 20)
        Me.Label1.Text = "Search"
        Me.txtSearch.Location = New System.Drawing.Point(100, 5)
        Me.txtSearch.Size = New System.Drawing.Size(240, 24)
        Me.txtSearch.RecordName = "SearchKey"
        Me.txtSearch.Amc = 1
        Me.btnSearch.Location = New System.Drawing.Point(360, 4)
        Me.btnSearch.Size = New System.Drawing.Size(88, 24)
        Me.btnSearch.Text = "Search"
        Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.txtSearch, Me.btnSearch})
        Me.DmsReport1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Controls.Add(Me.DmsReport1)
        Me.Controls.Add(Me.Panel1)
        Me.Text = "Search Contract"
        Me.ResumeLayout(False)
        dms.CreateRecordOnly("SearchKey")
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        DmsReport1.PopulateCallAsync("WIN.CONTRACTS.SEARCH", dms.record("SearchKey"), False)
    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected
        ' Column 0 of the chosen row is the contract number.
        Dim frm As New frmContractsContractMaintenance(DmsReport1.Item(RowNo, 0))
        frm.MdiParent = Me.MdiParent
        frm.WindowState = FormWindowState.Maximized
        frm.Show()
    End Sub

End Class
