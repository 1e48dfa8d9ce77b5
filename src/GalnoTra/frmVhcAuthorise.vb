' Shows the health-check lines for one job as a master-detail grid and lets the user authorise one
' line or the whole request. The Load handler reads the branch setting and the jobcard data, then
' ReadVhcRecord loads the vhc record and PopulateVhcTable turns it into three related tables.
' _vhcIndex, filled while the table is built, is how RptVhc_RowClicked turns a clicked grid row
' into the request number that btnAuthoVhc_Click sends. Both authorise handlers save the checkbox
' value first, call the server program, and reread the record on success. The email and SMS
' buttons generate and save a link before sending.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.XtraGrid.Views.Grid

Public Class frmVhcAuthorise
    ''' <summary>
    ''' Job key used for the vhc read, the window title, the link request and both authorise
    ''' requests.
    ''' </summary>
    Private ReadOnly _jobNo As String
    Private _selectedVhcItem As Integer ' stores vhc request number (belt2)


    ' Klarna enabled setting from PARAMETERS KLARNA.SETTINGS for the user's branch
    Private _klarnaGlobalEnabled As Boolean

    ' Prevent recursive event loop when checkbox is updated programmatically
    Private _loadingKlarnaCheck As Boolean

    ' Maps grid row number -> belt2 request number
    Private ReadOnly _vhcIndex As New Dictionary(Of Integer, Integer)

    ''' <summary>
    ''' Only stores the job number; nothing is read until the Load event runs.
    ''' </summary>
    Public Sub New(ByVal jobNo As String)
        MyBase.New()
        InitializeComponent()
        _jobNo = jobNo
    End Sub

    ''' <summary>
    ''' Runs WIN.AUTOVHC.RECORD.SET with the current vhc record
    ''' </summary>
    Private Function SaveVhcRecord() As Boolean
        ' Sends the whole vhc record and keeps the reply in vhcSaveResult, which Load creates
        ' before anything can call this. Returns True only when position 1 of the reply is "1".
        dms.record("vhcSaveResult") = dms.CallProg("WIN.AUTOVHC.RECORD.SET", dms.record("vhc"))
        Return (dms.data("vhcSaveResult", 1) = "1")
    End Function

    ' -------------------------------------------------------------------------
    ' Table builder (container -> dataset -> grid)
    ' -------------------------------------------------------------------------
    Private Sub PopulateVhcTable()
        ' Cleared first so a refresh cannot leave grid rows mapped to request numbers from the
        ' previous build.
        _vhcIndex.Clear()

        Dim vhc As New DataSet
        Dim SalesTable As DataTable
        SalesTable = vhc.Tables.Add("vhc")
        With SalesTable
            .Columns.Add("Request Number", GetType(String))
            .Columns.Add("Description", GetType(String))
            .Columns.Add("Comment", GetType(String))
            .Columns.Add("Additional Comments", GetType(String))
            .Columns.Add("Authorized", GetType(Boolean))
            .Columns.Add("Action", GetType(String))
            .Columns.Add("Status", GetType(String))
            .Columns.Add("Line Total", GetType(Decimal))
            .Columns.Add("GridType", GetType(String))
            ' Loading mode is held until EndLoadData further down, after every row is added.
            .BeginLoadData()
        End With
        Dim PartsTable As DataTable
        PartsTable = vhc.Tables.Add("parts")
        With PartsTable
            .Columns.Add("Request Number", GetType(String))
            .Columns.Add("Description", GetType(String))
            .Columns.Add("Price", GetType(String))
            .Columns.Add("Quantity", GetType(String))
            .Columns.Add("Part Number", GetType(String))
            .Columns.Add("Free Type", GetType(Boolean))
            .BeginLoadData()
        End With
        Dim LabourTable As DataTable
        LabourTable = vhc.Tables.Add("labours")
        With LabourTable
            .Columns.Add("Request Number", GetType(String))
            .Columns.Add("Description", GetType(String))
            .Columns.Add("Time", GetType(String))
            .Columns.Add("Price Excl Tax", GetType(String))
            .Columns.Add("Tax Rate", GetType(String))
            .Columns.Add("Price Inc Tax", GetType(String))
            .BeginLoadData()
        End With

        ' RowNo counts only the rows actually shown, so it can fall behind counter when lines are
        ' skipped.
        Dim RowNo As Integer = 0
        Dim TotalCost As Decimal = 0
        For counter = 1 To dms.Dcount("vhc", 5)
            ' A line whose status is "0" is left out of the grid, the index and the total.
            If dms.data("vhc", 9, counter) <> "0" Then  ' Only show incomplete tasks
                Dim ExtendedCost As Decimal = 0
                RowNo += 1
                ' With request 1 at status "0" and request 2 at status "1", grid row 1 maps to
                ' request 2.
                _vhcIndex(RowNo) = counter
                Dim row = SalesTable.NewRow()
                row("Request Number") = counter
                row("Description") = dms.data("vhc", 5, counter)
                Dim MainComment = ""
                ' Each comment value is followed by a newline; TrimEnd below drops the trailing
                ' one.
                For CommentLoop = 1 To dms.Dcount("vhc", 6, counter)
                    MainComment += dms.data("vhc", 6, counter, CommentLoop) & Environment.NewLine
                Next
                row("Comment") = MainComment.TrimEnd()
                Dim MainAdditionalComments = ""
                For CommentLoop = 1 To dms.Dcount("vhc", 52, counter)
                    MainAdditionalComments += dms.data("vhc", 52, counter, CommentLoop) & Environment.NewLine
                Next
                row("Additional Comments") = MainAdditionalComments.TrimEnd()
                ' Only the exact text "True" ticks the box; any other value leaves it unticked.
                row("Authorized") = (dms.data("vhc", 7, counter) = "True")
                ' An empty action is set to "1" in the vhc data itself, not just the grid row, so
                ' it shows as Open.
                If dms.data("vhc", 8, counter).IsNullOrEmpty Then
                    dms.data("vhc", 8, counter) = "1"
                End If

                row("Action") = ActionText(dms.data("vhc", 8, counter)) ' MAP code here
                row("Status") = dms.data("vhc", 9, counter)
                row("GridType") = "Main"

                ' Parts
                For PartsLoop = 1 To dms.Dcount("vhc", 14, counter)
                    ' The number of part entries comes from position 14, which also supplies the
                    ' Part Number column.
                    Dim PartsDescription As String = dms.data("vhc", 15, counter, PartsLoop)
                    Dim PartsPrice As Decimal = VhcPounds(dms.data("vhc", 17, counter, PartsLoop))
                    ' Val reads a leading number and gives 0 for empty or non-numeric text, so
                    ' such a part adds nothing to the total.
                    Dim QTY As Decimal = Val(dms.data("vhc", 19, counter, PartsLoop))

                    ' Entries with no description and a zero price are treated as blank and
                    ' skipped.
                    If Not String.IsNullOrWhiteSpace(PartsDescription) OrElse PartsPrice <> 0 Then
                        Dim parts = PartsTable.NewRow()
                        parts("Request Number") = counter
                        parts("Description") = PartsDescription
                        parts("Price") = PartsPrice.ToString("0.00")
                        parts("Quantity") = dms.data("vhc", 19, counter, PartsLoop)
                        parts("Part Number") = dms.data("vhc", 14, counter, PartsLoop)
                        parts("Free Type") = (dms.data("vhc", 59, counter, PartsLoop) = "1")
                        ' Add Row to Parts Data Table
                        PartsTable.Rows.Add(parts)
                        ' A price of "1000" (10.00) with quantity "2" adds 20.00 to this line.
                        ExtendedCost += (PartsPrice * QTY)
                    End If

                Next
                ' Labours
                For LabourLoop = 1 To dms.Dcount("vhc", 32, counter)
                    Dim LabourDescription As String = dms.data("vhc", 38, counter, LabourLoop)
                    ' The price at position 29 is the amount added to the total and shown as Price
                    ' Inc Tax; position 30 is only displayed as Price Excl Tax.
                    Dim LabourPrice As Decimal = VhcPounds(dms.data("vhc", 29, counter, LabourLoop))

                    If Not String.IsNullOrWhiteSpace(LabourDescription) OrElse LabourPrice <> 0 Then
                        Dim labours = LabourTable.NewRow()
                        labours("Request Number") = counter
                        labours("Description") = LabourDescription
                        labours("Time") = dms.data("vhc", 33, counter, LabourLoop)
                        labours("Price Excl Tax") = VhcPounds(dms.data("vhc", 30, counter, LabourLoop)).ToString("0.00")
                        labours("Tax Rate") = dms.data("vhc", 35, counter, LabourLoop)
                        labours("Price Inc Tax") = LabourPrice.ToString("0.00")
                        LabourTable.Rows.Add(labours)
                        ' Labour is added once at its price, not multiplied by Time; with the part
                        ' above and a labour price of "4500" the line total is 65.00.
                        ExtendedCost += LabourPrice
                    End If
                Next

                row("Line Total") = ExtendedCost
                TotalCost += ExtendedCost
                ' Add Row to Sales Data Table
                SalesTable.Rows.Add(row)
            End If
        Next

        ' Update the text box with the Total Cost
        TxtTotal.Text = TotalCost.ToString("0.00")
        ' finish

        ' Initialize Klarna checkbox state from record
        SetKlarnaCheckboxFromRecord()

        ' AcceptChanges marks the loaded rows as unchanged before load mode ends.
        PartsTable.AcceptChanges()
        PartsTable.EndLoadData()
        LabourTable.AcceptChanges()
        LabourTable.EndLoadData()
        SalesTable.AcceptChanges()
        SalesTable.EndLoadData()

        ' All three Request Number columns are strings, so the integer counter written earlier is
        ' compared as text across the relations.
        Dim ParentColumn As DataColumn = vhc.Tables("vhc").Columns("Request Number")
        Dim PartsColumn As DataColumn = vhc.Tables("labours").Columns("Request Number")
        Dim SecondaryColumn As DataColumn = vhc.Tables("parts").Columns("Request Number")
        ' The relation names must match the level names added to the grid below; that match is how
        ' each detail view finds its child rows.
        vhc.Relations.Add("PartsOnRequest", ParentColumn, SecondaryColumn)
        vhc.Relations.Add("LaboursOnRequest", ParentColumn, PartsColumn)

        'final
        RptVhc.DataSource = vhc.Tables("vhc").DefaultView
        ' Old detail views are removed and disposed before new ones are added, so repeated
        ' refreshes do not pile up views.
        For Each oldNode As DevExpress.XtraGrid.GridLevelNode In RptVhc.GridControl1.LevelTree.Nodes
            If oldNode.LevelTemplate IsNot Nothing Then
                RptVhc.GridControl1.ViewCollection.Remove(oldNode.LevelTemplate)
                oldNode.LevelTemplate.Dispose()
            End If
        Next
        RptVhc.GridControl1.LevelTree.Nodes.Clear()
        ' Parts are shown as cards, labours as a plain grid.
        Dim cv As CardView = New CardView(RptVhc.GridControl1)
        RptVhc.GridControl1.LevelTree.Nodes.Add("PartsOnRequest", cv)

        ' Request Number and GridType are kept in the data for relations and typing but hidden
        ' from the user.
        RptVhc.GridView1.Columns("Request Number").VisibleIndex = -1
        RptVhc.GridView1.Columns("GridType").VisibleIndex = -1

        ' Wrapping memo editors together with RowAutoHeight let rows grow past the 50-pixel base
        ' height to fit multi-line comments.
        RptVhc.GridView1.Columns("Comment").ColumnEdit = New RepositoryItemMemoEdit() With {.WordWrap = True, .ScrollBars = ScrollBars.None}
        RptVhc.GridView1.Columns("Additional Comments").ColumnEdit = New RepositoryItemMemoEdit() With {.WordWrap = True, .ScrollBars = ScrollBars.None}
        RptVhc.GridView1.RowHeight = 50
        RptVhc.GridView1.OptionsView.RowAutoHeight = True

        ' Columns are generated from the parts table, so hiding Request Number and locking Free
        ' Type must happen after this call.
        cv.PopulateColumns(vhc.Tables("parts"))
        cv.Columns("Request Number").VisibleIndex = -1
        cv.Columns("Free Type").OptionsColumn.AllowEdit = False
        Dim gv As GridView = New GridView(RptVhc.GridControl1)
        RptVhc.GridControl1.LevelTree.Nodes.Add("LaboursOnRequest", gv)
        gv.PopulateColumns(vhc.Tables("labours"))
        gv.Columns("Request Number").VisibleIndex = -1

        ' Line Total is a Decimal column, so the numeric format shows it with two decimals.
        RptVhc.GridView1.Columns("Line Total").DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        RptVhc.GridView1.Columns("Line Total").DisplayFormat.FormatString = "0.00"

        ' Runs last because it sizes columns that only exist once the data source is set.
        ApplyVhcReportFormatting()
    End Sub

    ''' <summary>
    ''' "1250" becomes 12.50, "12.5" is returned as 12.5, and empty or unparseable text becomes 0.
    ''' </summary>
    Private Function VhcPounds(ByVal raw As String) As Decimal
        ' VHC stored pence; display as decimals GBP.
        If String.IsNullOrWhiteSpace(raw) Then Return 0

        Dim value As Decimal
        If Not Decimal.TryParse(raw, value) Then Return 0

        ' If value contains a decimal point, assume it is already decimal pounds.
        If raw.Contains(".") Then Return value

        ' Otherwise assume pence -> pounds
        Return value / 100D
    End Function

    ''' <summary>
    ''' Codes outside 0 to 4 are shown as their raw text.
    ''' </summary>
    Private Function ActionText(ByVal code As String) As String
        Select Case code
                ' Map known vhc action codes to actions displayed in the grid
                ' "0"->Followed Up (Complete), "1"->Open, "2"->Dismiss, "3"->Pending Klarna
                ' "4"->Klarna Authorised
            Case "0" : Return "Followed Up"
            Case "1" : Return "Open"
            Case "2" : Return "Dismissed"
            Case "3" : Return "Pending Klarna"
            Case "4" : Return "Klarna Authorised"
            Case Else : Return code
        End Select
    End Function

    ''' <summary>
    ''' Any error here is only written to diagnostics; the grid stays usable without the formatting.
    ''' </summary>
    Private Sub ApplyVhcReportFormatting()
        Try
            ' Remove selection backgroundhighlight
            RptVhc.GridView1.OptionsSelection.EnableAppearanceFocusedRow = False

            ' Status color formatting
            RptVhc.SetConditionalFormatting("Status", "[Status] == '0'", Color.Green, Color.Green, False)
            ' The rules test the raw Status code held in the row, not the Action text.
            RptVhc.SetConditionalFormatting("Status", "[Status] == '1'", Color.Orange, Color.Orange, False)
            RptVhc.SetConditionalFormatting("Status", "[Status] == '2'", Color.Red, Color.Red, False)

            'Width changes
            RptVhc.AutoWidthColumn()
        Catch ex As Exception
            Me.WriteDiagnostics($"frmVhcAuthorise.ApplyVhcReportFormatting - Error: {ex.Message}")
        End Try
    End Sub

    ''' <summary>
    ''' The flag stops chkKlarnaAllow_CheckedChanged from saving the record while the box is set
    ''' from loaded data.
    ''' </summary>
    Private Sub SetKlarnaCheckboxFromRecord()
        _loadingKlarnaCheck = True
        chkKlarnaAllow.Visible = True

        ' A stored "1" ticks the box and any other non-empty value clears it; only an empty value
        ' uses the branch setting read in Load.
        Dim storedValue = dms.data("vhc", 60, 0)

        If storedValue.IsNullOrEmpty Then
            ' Fall back to branch Klarna setting
            chkKlarnaAllow.Checked = _klarnaGlobalEnabled
        Else
            chkKlarnaAllow.Checked = (storedValue = "1")
        End If

        _loadingKlarnaCheck = False
    End Sub

    Private Sub chkKlarnaAllow_CheckedChanged(sender As Object, e As EventArgs) Handles chkKlarnaAllow.CheckedChanged
        ' Skips changes made by SetKlarnaCheckboxFromRecord.
        If _loadingKlarnaCheck Then Return
        ' With position 2 of the vhc data empty there is nothing to save against, so the change is
        ' not stored.
        If dms.data("vhc", 2, 0).IsNullOrEmpty Then Return

        ' Stored as "1" or "0", the same values SetKlarnaCheckboxFromRecord reads back.
        dms.data("vhc", 60, 0) = If(chkKlarnaAllow.Checked, "1", "0")

        SaveVhcRecord()
    End Sub

    ''' <summary>
    ''' rowno is zero-based while _vhcIndex keys start at 1, hence the +1; clicking row 0 selects
    ''' the request stored under key 1.
    ''' </summary>
    Private Sub RptVhc_RowClicked(rowno As Integer) Handles RptVhc.RowClicked
        If rowno >= 0 Then
            Dim counter As Integer = rowno + 1
            If _vhcIndex.ContainsKey(counter) Then
                _selectedVhcItem = _vhcIndex(counter)
                ' btnAuthoVhc is enabled only once a row has been mapped to a request number.
                btnAuthoVhc.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' The link is generated and saved before the email form opens, which receives the job number
    ''' and jobcard position 29, entry 2.
    ''' </summary>
    Private Sub btnSendVhcEmail_Click(sender As Object, e As EventArgs) Handles btnSendVhcEmail.Click
        Try
            GenerateVhcLink()
            Dim args() As Object = {_jobNo, dms.data("Jobcard", 29, 2)}
            DmsObjects.Functions.LoadMeByName("PrilaTec.dll", "PrilaTec.frmJobCardSendEmail", args).ShowDialog()
        Catch ex As Exception
            WriteDiagnostics($"frmVhcAuthorise.btnSendVhcEmail_Click - Error: {ex.Message}")
        End Try
    End Sub

    Private Sub btnSendVhcSms_Click(sender As Object, e As EventArgs) Handles btnSendVhcSms.Click
        Try
            GenerateVhcLink()
            ' The last argument is the link GenerateVhcLink has just written to vhc position 3,
            ' entry 2.
            DmsObjects.Functions.LoadMeByName("DMSDiary.dll", "DMSDiary.Message", Nothing).sendVhcSms(dms.data("Jobcard", 73, 5), dms.data("Jobcard", 1, 1), "", _jobNo, dms.data("vhc", 3, 2))
        Catch ex As Exception
            WriteDiagnostics($"frmVhcAuthorise.btnSendVhcSms_Click - Error: {ex.Message}")
        End Try
    End Sub

    ''' <summary>
    ''' Sends the job number and vhc position 2 to WIN.VHC.LINK, copies position 1 of the reply into
    ''' the vhc record and saves it.
    ''' </summary>
    Private Sub GenerateVhcLink()
        dms.createrecordonly("vhcLink")
        dms.data("vhcLink", 1, 0) = _jobNo
        dms.data("vhcLink", 2, 0) = dms.data("vhc", 2, 0)
        dms.record("vhcLink") = dms.CallProg("WIN.VHC.LINK", dms.record("vhcLink"))
        dms.data("vhc", 3, 2) = dms.data("vhcLink", 1, 0)
        SaveVhcRecord()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each character's code is written as hex and appended, so "AB" becomes "4142"; an empty input
    ''' gives an empty string and an error gives "".
    ''' </summary>
    Private Function EncodeServerName(ByVal unencoded As String) As String
        ' Enc type 1 (encode a string)
        ' ========================================================================================
        ' This exists because pswdprog expects the servername to be encrypted, but we do not have
        ' our client application keys in the software so we have to request the encrypted servername
        ' from the server.
        ' ========================================================================================
        Try
            Dim StringLen = unencoded.Length
            Dim EncodedString = String.Empty
            For SCount = 1 To StringLen
                EncodedString += Hex(Asc(unencoded.Substring(SCount - 1, 1)))
            Next
            Return EncodedString
        Catch ex As Exception
            WriteDiagnostics($"frmVhcAuthorise.EncodeServerName - Error: {ex.Message}")
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Order matters: vhcSaveResult must exist before any save, and the branch setting must be read
    ''' before ReadVhcRecord so the checkbox fallback has a value.
    ''' </summary>
    Private Async Sub frmVhcAuthorise_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            ' Create base record we need for other calls in here
            dms.CreateRecordOnly("vhcSaveResult")

            ' Get branch Klarna Setting
            dms.createrecord("KlarnaSettings", "PARAMETERS", $"KLARNA.SETTINGS.{TalvoTia.frmDmsBase.dmsuser.BranchNo}", DorleVo.clsDmsData.ReadAction.Standard)
            ' Only "1" in position 1 enables it; a missing or other value leaves it off.
            _klarnaGlobalEnabled = (dms.data("KlarnaSettings", 1, 0) = "1")

            ' Read Jobcard record
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0) = _jobNo
            dms.data("tmp", 2, 0) = EncodeServerName(dms.ServerName)
            ' The request carries the job number and the hex-encoded server name; the reply
            ' becomes the Jobcard record used by the title and the send buttons.
            dms.record("Jobcard") = Await dms.CallProgAsync("WIN.WORKS.SCREEN.DATA", dms.record("tmp"))

            ' The title uses the job number up to its first dot, so "12345.1" shows as "12345"
            ' followed by jobcard position 2.
            Me.Text = _jobNo.Split("."c)(0) & " - " & dms.data("Jobcard", 2, 0)

            'Read Check Record
            Await ReadVhcRecord()
        Catch ex As Exception
            WriteDiagnostics($"frmVhcAuthorise_Load - Error: {ex.Message}")
        End Try
    End Sub

    ''' <summary>
    ''' Shared by Load, refresh and both authorise handlers.
    ''' </summary>
    Private Async Function ReadVhcRecord() As Threading.Tasks.Task
        Await dms.ReadRecordAsync("vhc", "VEHICLE.HEALTH.CHECK", _jobNo)
        ' With no request lines the grid is not rebuilt, so the grid and total keep whatever they
        ' showed before.
        If dms.Dcount("vhc", 5) > 0 Then
            ' Populate the VHC tables
            PopulateVhcTable()
        Else
            WriteDiagnostics($"frmVhcAuthorise.ReadVhcRecord - no VHC request lines for VEHICLE.HEALTH.CHECK '{_jobNo}'")
        End If
    End Function

    ''' <summary>
    ''' Same call and result rule as SaveVhcRecord, but awaited so the UI stays responsive.
    ''' </summary>
    Private Async Function SaveVhcRecordAsync() As Task(Of Boolean)
        dms.record("vhcSaveResult") = Await dms.CallProgAsync("WIN.AUTOVHC.RECORD.SET", dms.record("vhc"))
        Return (dms.data("vhcSaveResult", 1) = "1")
    End Function

    'Executes when user hits refresh button
    Private Async Sub btnRefreshVhc_Click(sender As Object, e As EventArgs) Handles btnRefreshVhc.Click
        ' Rereads the vhc record and rebuilds the grid from scratch.
        Await ReadVhcRecord()
    End Sub

    'Executes when user hits button to authorise all VHC add ons
    Private Async Sub btnAuthoriseAllVhc_Click(sender As Object, e As EventArgs) Handles btnAuthoriseAllVhc.Click
        ' Save Klarna checkbox value to vhc record first
        dms.data("vhc", 60, 0) = If(chkKlarnaAllow.Checked, "1", "0")
        ' The checkbox value is saved before authorising; if that save fails the handler stops
        ' without a message or a request.
        Dim SaveResult As Boolean = Await SaveVhcRecordAsync()

        If Not SaveResult Then Return

        'Build and request record
        dms.createrecordonly("authVHC")
        dms.data("authVHC", 1, 0) = _jobNo
        ' Whole-request mode sends entry 0 of position 9 rather than one line's value.
        dms.data("authVHC", 2, 0) = dms.data("vhc", 9, 0)
        ' "1" asks for the whole request, unlike "0" in btnAuthoVhc_Click.
        dms.data("authVHC", 3, 0) = "1"  ' whole request
        dms.data("authVHC", 4, 0) = TalvoTia.frmDmsBase.dmsuser.StaffNo
        dms.data("authVHC", 5, 0) = TalvoTia.frmDmsBase.dmsuser.BranchNo

        'Call program
        dms.record("authVHCRes") = Await dms.CallProgAsync("WIN.WORKS.AUTHO.VHC", dms.record("authVHC"))

        ' Position 1 of the reply flags success, position 3 holds any picklist, and position 2
        ' holds the failure text.
        If (dms.data("authVHCRes", 1) = "1") Then
            Dim msg As String = If(dms.data("authVHCRes", 3) <> "", $"Picklist: {dms.data("authVHCRes", 3)}", "No parts to order.")
            DorleVo.clsDmsData.DmsMsgbox($"Authorised successfully. {msg}", vbInformation, "Success")
        Else
            DorleVo.clsDmsData.DmsMsgbox($"Authorisation failed {dms.data("authVHCRes", 2)}", vbExclamation, "Error")
            Return
        End If

        ' Reread only after success so the grid shows the new statuses; on failure the old view
        ' stays.
        Await ReadVhcRecord()
    End Sub

    'Executes when user hits authorise button
    Private Async Sub btnAuthoVhc_Click(sender As Object, e As EventArgs) Handles btnAuthoVhc.Click
        ' Save Klarna checkbox value to vhc record first
        dms.data("vhc", 60, 0) = If(chkKlarnaAllow.Checked, "1", "0")
        ' The save comes first so the server sees the current checkbox value; a failed save ends
        ' the handler silently.
        Dim SaveResult As Boolean = Await SaveVhcRecordAsync()

        If Not SaveResult Then Return

        'Build and request record
        dms.createrecordonly("authVHC")
        dms.data("authVHC", 1, 0) = _jobNo
        ' Uses the status of the request chosen by RptVhc_RowClicked.
        dms.data("authVHC", 2, 0) = dms.data("vhc", 9, _selectedVhcItem)
        dms.data("authVHC", 3, 0) = "0"  ' whole line
        dms.data("authVHC", 4, 0) = TalvoTia.frmDmsBase.dmsuser.StaffNo
        dms.data("authVHC", 5, 0) = TalvoTia.frmDmsBase.dmsuser.BranchNo
        ' The request number passed here is the one looked up through _vhcIndex, not the grid row
        ' number.
        dms.data("authVHC", 6, 0) = _selectedVhcItem  ' VHC request number (belt2)

        'Call program
        dms.record("authVHCRes") = Await dms.CallProgAsync("WIN.WORKS.AUTHO.VHC", dms.record("authVHC"))

        If (dms.data("authVHCRes", 1) = "1") Then
            Dim msg As String = If(dms.data("authVHCRes", 3) <> "", $"Picklist: {dms.data("authVHCRes", 3)}", "No parts to order.")
            DorleVo.clsDmsData.DmsMsgbox($"Authorised successfully. {msg}", vbInformation, "Success")
        Else
            DorleVo.clsDmsData.DmsMsgbox($"Authorisation failed {dms.data("authVHCRes", 2)}", vbExclamation, "Error")
            Return
        End If

        ' The grid is rebuilt, so _vhcIndex and the row numbers may change after authorising.
        Await ReadVhcRecord()
    End Sub

End Class
