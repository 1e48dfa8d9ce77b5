Partial Class frmPurchaseLedgerAccount
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsAccountList1 As DorleVo.DmsAccountList
    Friend WithEvents btnNew As DorleVo.DmsButton
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents TabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsAddress1 As DorleVo.DmsAddress
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents tabDetails As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents Label18 As DorleVo.DmsLabel
    Friend WithEvents Label17 As DorleVo.DmsLabel
    Friend WithEvents Label16 As DorleVo.DmsLabel
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents Label19 As DorleVo.DmsLabel
    Friend WithEvents Label21 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox12 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox13 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox14 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox15 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox16 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents tblTransactions As DorleVo.DmsReport
    Friend WithEvents tabTransactions As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabCyronia As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rptCyronia As DorleVo.DmsReport
    Friend WithEvents Label24 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox17 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox18 As DorleVo.DmsTextBox
    Friend WithEvents Label25 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox19 As DorleVo.DmsTextBox
    Friend WithEvents Label26 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox20 As DorleVo.DmsTextBox
    Friend WithEvents Label27 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox21 As DorleVo.DmsTextBox
    Friend WithEvents Label28 As DorleVo.DmsLabel
    Friend WithEvents btnClose As DorleVo.DmsButton
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents Label29 As DorleVo.DmsLabel
    Friend WithEvents Label30 As DorleVo.DmsLabel
    Friend WithEvents txtPaymentTerms2 As DorleVo.DmsTextBox
    Friend WithEvents txtPaymentTerms1 As DorleVo.DmsTextBox
    Friend WithEvents DmsLookup2 As DorleVo.DmsLookup
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents txtCategory As DorleVo.DmsLookup
    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBox
    Friend WithEvents DmsTextBox22 As DorleVo.DmsTextBox
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents tableNominal As DorleVo.DmsTable
    Friend WithEvents DmsCheckBox3 As DorleVo.DmsCheckBox
    Friend WithEvents btnAdd As DorleVo.DmsButton
    Friend WithEvents Label20 As DorleVo.DmsLabel
    Friend WithEvents Label22 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox23 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox24 As DorleVo.DmsTextBox
    Friend WithEvents btnViewCleared As DorleVo.DmsButton
    Friend WithEvents tabClearedCyronia As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsTextBox25 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox26 As DorleVo.DmsTextBox
    Friend WithEvents Label31 As DorleVo.DmsLabel
    Friend WithEvents Label32 As DorleVo.DmsLabel
    Friend WithEvents btnClearedCyronia As DorleVo.DmsButton
    Friend WithEvents rptClearedCyronia As DorleVo.DmsReport
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents tabClearedTransactions As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rptClearedTransactions As DorleVo.DmsReport
    Friend WithEvents txtName As DorleVo.DmsTextBox
    Friend WithEvents btnGoTerms As DorleVo.DmsButton
    Friend WithEvents btnResetCategory As DorleVo.DmsButton
    Friend WithEvents txtSage As DorleVo.DmsTextBox
    Friend WithEvents lblSage As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox4 As DorleVo.DmsCheckBox
    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label23 As DorleVo.DmsLabel
    Friend WithEvents txtSage200 As DorleVo.DmsTextBox
    Friend WithEvents txtSageVat As DorleVo.DmsTextBox
    Friend WithEvents lblSage200 As DorleVo.DmsLabel
    Friend WithEvents lblSageVat As DorleVo.DmsLabel
    Friend WithEvents btnTransferCyronia As DorleVo.DmsButton
    Friend WithEvents btnClearBacs As DorleVo.DmsButton
    Friend WithEvents DmsTextBox11 As DorleVo.DmsTextBox
    Friend WithEvents Label33 As DorleVo.DmsLabel
    Friend WithEvents btnViewAudit As DorleVo.DmsButton
    Friend WithEvents btnRefreshPurchTrans As DorleVo.DmsButton
    Friend WithEvents btnResetNominalCategory As DorleVo.DmsButton
    Friend WithEvents DmsLookup8 As DorleVo.DmsLookup
    Friend WithEvents DmsLookup3 As DorleVo.DmsLookup
    Friend WithEvents Label35 As DorleVo.DmsLabel
    Friend WithEvents BtnDeleteAccount As DorleVo.DmsButton
    Friend WithEvents RetireAccountCheckbox As DorleVo.DmsCheckBox
    Friend WithEvents DmsTextBox27 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents tbNotes As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rptNotes As DorleVo.DmsReport
    Friend WithEvents btnAddNote As DorleVo.DmsButton
    Friend WithEvents BtnValidateVat As DorleVo.DmsButton
    Friend WithEvents DmsTextBox28 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents Label34 As DorleVo.DmsLabel

    Private PurchaseLedgerSupplier As PurchaseLedgerSupplier
    Private _fromCreditors As Boolean = False
    Private _notesPopulated As Boolean = False
    Private _AgingDate As String
    Private _CyroniaPopulated As Boolean = False
    Private _CyroniaCurrentLine As String

    Public Sub New()
        InitializeComponent()
        Me.PurchaseLedgerSupplier = New PurchaseLedgerSupplier()
        Me.PurchaseLedgerSupplier.dms = dms
        dms.createrecord("PurchaseLedgerId", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.NoRead)
        dms.createrecord("PlCleared", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.NoRead)
    End Sub

    Public Sub New(ByRef xPurchaseLedger As PurchaseLedgerSupplier)
        InitializeComponent()
        Me.PurchaseLedgerSupplier = xPurchaseLedger
        Me.PurchaseLedgerSupplier.dms = dms
        dms.createrecord("PurchaseLedgerId", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.NoRead)
        dms.createrecord("PlCleared", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.NoRead)
        dms.data("PurchaseLedgerId", 1, 0, 0) = Me.PurchaseLedgerSupplier.AccountNo
        PopulateAccount()
        btnNew.Visible = False
    End Sub
End Class
