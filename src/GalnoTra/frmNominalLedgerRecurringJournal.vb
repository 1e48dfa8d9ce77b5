' Builds a recurring nominal ledger journal as a multi-line Batch record, using a Line record as
' the entry buffer and a Balance record for the running total. Adding a line appends the buffer's
' values at the next index of Batch fields 3 to 6 and 10 to 12, then redraws the grid. Selecting a
' grid row moves that row back into the buffer. Posting is enabled only while the amounts in field
' 4 sum to zero. Posting then sends the whole Batch to the WIN.NL.RECURRING.JOURNAL.CREATE
' routine.
Imports DorleVo.clsDmsData
Imports TalvoTia
Public Class frmNominalLedgerRecurringJournal

    ''' <summary>
    ''' Starts an empty batch with only field 1 filled, leaving Post disabled until lines balance.
    ''' </summary>
    Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        dms.CreateRecordOnly("Batch")
        dms.data("Batch", 1) = clsDmsData.Date()
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' Loads an existing journal by key from NOMINAL.RECURRING.JOURNALS and keeps its number in
    ''' field 15; Post starts enabled because a stored journal is taken as already balanced.
    ''' </summary>
    Sub New(ByVal JournalNo As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        dms.createrecord("Batch", "NOMINAL.RECURRING.JOURNALS", JournalNo)
        dms.data("Batch", 15) = JournalNo
        btnPostJournal.Enabled = True

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub frmNominalLedgerJournal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Balance field 1 shows the summed field 4 amounts, so a loaded journal shows its
            ' total at once.
            dms.CreateRecordOnly("Balance")
            dms.data("Balance", 1) = dms.sumdata("Batch", 4)
            dms.CreateRecordOnly("Line")
            Call populateTable()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerRecurringJournal_load() - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub populateTable()
        Dim iRowcount As Integer
        Dim iCounter As Integer

        Try


            ' The count of field 3 values sets the row count, so every stored line must have a
            ' nominal code.
            iRowcount = dms.Dcount("Batch", 3)
            With DmsTable1
                .ClearTable()
                .Cols = 4
                .ColHeaderDesc(1) = "Nominal Code"
                .ColWidth(1) = 150
                .ColHeaderDesc(2) = "Amount"
                .ColWidth(2) = 100
                .ColJustification(2) = HorizontalAlignment.Right
                .ColHeaderDesc(3) = "Qty"
                .ColWidth(3) = 100
                .ColJustification(3) = HorizontalAlignment.Right
                .ColHeaderDesc(4) = "Note"
                .ColWidth(4) = 200
                For iCounter = 1 To iRowcount
                    ' Grid columns map Batch fields 3, 4, 5 and 6 in that order, with the amount
                    ' read through datamr2.
                    .AddRow(New String() {dms.data("Batch", 3, iCounter), dms.datamr2("Batch", 4, iCounter), dms.data("Batch", 5, iCounter), dms.data("Batch", 6, iCounter)})
                Next iCounter
                .SumColumn(2)
            End With

        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerRecurringJournal.populateTable() - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub btnAddLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddLine.Click

        Dim iCounter As Integer
        Dim scheckstring As String

        Try
            If dms.data("Line", 1) = "" Then
                DmsMsgbox("Nominal Code Required!", MsgBoxStyle.Exclamation, "Journal")
                Exit Sub
            End If
            If dms.data("Line", 2) = "" Then
                DmsMsgbox("No Amount Entered!", MsgBoxStyle.Exclamation, "Journal")
                Exit Sub
            End If

            ' Appends after the last line; with two lines stored, the new one goes to index 3.
            iCounter = dms.Dcount("Batch", 3) + 1
            dms.data("Batch", 3, iCounter) = dms.data("Line", 1)
            dms.data("Batch", 4, iCounter) = dms.data("Line", 2)
            ' The buffer's field 4 is the quantity and field 3 the note, so they swap places here.
            dms.data("Batch", 5, iCounter) = dms.data("Line", 4)
            dms.data("Batch", 6, iCounter) = dms.data("Line", 3)
            dms.data("Batch", 11, iCounter) = dms.data("Line", 5)
            'stock ref.
            dms.data("Batch", 12, iCounter) = dms.data("Line", 6)
            ' account ref
            If ((Split(dms.data("Line", 1), ".")(4) = "3") Or (Split(dms.data("Line", 1), ".")(4) = "4")) Then
                ' Only reached when the fifth dot-separated segment of the nominal code is 3 or 4,
                ' for example A.B.C.D.3; answering Yes flags the new line in field 10 with 1.
                If DmsMsgbox("Add VAT posting to VAT Return?", MsgBoxStyle.YesNo, "Nominal Journal") = MsgBoxResult.Yes Then
                    dms.data("Batch", 10, iCounter) = "1"
                End If
            End If
            Call populateTable()
            ' The note survives the reset, so consecutive lines can share one note without
            ' retyping it.
            scheckstring = dms.data("Line", 3)
            dms.resetrecord("Line")
            dms.data("Line", 3) = scheckstring

            dms.RefreshControls()
            txtNominalCode.Focus()
            ' The journal balances only when debits and credits cancel; lines of 100 and -100 sum
            ' to 0 and enable posting.
            If dms.sumdata("Batch", 4) = "0" Then
                btnPostJournal.Enabled = True
                Me.AcceptButton = btnPostJournal
            Else
                btnPostJournal.Enabled = False
            End If
            dms.data("Balance", 1) = dms.sumdata("Batch", 4)
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerRecurringJournal.btnAddLine() - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub btnPostJournal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPostJournal.Click

        Dim scallresult As String
        Dim sroutine As String
        dms.PleaseWait("Creating Recurring Journal")
        Try
            ' Checked again here so an unbalanced batch is never sent, even if the button stayed
            ' enabled.
            If dms.sumdata("Batch", 4) <> 0 Then
                Exit Sub
            End If

            ' The staff and branch numbers are written into the batch just before sending, so they
            ' reflect the current user.
            dms.data("Batch", 7) = dmsuser.StaffNo
            dms.data("Batch", 8) = dmsuser.BranchNo

            sroutine = "WIN.NL.RECURRING.JOURNAL.CREATE"


            ' call the routine
            dms.CreateRecordOnly("Result")
            ' The full Batch record is passed, and the returned string replaces the Result record;
            ' a field 1 value of 0 means failure, with the reason in field 2.
            scallresult = dms.CallProg(sroutine, dms.record("Batch"))
            dms.record("Result") = scallresult

            If dms.data("Result", 1) = 0 Then
                dms.PleaseWaitClear()
                DmsMsgbox("Error posting Journal: " & dms.data("Result", 2), MsgBoxStyle.Exclamation, "Nominal Journal")
            End If

        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerRecurringJournal.btnPostJournal_Click() - Error: " & ex.Message)
        Finally

            ' Runs on every path, so the wait indicator is cleared and the form closes whether or
            ' not the call succeeded.
            dms.PleaseWaitClear()
            Me.Close()

        End Try

    End Sub
    ''' <summary>
    ''' Moves the chosen line back into the entry buffer for editing and removes that row's value
    ''' from every field btnAddLine writes, then re-checks the balance.
    ''' </summary>
    Private Sub DmsTable1_RowSelected(ByVal RowNo As Integer) Handles DmsTable1.RowSelected

        Dim iCounter As Integer
        Try


            dms.data("Line", 1) = dms.data("Batch", 3, RowNo)
            dms.data("Line", 2) = dms.data("Batch", 4, RowNo)
            dms.data("Line", 4) = dms.data("Batch", 5, RowNo)
            dms.data("Line", 3) = dms.data("Batch", 6, RowNo)
            dms.data("Line", 5) = dms.data("Batch", 11, RowNo)
            dms.data("Line", 6) = dms.data("Batch", 12, RowNo)
            dms.Delete("Batch", 10, RowNo)
            dms.Delete("Batch", 11, RowNo)
            dms.Delete("Batch", 12, RowNo)
            For iCounter = 3 To 6
                dms.Delete("Batch", iCounter, RowNo)
                dms.data("Balance", 1) = dms.sumdata("Batch", 4)
                populateTable()
            Next iCounter

            If dms.sumdata("Batch", 4) = "0" Then
                btnPostJournal.Enabled = True
                Me.AcceptButton = btnPostJournal
            Else
                btnPostJournal.Enabled = False
            End If

        Catch ex As Exception
            WriteDiagnostics("GalnoTra.frmNominalLedgerRecurringJournal.DmsTable1_RowSelected() - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        ' Closing here discards the unsent batch; nothing is passed to the posting routine.
        If DmsMsgbox("Cancel Journal without posting?", MsgBoxStyle.YesNo, "Cancel Journal?") = MsgBoxResult.Yes Then
            Me.Close()


        End If

    End Sub
End Class
