''' <summary>
''' Edits one training log held in the dms data object: the form either creates a new log numbered
''' from the "DMS.TRAINING.LOG" counter or loads an existing one through a read program, and keeps a
''' "LogBak" copy as a baseline for spotting changes. Charge lines are stored as parallel values in
''' fields 11, 12 and 13 of "Log" (description, price, nominal index), shown by populate and changed
''' through the charge dialog or the delete button, each rebuilding the table afterwards. Save,
''' invoice and confirmed cancel all write the log back through "WIN.DMS.WRITE.TRAINING.LOG" before
''' closing the form.
''' </summary>
Public Class frmDmsTrainingLog

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        CreateLog()

    End Sub

    Public Sub New(ByVal LogNo As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        LoadLog(LogNo)

    End Sub

    Private Sub frmDmsTrainingLog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reads the nominal table that turns each line's field-13 index into the code shown in the
        ' third column; populate runs again here because the constructor's call came before this
        ' read.
        Me.dms.createrecord("Nominal", "PROFILE.TABLES", "DMS.TRAINING.NOMINAL", DorleVo.clsDmsData.ReadAction.One)
        Me.populate()
    End Sub

    Private Sub CreateLog()
        Try
            dms.CreateRecordOnly("Log")
            ' Both records start empty, so field 2 matches between them and leaving the item list
            ' makes no server call until field 2 is edited.
            dms.CreateRecordOnly("LogBak")
            ' Field 1 of a log holds its number; the invoice button later passes only this value.
            dms.data("Log", 1, 0, 0) = dms.GetNextNumber("DMS.TRAINING.LOG")
            Me.populate()
            dms.RefreshControls()
            dms.RefreshControls()
            Me.DmsItemList1.RefreshAllData()
        Catch ex As Exception
            ' Errors are only logged, so the form still opens with whatever part of the record was
            ' built.
            WriteDiagnostics("frmDmsTrainingLog_CreateLog - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub LoadLog(ByVal LogNo As String)
        Try
            dms.CreateRecordOnly("Log")
            dms.CreateRecordOnly("LogId")
            ' The number goes in field 1 of a one-field record because the read program takes a
            ' record as its argument; its result replaces "Log".
            dms.data("LogId", 1, 0, 0) = LogNo
            dms.record("Log") = dms.CallProg("WIN.DMS.TRAINING.LOG.READ", dms.record("LogId"))
            dms.CreateRecordOnly("LogBak")
            ' This copy is the baseline DmsItemList1_Leave compares field 2 against.
            dms.record("LogBak") = dms.record("Log")
            Me.populate()
            System.Threading.Thread.Sleep(1)
            dms.RefreshControls()
            dms.RefreshControls()
            Me.DmsItemList1.RefreshAllData()
        Catch ex As Exception
            WriteDiagnostics("frmDmsTrainingLog_LoadLog - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub populate()
        Try


            Dim tbl As DorleVo.DmsTable = Me.tblAddlOptions
            With tbl
                .ClearTable()
                .Cols = 3
                .ColHeaderDesc(1) = "Description"
                .ColWidth(1) = 100
                .ColHeaderDesc(2) = "Price"
                .ColWidth(2) = 80
                .ColHeaderDesc(3) = "Code"
                .ColWidth(3) = 80
                .ColJustification(2) = HorizontalAlignment.Right

                ' The row count comes from field 11, and row n reads value n of fields 11, 12 and
                ' 13, so table rows and record positions match one to one; for example, a line
                ' whose field 13 is 3 shows the third value of Nominal field 1 as its code.
                Dim Count As Integer = dms.Dcount("Log", 11, 0)
                Dim Loop1 As Integer
                For Loop1 = 1 To Count
                    .AddRow(New String() {dms.data("Log", 11, Loop1, 0), dms.datamr2("Log", 12, Loop1, 0), dms.data("Nominal", 1, dms.datanumeric("Log", 13, Loop1, 0), 0)}, False, False)
                Next
            End With

        Catch ex As Exception
            WriteDiagnostics("frmDmsTrainingLog_populate - Error: " & ex.Message, Nothing)
        End Try
        
    End Sub

    Private Sub DmsItemList1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DmsItemList1.Validating

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        SAVE()

    End Sub

    Private Sub SAVE()
        Try
            ' The form closes only if the write does not throw; on error it stays open with the
            ' edits intact.
            dms.CallProg("WIN.DMS.WRITE.TRAINING.LOG", dms.record("Log"))
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmDmsTrainingLog_SAVE - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsItemList1_DockChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DmsItemList1.DockChanged

    End Sub

    Private Sub DmsItemList1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DmsItemList1.Leave
        Try
            ' Only a change to field 2 since the last load or rebuild sends the log to the create
            ' program; its result becomes both the working copy and the new baseline, so leaving
            ' again without edits makes no call.
            If dms.data("LogBak", 2, 0, 0) <> dms.data("Log", 2, 0, 0) Then
                dms.record("Log") = dms.CallProg("WIN.DMS.CREATE.TRAINING.LOG", dms.record("Log"))
                dms.record("LogBak") = dms.record("Log")
            End If

        Catch ex As Exception
            WriteDiagnostics("frmDmsTrainingLog_DmsItemList1_Leave - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAddCharge_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCharge.Click
        Dim dlg As New frmDmsTrainingLogCharge
        Try
            If dlg.ShowDialog = DialogResult.OK Then
                ' A new charge goes one past the current count, so with three lines it is written
                ' as value 4 of fields 11 to 13.
                Dim Count As Integer = dms.Dcount("Log", 11, 0) + 1

                dms.data("Log", 11, Count, 0) = dlg.Description
                dms.datamr2("Log", 12, Count, 0) = dlg.Charge
                dms.data("Log", 13, Count, 0) = dlg.Nominal

                Me.populate()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmDmsTrainingLog_btnAddCharge_Click - Error: " & ex.Message, Nothing)
        Finally
            dlg.Dispose()
        End Try
    End Sub

    Private Sub tblAddlOptions_RowSelected(ByVal RowNo As Integer) Handles tblAddlOptions.RowSelected
        Dim dlg As New frmDmsTrainingLogCharge
        ' Description and price come from the displayed row, but the nominal comes from field 13
        ' so the dialog gets the stored index rather than the code text shown in the table.
        dlg.Description = Me.tblAddlOptions.data(RowNo, 1, 1)
        dlg.Charge = Me.tblAddlOptions.data(RowNo, 2, 1)
        dlg.Nominal = dms.data("Log", 13, RowNo, 0)
        Try
            If dlg.ShowDialog = DialogResult.OK Then
                Dim Count As Integer = RowNo

                dms.data("Log", 11, Count, 0) = dlg.Description
                dms.datamr2("Log", 12, Count, 0) = dlg.Charge
                dms.data("Log", 13, Count, 0) = dlg.Nominal

                Me.populate()
            End If
        Catch ex As Exception
            WriteDiagnostics("frmDmsTrainingLog_btnAddCharge_Click - Error: " & ex.Message, Nothing)
        Finally
            dlg.Dispose()
        End Try
    End Sub

    Private _CurrentRow As Integer
    Private Sub tblAddlOptions_RowClick(ByVal RowNo As Integer) Handles tblAddlOptions.RowClick
        Try
            ' Remembers the clicked row for btnDelete_Click, which removes that position from all
            ' three fields together so they stay aligned.
            _CurrentRow = RowNo
            btnDelete.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("frmDmsTrainingLog_tblAddlOptions_RowClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            dms.Delete("Log", 11, _CurrentRow, 0)
            dms.Delete("Log", 12, _CurrentRow, 0)
            dms.Delete("Log", 13, _CurrentRow, 0)
            Me.populate()
            ' Clearing the row and disabling the button means each delete needs a fresh row click.
            _CurrentRow = 0
            btnDelete.Enabled = False
        Catch ex As Exception
            WriteDiagnostics("frmDmsTrainingLog_btnDelete_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmDmsTrainingLog_MadeContained() Handles MyBase.MadeContained

    End Sub

    Private Sub btnInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInvoice.Click
        Try
            ' Writing first stores the current edits before the invoice program is called with
            ' only the log number in field 1 of "tmp".
            Me.dms.CallProg("WIN.DMS.WRITE.TRAINING.LOG", Me.dms.record("Log"))
            Me.dms.CreateRecordOnly("tmp")
            Me.dms.data("tmp", 1, 0, 0) = Me.dms.data("Log", 1, 0, 0)
            Me.dms.CreateRecordOnly("Result")
            Me.dms.CallProg("WIN.DMS.TRAINING.LOG.INVOICE", Me.dms.record("tmp"))
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmDmsTrainingLog_btnInvoice_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            If DorleVo.clsDmsData.DmsMsgbox("Cancel this log?", MsgBoxStyle.YesNo, "Cancel Log") = MsgBoxResult.Yes Then
                ' Confirming stamps field 17 with the current date and writes the log; answering
                ' No leaves the form open and unchanged.
                Me.dms.data("Log", 17, 0, 0) = CStr(DorleVo.clsDmsData.Date())
                Me.dms.CallProg("WIN.DMS.WRITE.TRAINING.LOG", Me.dms.record("Log"))
                Me.Close()
            End If

        Catch ex As Exception
            WriteDiagnostics("frmDmsTrainingLog_btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
