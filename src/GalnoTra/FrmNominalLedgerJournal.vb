' Builds a nominal journal in the "Batch" record and posts it through WIN.NL.JOURNAL.POST. Fields
' 1 and 2 hold the date and reference. Fields 3 to 6 are parallel multivalue columns: code,
' amount, quantity and note, one position per line. "Line" is the edit buffer for the entry boxes.
' Add Line appends the buffer to Batch, and selecting a row pulls it back out for editing. Either
' action calls populateTable, which redraws the grid and enables posting only for a balanced,
' non-empty batch.
Imports DorleVo.clsDmsData
''' <summary>
''' Nominal ledger journal: a batch of nominal lines (code, amount, quantity, note) that must
''' balance to zero before it is posted. The form was not in the tree; it is written like
''' frmNominalLedgerRecurringJournal (same "Batch"/"Line" record layout) and posts through
''' WIN.NL.JOURNAL.POST. New(Journal) opens it loaded with a batch record, as frmNominalLedger's
''' ReverseJournal passes the reversing batch that WIN.NL.REVERSE.BATCH returned.
''' </summary>
Public Class FrmNominalLedgerJournal
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents lblDate As DorleVo.DmsLabel
    Friend WithEvents txtDate As DorleVo.DmsTextBox
    Friend WithEvents lblRef As DorleVo.DmsLabel
    Friend WithEvents txtRef As DorleVo.DmsTextBox
    Friend WithEvents txtNominalCode As DorleVo.DmsTextBox
    Friend WithEvents txtAmount As DorleVo.DmsTextBox
    Friend WithEvents txtQty As DorleVo.DmsTextBox
    Friend WithEvents txtNote As DorleVo.DmsTextBox
    Friend WithEvents btnAddLine As DorleVo.DmsButton
    Friend WithEvents DmsTable1 As DorleVo.DmsTable
    Friend WithEvents lblBalance As DorleVo.DmsLabel
    Friend WithEvents txtBalance As DorleVo.DmsTextBox
    Friend WithEvents btnPostJournal As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton

    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' Batch is created in the constructor rather than in Load, so New(Journal) can fill it
        ' before the form shows. A new batch is dated with the value clsDmsData.Date returns.
        dms.CreateRecordOnly("Batch")
        dms.data("Batch", 1) = clsDmsData.Date()
    End Sub

    ''' <summary>Opens the journal loaded with the given batch record (e.g. a reversal).</summary>
    Public Sub New(ByVal Journal As String)
        MyBase.New()
        InitializeComponent()
        dms.CreateRecordOnly("Batch")
        ' Replacing the whole record brings in the batch's lines as well as its header. The date
        ' is defaulted only when the passed batch has none.
        dms.record("Batch").StringVal = Journal
        If dms.data("Batch", 1) = "" Then dms.data("Batch", 1) = clsDmsData.Date()
    End Sub

    Private Sub InitializeComponent()
        Me.lblDate = New DorleVo.DmsLabel
        Me.txtDate = New DorleVo.DmsTextBox
        Me.lblRef = New DorleVo.DmsLabel
        Me.txtRef = New DorleVo.DmsTextBox
        Me.txtNominalCode = New DorleVo.DmsTextBox
        Me.txtAmount = New DorleVo.DmsTextBox
        Me.txtQty = New DorleVo.DmsTextBox
        Me.txtNote = New DorleVo.DmsTextBox
        Me.btnAddLine = New DorleVo.DmsButton
        Me.DmsTable1 = New DorleVo.DmsTable
        Me.lblBalance = New DorleVo.DmsLabel
        Me.txtBalance = New DorleVo.DmsTextBox
        Me.btnPostJournal = New DorleVo.DmsButton
        Me.btnCancel = New DorleVo.DmsButton
        Me.SuspendLayout()
        Field(Me.lblDate, "Date", 12, 12)
        Entry(Me.txtDate, "Batch", 1, DorleVo.DmsTextBox.DataType.NominalDate, 90, 10, 110)
        Field(Me.lblRef, "Reference", 220, 12)
        Entry(Me.txtRef, "Batch", 2, DorleVo.DmsTextBox.DataType.Text, 300, 10, 160)
        Entry(Me.txtNominalCode, "Line", 1, DorleVo.DmsTextBox.DataType.NominalCode, 12, 44, 180)
        Entry(Me.txtAmount, "Line", 2, DorleVo.DmsTextBox.DataType.Currency, 196, 44, 90)
        Entry(Me.txtQty, "Line", 4, DorleVo.DmsTextBox.DataType.Numeric, 290, 44, 50)
        Entry(Me.txtNote, "Line", 3, DorleVo.DmsTextBox.DataType.Text, 344, 44, 220)
        Me.btnAddLine.Text = "Add Line"
        Me.btnAddLine.Location = New System.Drawing.Point(570, 44)
        Me.btnAddLine.Size = New System.Drawing.Size(75, 23)
        Me.DmsTable1.Location = New System.Drawing.Point(12, 76)
        Me.DmsTable1.Size = New System.Drawing.Size(633, 300)
        Field(Me.lblBalance, "Balance", 12, 388)
        Entry(Me.txtBalance, "Balance", 1, DorleVo.DmsTextBox.DataType.Currency, 90, 386, 110)
        Me.txtBalance.Enabled = False
        Me.btnPostJournal.Text = "Post Journal"
        Me.btnPostJournal.Location = New System.Drawing.Point(490, 386)
        Me.btnPostJournal.Size = New System.Drawing.Size(75, 23)
        Me.btnPostJournal.Enabled = False
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.Location = New System.Drawing.Point(570, 386)
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.Controls.AddRange(New Control() {Me.lblDate, Me.txtDate, Me.lblRef, Me.txtRef, Me.txtNominalCode, Me.txtAmount, Me.txtQty, Me.txtNote, Me.btnAddLine, Me.DmsTable1, Me.lblBalance, Me.txtBalance, Me.btnPostJournal, Me.btnCancel})
        Me.ClientSize = New System.Drawing.Size(660, 420)
        Me.Name = "FrmNominalLedgerJournal"
        Me.Text = "Nominal Journal"
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' Positions an auto-sized label; used only by InitializeComponent.
    ''' </summary>
    Private Sub Field(ByVal lbl As DorleVo.DmsLabel, ByVal text As String, ByVal x As Integer, ByVal y As Integer)
        lbl.Text = text
        lbl.AutoSize = True
        lbl.Location = New System.Drawing.Point(x, y)
    End Sub

    Private Sub Entry(ByVal txt As DorleVo.DmsTextBox, ByVal recordName As String, ByVal amc As Integer, ByVal type As DorleVo.DmsTextBox.DataType, ByVal x As Integer, ByVal y As Integer, ByVal width As Integer)
        txt.RecordName = recordName
        txt.Amc = amc
        txt.Type = type
        txt.Location = New System.Drawing.Point(x, y)
        txt.Size = New System.Drawing.Size(width, 24)
    End Sub

    Private Sub FrmNominalLedgerJournal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Balance and Line are created here, after the constructor has set up Batch.
            dms.CreateRecordOnly("Balance")
            dms.CreateRecordOnly("Line")
            Call populateTable()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.FrmNominalLedgerJournal_Load() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub populateTable()
        Try
            With DmsTable1
                .ClearTable()
                .Cols = 4
                .ColHeaderDesc(1) = "Nominal Code"
                .ColWidth(1) = 150
                .ColHeaderDesc(2) = "Amount"
                .ColWidth(2) = 100
                .ColJustification(2) = HorizontalAlignment.Right
                .ColHeaderDesc(3) = "Qty"
                .ColWidth(3) = 60
                .ColJustification(3) = HorizontalAlignment.Right
                .ColHeaderDesc(4) = "Note"
                .ColWidth(4) = 200
                ' The line count is taken from field 3, the nominal code column. Add Line never
                ' stores a line without a code.
                For iCounter As Integer = 1 To dms.Dcount("Batch", 3)
                    .AddRow(New String() {dms.data("Batch", 3, iCounter), dms.datamr2("Batch", 4, iCounter), dms.data("Batch", 5, iCounter), dms.data("Batch", 6, iCounter)})
                Next iCounter
            End With
            ' A journal posts only when its lines balance to zero.
            dms.data("Balance", 1) = dms.sumdata("Batch", 4)
            ' sumdata returns text, and only the exact text "0" counts as balanced. For example,
            ' lines of 100.00 and -100.00 enable Post, while a lone 100.00 does not.
            btnPostJournal.Enabled = dms.Dcount("Batch", 3) > 0 AndAlso dms.sumdata("Batch", 4) = "0"
            ' The Enter key adds lines until the batch balances, then it posts.
            If btnPostJournal.Enabled Then Me.AcceptButton = btnPostJournal Else Me.AcceptButton = btnAddLine
            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("GalnoTra.FrmNominalLedgerJournal.populateTable() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAddLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddLine.Click
        ' Only the code and the amount are required; quantity and note may be blank.
        If dms.data("Line", 1) = "" Then
            DmsMsgbox("Nominal Code Required!", MsgBoxStyle.Exclamation, "Journal")
            Exit Sub
        End If
        If dms.data("Line", 2) = "" Then
            DmsMsgbox("No Amount Entered!", MsgBoxStyle.Exclamation, "Journal")
            Exit Sub
        End If
        ' With two lines already present, the new line goes to position 3 of fields 3 to 6. Line
        ' field 4 (quantity) goes to Batch field 5, and Line field 3 (note) goes to Batch field 6,
        ' matching the Entry bindings.
        Dim iCounter As Integer = dms.Dcount("Batch", 3) + 1
        dms.data("Batch", 3, iCounter) = dms.data("Line", 1)
        dms.data("Batch", 4, iCounter) = dms.data("Line", 2)
        dms.data("Batch", 5, iCounter) = dms.data("Line", 4)
        dms.data("Batch", 6, iCounter) = dms.data("Line", 3)
        ' The note is kept for the next line, as in the recurring journal.
        Dim note As String = dms.data("Line", 3)
        ' resetrecord clears every Line field, so the note is saved first and restored afterwards.
        dms.resetrecord("Line")
        dms.data("Line", 3) = note
        populateTable()
        txtNominalCode.Focus()
    End Sub

    Private Sub DmsTable1_RowSelected(ByVal RowNo As Integer) Handles DmsTable1.RowSelected
        ' Selecting a row moves it back into the edit fields and removes it from the batch.
        dms.data("Line", 1) = dms.data("Batch", 3, RowNo)
        dms.data("Line", 2) = dms.data("Batch", 4, RowNo)
        dms.data("Line", 4) = dms.data("Batch", 5, RowNo)
        dms.data("Line", 3) = dms.data("Batch", 6, RowNo)
        ' All four columns are deleted at the same position so they stay aligned. RowNo can be
        ' used as a batch position because populateTable adds grid rows in batch order.
        For iCounter As Integer = 3 To 6
            dms.Delete("Batch", iCounter, RowNo)
        Next iCounter
        populateTable()
    End Sub

    Private Sub btnPostJournal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPostJournal.Click
        ' Repeats the balance test that gates the button.
        If dms.sumdata("Batch", 4) <> "0" Then Exit Sub
        dms.PleaseWait("Posting Journal")
        Try
            ' The staff and branch numbers are stamped on the batch just before it is sent.
            dms.data("Batch", 7) = dmsuser.StaffNo
            dms.data("Batch", 8) = dmsuser.BranchNo
            dms.CreateRecordOnly("Result")
            ' Field 1 of the reply is 0 on failure, with the message in field 2.
            dms.record("Result") = dms.CallProg("WIN.NL.JOURNAL.POST", dms.record("Batch"))
            dms.PleaseWaitClear()
            ' On failure the form stays open with the batch intact, so the user can correct it and
            ' post again.
            If dms.data("Result", 1) = "0" Then
                DmsMsgbox("Error posting Journal: " & dms.data("Result", 2), MsgBoxStyle.Exclamation, "Nominal Journal")
                Exit Sub
            End If
            ' The form closes only after a successful post.
            Me.Close()
        Catch ex As Exception
            dms.PleaseWaitClear()
            WriteDiagnostics("GalnoTra.FrmNominalLedgerJournal.btnPostJournal_Click() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Answering No leaves the unposted batch open for editing.
        If DmsMsgbox("Cancel Journal without posting?", MsgBoxStyle.YesNo, "Cancel Journal?") = MsgBoxResult.Yes Then
            Me.Close()
        End If
    End Sub
End Class
