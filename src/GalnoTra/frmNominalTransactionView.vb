' Shows one nominal ledger transaction and keeps it in the shared "Transaction" record that every
' handler reads. The constructor loads that record from a server program. The copy buttons use its
' fields to open related goods-in or invoice documents, a list of archived files, or a batch form.
' An edit in DmsTextBox9 sets a flag, and only then does closing send the record back with the
' current staff number.
Imports DorleVo
Public Class frmNominalTransactionView
    ''' <summary>
    ''' Set only by DmsTextBox9's update event; btnClose_Click reads it to decide whether to save.
    ''' </summary>
    Private _Update As Boolean = False
    Sub New(ByVal TransactionId As String)
        InitializeComponent()
        ' The id goes into field 1 of a fresh "tmp" record so it can be passed to CallProg. The
        ' result replaces the "Transaction" record.
        dms.CreateRecordOnly("tmp")
        dms.Data("tmp", 1, 0, 0) = TransactionId
        dms.CreateRecordOnly("Transaction")
        dms.Record("Transaction") = dms.CallProg("WIN.NOMINAL.LEDGER.GET.TRANSACTION", dms.Record("tmp"))
        dms.Record("Transaction").StringVal.Split(clsDmsData.AM)
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Try
            If _Update Then
                ' Field 33 is stamped with the current staff number just before the whole record
                ' is sent back.
                dms.Data("Transaction", 33, 0, 0) = dmsuser.StaffNo
                dms.CallProg("WIN.NOMINAL.LEDGER.SAVE.TRANSACTION", dms.Record("Transaction"))
            End If
            ' Closes only once the save has gone through, so a failed save keeps the form open.
            Me.Close()
        Catch Ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalTransactionView.btnClose_Click() - Error: " & Ex.Message, Nothing)
            clsDmsData.DmsMsgbox("The transaction could not be saved: " & Ex.Message, MsgBoxStyle.Exclamation, "Nominal Transaction")
        End Try
    End Sub

    Private Sub btnCopyGi_Click(sender As Object, e As EventArgs) Handles btnCopyGi.Click
        Try
            ' An empty field 18 makes this button do nothing.
            If dms.Data("Transaction", 18, 0, 0) <> "" Then
                Dim functions As New DmsObjects.Functions
                Call functions.GetDocument("GOODSIN", dms.Data("Transaction", 18, 0, 0), True, dmsuser.BranchNo, False, 5, 1, True)
            End If
        Catch Ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalTransactionView.btnCopyGi_Click() - Error: " & Ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCopyInvoice_Click(sender As Object, e As EventArgs) Handles btnCopyInvoice.Click
        Try
            ' A value in field 34 lists the archived files it refers to. Otherwise the handler
            ' falls back to an invoice lookup keyed by field 6, and does nothing if that is empty
            ' too.
            If dms.Data("Transaction", 34, 0, 0) <> "" Then
                Dim NewDocuments As New DorleVo.DmsNewFileLibrary
                NewDocuments.FileContext = 3
                NewDocuments.refershList(dms.Data("Transaction", 34, 0, 0))
                Dim XtraDialogArgs As New DevExpress.XtraEditors.XtraDialogArgs(Nothing, NewDocuments, "Archive Documents", New DialogResult() {DialogResult.OK}, 0)
                ' OnShowing hides the OK button, the dialog's only button, as the dialog appears.
                AddHandler XtraDialogArgs.Showing, AddressOf OnShowing
                DevExpress.XtraEditors.XtraDialog.Show(XtraDialogArgs)
            Else
                If dms.Data("Transaction", 6, 0, 0) <> "" Then
                    Dim functions As New DmsObjects.Functions
                    Call functions.GetDocument("INVOICE", dms.Data("Transaction", 6, 0, 0), True, dmsuser.BranchNo, False, 5, 1, True)
                End If
            End If
        Catch Ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalTransactionView.btnCopyInvoice_Click() - Error: " & Ex.Message, Nothing)
        End Try
    End Sub

    Private Sub OnShowing(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.XtraMessageShowingArgs)
        e.Buttons(DialogResult.OK).Visible = False
    End Sub

    Private Sub btnCopyBatch_Click(sender As Object, e As EventArgs) Handles btnCopyBatch.Click
        Try
            If dms.Data("Transaction", 5, 0, 0) <> "" Then
                Dim frmBatch As New frmCopyBatch(dms.Data("Transaction", 5, 0, 0))
                ' The form is shown modally and then disposed explicitly, because ShowDialog does
                ' not dispose it when it closes.
                frmBatch.ShowDialog()
                frmBatch.Dispose()
            End If
        Catch Ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalTransactionView.btnCopyBatch_Click() - Error: " & Ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmNominalTransactionView_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The button changes only when field 34 holds a value; otherwise it keeps its designer
            ' state.
            If dms.Data("Transaction", 34, 0, 0) <> "" Then
                If dmsuser.HasLicence("1MAGE_PL") Then
                    btnCopyInvoice.Enabled = True
                Else
                    btnCopyInvoice.Enabled = False
                End If
            End If
        Catch Ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalTransactionView_Load() - Error: " & Ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Editing this box is the only change that causes a save on close.
    ''' </summary>
    Private Sub DmsTextBox9_DmsUpdated() Handles DmsTextBox9.DmsUpdated
        _Update = True
    End Sub
End Class
