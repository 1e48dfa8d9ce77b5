' Shows one purchase ledger transaction for a given account and line, lists its goods-in rows and
' related nominal postings, and offers document lookup, archive, filing-sheet reprint, batch copy
' and unallocation. The constructor loads the "Transaction" record through a server program call
' and keeps an identical "Transactionbak" copy. On exit the two are compared as strings, and the
' update call runs only when they differ. Handlers reuse named scratch records on the shared dms
' object ("tmp", "Advice", "CallData") and create each one before use.
Imports DorleVo
Imports TalvoTia
Imports DmsObjects
Imports DevExpress.XtraEditors

Public Class frmPurchaseLedgerTransaction
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Kept separately because the "tmp" record that first holds the line number is recreated by
    ''' PopulateNominal, and the unallocate action still needs the value.
    ''' </summary>
    Private _lineNo As String
    Public Sub New(ByVal AccountNo As String, ByVal LineNo As String)
        MyBase.New()
        'This call is required by the Windows Form Designer
        InitializeComponent()
        ' Attribute 1 holds the account and attribute 2 the line; this record is the argument to
        ' the enquiry program.
        dms.CreateRecordOnly("tmp")
        dms.Data("tmp", 1, 0, 0) = AccountNo
        dms.Data("tmp", 2, 0, 0) = LineNo
        _lineNo = LineNo
        'get first invoice
        dms.CreateRecordOnly("Transaction")
        ' The program's reply replaces the whole "Transaction" record, which every later handler
        ' reads from.
        dms.Record("Transaction") = dms.CallProg("WIN.PL.TRANSACTION.ENQUIRY", dms.Record("tmp"))

        dms.CreateRecordOnly("Transactionbak")

        ' This snapshot is compared with "Transaction" in btnExit_ItemClick to decide whether an
        ' update is sent.
        dms.Record("Transactionbak") = dms.Record("Transaction")

        ' This is an Async Sub started without awaiting, so the constructor returns before the
        ' nominal report is filled. It recreates "tmp" only after the enquiry has already used it.
        PopulateNominal()

    End Sub

    Private Sub frmPurchaseLedgerTransaction_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'called once when the form loads
        'set up properties and populate values here
        Try
            ' The three arrays run in parallel, nine entries each, mapping attributes 14 to 22 to
            ' column headings and formats. Any error is swallowed, so a failed fill leaves an
            ' empty grid rather than stopping the load.
            rptCyronia.PopulateToDynArray(dms.Record("Transaction"), New Integer() {14, 15, 16, 17, 18, 19, 20, 21, 22}, New String() {"GI No", "Date", "Delivery Note", "Invoice No", "By", "Br", "Dept", "Code", "Value"}, New String() {"100", "D", "100", "100", "50", "50", "50", "50", "R100"})
        Catch ex As Exception
        End Try
        ' The discount controls appear only when attribute 23 is non-empty.
        If dms.Data("Transaction", 23, 0, 0) <> "" Then
            Me.lblDiscountTaken.Visible = True
            Me.txtDiscountTaken.Visible = True
        End If
        btnDocArchive.Enabled = True
        btnReprintFilingSheet.Enabled = True
    End Sub

    ''' <summary>
    ''' Neither this method nor the next has a Handles clause.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub btnRemittanceAdvice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim x As New Functions
        dms.CreateRecordOnly("Advice")
        ' The key is the company number followed by value 0 of attribute 1, with attribute 12
        ' placed in value 2. btnCopyRemiitance_ItemClick builds the same key from value 1 instead.
        dms.Data("Advice", 1, 0, 0) = dmsuser.CompanyNo & dms.Data("Transaction", 1, 0, 0)
        dms.Data("Advice", 1, 2, 0) = dms.Data("Transaction", 12, 0, 0)
        x.GetDocument("PLREMITTANCE", dms.Record("Advice").StringVal, True, dmsuser.BranchNo, False, 5, 1, True)
    End Sub

    Private Sub rptCyronia_RowSelected(ByVal RowNo As Integer) Handles rptCyronia.RowSelected
        Dim x As New Functions
        ' Column 0 of the selected grid row is used as the GOODSIN document key.
        x.GetDocument("GOODSIN", rptCyronia.Item(RowNo, 0), True, dmsuser.BranchNo, False, 5, 1, True)
    End Sub

    Private Sub btnExit_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnExit.ItemClick
        If dms.Record("Transactionbak").StringVal <> dms.Record("Transaction").StringVal Then
            dms.CreateRecordOnly("Result")
            dms.Record("Result") = dms.CallProg("WIN.PL.TRANSACTION.UPDATE", dms.Record("Transaction"))
            ' A reply of "1" in attribute 1 means success; otherwise attribute 2 carries the
            ' message. The form closes in both cases.
            If dms.Data("Result", 1, 0, 0) <> "1" Then
                clsDmsData.DmsMsgbox("Error: " & dms.Data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Transaction Update")
            End If
        End If
        Me.Close()
    End Sub

    Private Sub btnCopyBatch_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCopyBatch.ItemClick
        Try
            ' The copy dialog opens only when the transaction has a value in attribute 12.
            If dms.Data("Transaction", 12, 0, 0) <> "" Then
                Using f As New frmCopyBatch(dms.Data("Transaction", 12, 0, 0))
                    f.ShowDialog()
                End Using
            End If
        Catch ex As Exception
            WriteDiagnostics("frmCopyDocument_btnCopyBatch_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCopyRemiitance_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnCopyRemiitance.ItemClick
        Try

            Dim x As New Functions
            dms.CreateRecordOnly("Advice")
            dms.Data("Advice", 1, 0, 0) = dmsuser.CompanyNo & dms.Data("Transaction", 1, 1, 0)
            dms.Data("Advice", 1, 2, 0) = dms.Data("Transaction", 12, 0, 0)
            x.GetDocument("PLREMITTANCE", dms.Record("Advice").StringVal, True, dmsuser.BranchNo, False, 5, 1, True)
        Catch ex As Exception
            WriteDiagnostics("Error in frmPurchaseLedgerTransactions.vb-btnCopyRemittance_itemClick :" & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnDocArchive_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnDocArchive.ItemClick
        Dim FileLibrary As New DmsNewFileLibrary
        FileLibrary.FileContext = DmsNewFileLibrary.NavigatorFile.PL_INVOICES
        ' Attribute 10 is the filing reference; the filing-sheet reprint also uses it.
        FileLibrary.refershList(dms.Data("Transaction", 10, 0, 0))
        Dim x As New XtraDialogArgs(Nothing, FileLibrary, "Archive Documents", {DialogResult.OK}, 0)
        ' OnShowing hides the OK button, so the archive dialog is shown without it.
        AddHandler x.Showing, AddressOf Me.OnShowing
        DevExpress.XtraEditors.XtraDialog.Show(x)
    End Sub
    Public Sub OnShowing(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.XtraMessageShowingArgs)
        e.Buttons(DialogResult.OK).Visible = False
    End Sub
    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub btnReprintFilingSheet_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnReprintFilingSheet.ItemClick
        Dim Form As New EvlaTo.DmsForm

        EvlaTo.DmsForm.DownLoadForm("iMagePlSeperator")
        ' The field names and values are parallel five-entry arrays, and the form name is suffixed
        ' with the branch number.
        Form.PrintForm("iMagePlSeperator" & Me.dmsuser.BranchNo, New String() {"FilingRef", "AccountNo", "SupplierName", "InvoiceNo", "Date"}, New String() {dms.Data("Transaction", 10, 0, 0), dms.Data("Transaction", 1, 1, 0), dms.Data("Transaction", 2, 1, 0), dms.Data("Transaction", 3, 1, 0), dms.DataDate("Transaction", 4, 0, 0)})

    End Sub

    Private Sub TabControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.Click

    End Sub

    Private Sub RibbonControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RibbonControl1.Click

    End Sub
    Private Sub BtnUnallocate_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnUnallocate.ItemClick
        dms.CreateRecordOnly("CallData")
        dms.Data("CallData", 1, 0, 0) = _lineNo
        ' Nothing is sent unless the user answers Yes.
        If clsDmsData.DmsMsgbox("By unallocating this you will be unallocating all linked transactions! Do you want to continue?", MsgBoxStyle.YesNo, "WARNING") = MsgBoxResult.Yes Then
            dms.Record("CallData") = dms.CallProg("WIN.UNALLOCATE.CLEARED.TRANSACTION", dms.Record("CallData"))
            ' The reply overwrites "CallData". Only "1" closes the form; any other value shows
            ' attribute 2 and leaves the form open.
            If dms.Data("CallData", 1, 0, 0) <> "1" Then
                clsDmsData.DmsMsgbox(dms.Data("CallData", 2, 0, 0), MsgBoxStyle.Critical, "Cannot Unallocate!")
                Exit Sub
            Else
                clsDmsData.DmsMsgbox("Transaction Unallocated!", MsgBoxStyle.Information, Nothing)
                Me.Close()
            End If
        End If
    End Sub

    Private Async Sub PopulateNominal()
        Dim TransactionNo As String
        ' The key is "I" plus value 1 of attribute 3, so "12345" becomes "I12345", and it is sent
        ' in attribute 7.
        TransactionNo = "I" & dms.Data("Transaction", 3, 1, 0)
        dms.CreateRecordOnly("tmp")
        dms.Data("tmp", 7, 0, 0) = TransactionNo
        Await rptNominalTrans.PopulateCallAsync("WIN.NOMINAL.TRANSACTION.REPORT", dms.Record("tmp"), False)
        ' The heading is set only after the report call completes.
        rptNominalTrans.Heading = "Nominal Transaction Report"
    End Sub
End Class
