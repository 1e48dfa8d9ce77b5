Partial Class frmSalesLedgerAccount
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents txtName As DorleVo.DmsTextBox
    Friend WithEvents btnTerms As DorleVo.DmsButton
    Friend WithEvents bthRefresh As DorleVo.DmsButton
    Friend WithEvents txtSage As DorleVo.DmsTextBox
    Friend WithEvents lblSage As DorleVo.DmsLabel
    Friend WithEvents txtClearNominal As DorleVo.DmsTextBox
    Friend WithEvents lblClearNominal As DorleVo.DmsLabel
    Friend WithEvents lblAuthorisedBy As DorleVo.DmsLabel
    Friend WithEvents txtAuthorisedBy As DorleVo.DmsLookup
    Friend WithEvents btnViewCustomer As DorleVo.DmsButton
    Friend WithEvents txtSage200 As DorleVo.DmsTextBox
    Friend WithEvents lblSage200 As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents tabNotes As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnAddNote As DorleVo.DmsButton
    Friend WithEvents rptNotes As DorleVo.DmsReport
    Friend WithEvents btnResetAuthorisedBy As DorleVo.DmsButton
    Friend WithEvents tableTransactions As DorleVo.DmsReport
    Friend WithEvents tblClearedTransactions As DorleVo.DmsReport
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents btnInvoiceNotes As DorleVo.DmsButton
    Friend WithEvents btnViewAudit As DorleVo.DmsButton
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup8 As DorleVo.DmsLookup
    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBox
    Friend WithEvents tabUnconsolidatedInvoices As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rptUnconsolidatedInvoices As DorleVo.DmsReport
    Friend WithEvents DmsTextBox23 As DorleVo.DmsTextBox
    Friend WithEvents Label36 As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox3 As DorleVo.DmsCheckBox
    Friend WithEvents btnViewNominal As DorleVo.DmsButton
    Friend WithEvents DmsTextBox24 As DorleVo.DmsTextBox
    Friend WithEvents Label37 As DorleVo.DmsLabel
    Friend WithEvents btnPrintAll As DorleVo.DmsButton
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents btnPrintStatementofAccount As DorleVo.DmsButton
    Friend WithEvents BtnDeleteAccount As DorleVo.DmsButton
    Friend WithEvents btnResetNominalCategory As DorleVo.DmsButton
End Class
