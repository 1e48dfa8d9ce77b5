' Lists extract files reported by a back-end program and lets a helpdesk user build new customer
' or vehicle extracts, export selected extracts to CSV through a hidden report, and upload update
' files. Load and the new-extract button call the build RPC. FileList turns the returned "results"
' record into FileItem objects, and PopulateExtractInfo turns those into list-view rows. Export
' walks the selected rows in turn and awaits the hidden report, whose PopulateComplete handler
' writes the CSV; the set RPC then runs and the row's date column is refreshed. The dms records
' "data", "results" and "export" are shared by these steps, and "data" is created in Load before
' the new-extract button fills it.
Imports System
Imports System.IO
Imports DorleVo
Imports TalvoTia
Imports Navigator.Core.Common

Public Class frmNewManageExperian

    ''' <summary>
    ''' Wraps the "results" record in a VB Collection of FileItem objects, one per data row.
    ''' </summary>
    Private Class FileList
        Inherits TalvoTia.frmDmsBase

        Private _flist As Collection
        ''' <summary>
        ''' Exposes the underlying collection so callers can walk it with For Each, as
        ''' PopulateExtractInfo does.
        ''' </summary>
        Public ReadOnly Property listOf() As Collection
            Get
                Return _flist
            End Get
        End Property

        ''' <summary>
        ''' Reads rows 3 through DCount of "results", so the first two rows are never turned into
        ''' items. If DCount is below 3, the list is left empty.
        ''' </summary>
        Public Sub New(ByRef dmsObj As clsDmsData)
            Try
                Dim lngCount As Integer = dmsObj.record("results").DCount
                Dim inp As String
                Dim ftype As String
                Dim extDate As String
                Dim subDate As String
                Dim fCount As String
                Dim fItem As frmNewManageExperian.FileItem

                _flist = New Collection
                ' Columns used per row: 1 is the file name, 2 the extract date, 4 the submit date
                ' and 7 the record count.
                For ctr As Integer = 3 To lngCount
                    inp = dmsObj.data("results", ctr, 1)
                    ' The type is the part of the name before the first dot, upper-cased. For
                    ' example, "customer.csv" gives "CUSTOMER", which later selects image 1.
                    ftype = inp.Split("."c)(0).ToUpper
                    extDate = dmsObj.data("results", ctr, 2)
                    subDate = dmsObj.data("results", ctr, 4)
                    fCount = dmsObj.data("results", ctr, 7)
                    fItem = New frmNewManageExperian.FileItem(inp, ftype, extDate, subDate, fCount)
                    _flist.Add(fItem)
                Next

            Catch ex As Exception
                ' Errors are logged rather than rethrown, so construction always returns to the
                ' caller.
                WriteDiagnostics("JalriTo.frmManageExperian.New - Error: " & ex.Message)
            End Try
        End Sub

        Public ReadOnly Property count() As Integer
            Get
                Return _flist.Count
            End Get
        End Property

        ''' <summary>
        ''' Collection indexes are 1-based, so IndexNo 1 returns the first item.
        ''' </summary>
        Default Public ReadOnly Property item(ByVal IndexNo As Integer) As frmNewManageExperian.FileItem
            Get
                Return CType(_flist.Item(IndexNo), frmNewManageExperian.FileItem)
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Holds one extract row's strings plus a record count that is forced to be a non-negative
    ''' integer.
    ''' </summary>
    Private Class FileItem
        Inherits TalvoTia.frmDmsBase

        Private _ftype As String
        Private _fname As String
        Private _eDate As String
        Private _sDate As String
        Private _iCount As Integer = 0


        Public Sub New(ByVal FileName As String, ByVal FileType As String, ByVal ExtractDate As String, ByVal SubmitDate As String, ByVal RecCount As String)
            Try
                _ftype = FileType
                _fname = FileName
                _eDate = ExtractDate
                _sDate = SubmitDate
                ' The inner Try keeps a bad count from discarding the other fields already stored.
                ' "120" gives 120, while "-5" and "abc" both give 0.
                Try
                    _iCount = Integer.Parse(RecCount)
                    If _iCount < 0 Then
                        _iCount = 0
                    End If
                Catch ex As Exception
                    _iCount = 0
                End Try
            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmManageExperian.New - Error: " & ex.Message)
            End Try
        End Sub

        Public ReadOnly Property fileName() As String
            Get
                Return _fname
            End Get
        End Property

        Public ReadOnly Property fileType() As String
            Get
                Return _ftype
            End Get
        End Property

        Public ReadOnly Property submitDate() As String
            Get
                Return _sDate
            End Get
        End Property

        Public ReadOnly Property extractDate() As String
            Get
                Return _eDate
            End Get
        End Property

        Public ReadOnly Property RecCount() As Integer
            Get
                Return _iCount
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The build RPC fills the extract list, the return RPC supplies report rows for one extract,
    ''' and the set RPC is called after each export.
    ''' </summary>
    Private Const _extractInfoRPC As String = "WIN.EXPERIAN.BUILD.REQUEST"
    Private Const _extractGetRPC As String = "WIN.EXPERIAN.RETURN.REQUEST"
    Private Const _extractSetRPC As String = "WIN.EXPERIAN.SET.REQUEST"

    '' watcher 
    Private _watcher As Timers.Timer

    ''' <summary>
    ''' Runs on a timer thread every 100 ms while enabled during export; it only reads reportHidden
    ''' and ignores any exception.
    ''' </summary>
    Private Sub WatchProgress(ByVal source As Object, ByVal e As Timers.ElapsedEventArgs)
        Try
            Dim i = reportHidden
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the list view from the current "results" record, so callers must store a fresh RPC
    ''' result there first.
    ''' </summary>
    Private Sub PopulateExtractInfo()
        Dim thisList As frmNewManageExperian.FileList
        Dim itm As frmNewManageExperian.FileItem
        Dim rec As ListViewItem
        thisList = New frmNewManageExperian.FileList(dms)
        Dim lngCount As Integer = thisList.count

        lvwExtracts.Items.Clear()
        Try
            For Each itm In thisList.listOf
                itm = itm
                ' The first column shows the lower-cased type with a leading space; the name,
                ' extract date and submit date follow as sub-items.
                rec = New ListViewItem(" " & itm.fileType.ToLower)
                rec.SubItems.Add(itm.fileName)
                rec.SubItems.Add(itm.extractDate)
                rec.SubItems.Add(itm.submitDate)
                ' The record count kept in Tag is parsed back in ExportSelectedItems to size the
                ' progress bar.
                rec.Tag = itm.RecCount
                If itm.fileType = "CUSTOMER" Then
                    rec.ImageIndex = 1
                Else
                    rec.ImageIndex = 0
                End If
                lvwExtracts.Items.Add(rec)
                rec = Nothing
            Next
        Catch ex As Exception
            clsDmsData.DmsMsgbox("Error: " & ex.Message, MsgBoxStyle.Critical, "Experian Extract")
        End Try

    End Sub

    ''' <summary>
    ''' Async Sub, so the click handler's Try cannot see exceptions raised after the first Await;
    ''' they are caught by this method's own Catch instead.
    ''' </summary>
    Private Async Sub ExportSelectedItems()
        Dim Rowcount As Integer = lvwExtracts.Items.Count, Indx As Integer
        Dim fType As String
        Dim rCount As Integer
        ' The wait message is cleared in reportHidden_PopulateComplete once the CSV has been
        ' written, or in this method when nothing is exported or the loop stops on an error.
        dms.PleaseWait("Downloading Export File...")
        ' "export" is created before the loop and reused for every selected row, so each row
        ' overwrites field 1 and reads field 2 afterwards.
        dms.CreateRecordOnly("export")
        Try
            For Indx = 0 To Rowcount - 1
                ' Resetting before the selection test means the bar also returns to 0 for
                ' unselected rows.
                pgb.Value = 0
                If lvwExtracts.Items(Indx).Selected() Then
                    ' SubItems(1) is the file-name column, so fType holds the upper-cased file
                    ' name rather than the type column.
                    fType = lvwExtracts.Items(Indx).SubItems(1).Text.ToUpper
                    rCount = Integer.Parse(lvwExtracts.Items(Indx).Tag)
                    ' A row with a count of 0 gives a Maximum of 0.
                    pgb.Maximum = rCount

                    ' Populate Export Record
                    dms.CreateRecordOnly(fType)
                    dms.data("export", 1, 0, 0) = fType
                    ' Start Watcher
                    _watcher.Enabled = True
                    ' Rows arrive asynchronously; PopulateComplete then writes the CSV. The SET
                    ' call, the date update and the next extract wait for that to finish.
                    Await reportHidden.PopulateCallAsync(_extractGetRPC, dms.record("export"), False)
                    ' Runs only after the awaited population has returned, so each extract is
                    ' fully fetched before the next selected row starts.
                    dms.record("result") = dms.CallProg(_extractSetRPC, dms.record("export"))
                    UpdateExportDate(lvwExtracts.Items(Indx))
                End If
            Next
            ' With at least one selected row, the wait message is left for PopulateComplete to
            ' clear.
            If lvwExtracts.SelectedItems.Count = 0 Then
                dms.PleaseWaitClear()
            End If
        Catch ex As Exception
            dms.PleaseWaitClear()
            clsDmsData.DmsMsgbox("Error: " & ex.Message, MsgBoxStyle.Critical, "Experian Extract")
        End Try
    End Sub

    ''' <summary>
    ''' Sets every row's selection to Ticked; an empty list does nothing.
    ''' </summary>
    Private Sub ToggleSelects(ByVal Ticked As Boolean)
        Try
            Dim Rowcount As Integer = lvwExtracts.Items.Count, Indx As Integer

            For Indx = 0 To Rowcount - 1
                lvwExtracts.Items(Indx).Selected = Ticked
            Next
        Catch ex As Exception
            clsDmsData.DmsMsgbox("Error: " & ex.Message, MsgBoxStyle.Critical, "Experian Extract")
        End Try
    End Sub

    ''' <summary>
    ''' Copies field 2 of "export" into column 3, the submit-date column. Any failure is ignored, so
    ''' the row keeps its old text.
    ''' </summary>
    Private Sub UpdateExportDate(ByRef ListItem As ListViewItem)
        Try
            ListItem.SubItems(3).Text = dms.data("export", 2, 0, 0)
        Catch
        End Try
    End Sub

    ' Form Controls 
    Private Sub frmExperianManager_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Only staff number "1" may use the form; anyone else sees a message and the form
            ' closes before any RPC runs or the timer is created.
            If dmsuser.StaffNo <> "1" Then
                clsDmsData.DmsMsgbox("Can only be run by Navigator Helpdesk", MsgBoxStyle.Exclamation, "Experian Extracts")
                Me.Close()
                Exit Sub
            End If
            dms.PleaseWait("Initialising..")
            Try
                StatusBar1.Anchor = AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
                dms.CreateRecordOnly("data")
                dms.data("data", 1) = 0 ' ignore deleted records
                dms.data("data", 2) = 1 ' Command = build extract list
                dms.CreateRecordOnly("results")
                ' populate list results
                dms.record("results") = dms.CallProg(_extractInfoRPC, dms.record("data"))
                PopulateExtractInfo()
                chkIgnoreDeleted.Checked = True
                pnlPostCodeOuter.BackColor = Color.DarkBlue
                pnlPostCodeInner.BackColor = Color.White
                dmsTxtPCode.BackColor = Color.White
                dmsTxtPCode.ForeColor = Color.Black
                dmsTxtPCode.BorderStyle = BorderStyle.None
                '' start watcher
                _watcher = New Timers.Timer(100)
                AddHandler _watcher.Elapsed, AddressOf WatchProgress
                _watcher.Enabled = False

            Catch ex As Exception
                clsDmsData.DmsMsgbox("Error: " & ex.Message, MsgBoxStyle.Critical, "Experian Extract")
            End Try
            ' Runs whether or not the inner block failed, because the inner Catch does not
            ' rethrow.
            dms.PleaseWaitClear()
        Catch kx As Exception
            WriteDiagnostics("JalriTo.frmManageExperian.frmExperianManager_Load - Error: " & kx.Message)
        End Try
    End Sub


    Private Sub btnExport_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExport.Click
        Try
            ' ExportSelectedItems is Async Sub, so this Try only sees errors raised before its
            ' first Await.
            ExportSelectedItems()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmManageExperian.btnExport_Click_1 - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnNewExtract_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewExtract.Click
        Dim pcode As String
        Try
            ' The checkbox becomes field 1: "1" when ticked, "0" otherwise.
            If chkIgnoreDeleted.Checked Then
                pcode = "1"
            Else
                pcode = "0"
            End If
            ' Both branches send the same six fields and differ only in field 4, "C" for customer
            ' and "V" for vehicle. Field 5 is the postcode text and field 6 is the transaction
            ' date.
            If rbCustomer.Checked Then
                dms.data("data", 1) = pcode
                dms.data("data", 2) = "0"
                dms.data("data", 3) = "1"
                dms.data("data", 4) = "C"
                dms.data("data", 5) = dmsTxtPCode.Text
                dms.data("data", 6) = dms.data("TranDate")
                dms.PleaseWait("Building Customer data...")
                dms.record("results") = dms.CallProg(_extractInfoRPC, dms.record("data"))
                dms.PleaseWaitClear()
                PopulateExtractInfo()
            Else
                dms.data("data", 1) = pcode
                dms.data("data", 2) = "0"
                dms.data("data", 3) = "1"
                dms.data("data", 4) = "V"
                dms.data("data", 5) = dmsTxtPCode.Text
                dms.data("data", 6) = dms.data("TranDate")
                dms.PleaseWait("Building Vehicle data...")
                dms.record("results") = dms.CallProg(_extractInfoRPC, dms.record("data"))
                dms.PleaseWaitClear()
                PopulateExtractInfo()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmManageExperian.btnNewExtract_Click1 - Error: " & ex.Message)
            clsDmsData.DmsMsgbox("Error: " & ex.Message, MsgBoxStyle.Critical, "Experian Extracts")
        Finally
            ' Runs on success and on error, so the user always lands on the export tab.
            TabControl1.SelectedTabPage = tabExport
        End Try

    End Sub

    Private Sub rbCustomer_CheckedChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbCustomer.CheckedChanged
        Try
            dmsTxtPCode.Enabled = rbCustomer.Checked
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmManageExperian.rbCustomer_CheckedChanged1 - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub rbVehicle_CheckedChanged1(sender As Object, e As EventArgs) Handles rbVehicle.CheckedChanged
        Try
            ' Both radio handlers read rbCustomer, so the postcode box is enabled only while
            ' Customer is chosen, whichever button raised the event.
            dmsTxtPCode.Enabled = rbCustomer.Checked
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmManageExperian.rbVehicle_CheckedChanged1 - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Yellow marks the focused postcode box; LostFocus restores the white and black set in Load.
    ''' </summary>
    Private Sub dmsTxtPCode_GotFocus1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsTxtPCode.GotFocus
        Try
            pnlPostCodeInner.BackColor = Color.Yellow
            dmsTxtPCode.BackColor = Color.Yellow
            dmsTxtPCode.ForeColor = Color.DarkBlue
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmManageExperian.dmsTxtPCode_GotFocus1 - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub dmsTxtPCode_LostFocus1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsTxtPCode.LostFocus
        Try
            pnlPostCodeInner.BackColor = Color.White
            dmsTxtPCode.BackColor = Color.White
            dmsTxtPCode.ForeColor = Color.Black
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmManageExperian.dmsTxtPCode_LostFocus1 - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub chkSelectAll_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkSelectAll.CheckedChanged
        Try
            ' Chooses the action from the label text rather than Checked, and flips the label each
            ' time, so the two alternate on every change.
            If chkSelectAll.Text = "Select All" Then
                chkSelectAll.Text = "Deselect All"
                ToggleSelects(True)
            Else
                chkSelectAll.Text = "Select All"
                ToggleSelects(False)
            End If
            ' Moves focus to the list view after the selection change.
            lvwExtracts.Select()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmManageExperian.chkSelectAll_CheckedChanged - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Raised when the hidden report has its rows; it writes the CSV and then ends the wait message
    ''' that ExportSelectedItems started.
    ''' </summary>
    Private Sub reportHidden_PopulateComplete(ByVal Sender As DmsReport) Handles reportHidden.PopulateComplete
        Try
            reportHidden.AsyExportCsv()
            dms.PleaseWaitClear()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmManageExperian.reportHidden_PopulateComplete - Error: " & ex.Message)
        End Try

    End Sub
    Private Sub btnImport_Click(sender As Object, e As EventArgs) Handles btnImport.Click
        Dim fopen As OpenFileDialog, fname As String
        Try
            fopen = New OpenFileDialog

            If fopen.ShowDialog = DialogResult.OK Then
                dms.PleaseWait("Uploading File")
                fname = fopen.FileName
                Using rea As StreamReader = New System.IO.StreamReader(fname)
                ' The server file name is "Experian_" plus the Import value, "_update", the
                ' machine name and ".csv". The same name is passed in "Data" so the RPC can find
                ' the file.
                dms.WriteFile(System.IO.Path.Combine(Helpers.FolderHelper.ServerIncomingDirectory, "Experian_" & dms.data("Import") & "_update" & Environment.MachineName & ".csv"), System.Text.Encoding.ASCII.GetBytes(rea.ReadToEnd))
                dms.CreateRecordOnly("Data")
                dms.data("Data") = "Experian_" & dms.data("Import") & "_update" & Environment.MachineName & ".csv"
                rea.Close()
                End Using
                dms.CreateRecordOnly("Result")
                ' The RPC name is built from the Import value upper-cased, so each import kind
                ' calls its own program.
                dms.record("Result") = dms.CallProg("WIN.EXPERIAN.IMPORT." & dms.data("Import").ToUpper & ".UPDATES", dms.record("Data"))
                ' A result of "0" means failure, with field 2 holding the message; otherwise field
                ' 2 holds the imported line count.
                If dms.data("Result") = "0" Then
                    dms.PleaseWaitClear()
                    clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2), MsgBoxStyle.OkOnly, Nothing)
                    Exit Sub
                End If
                dms.PleaseWaitClear()
                clsDmsData.DmsMsgbox("File Imported : " & dms.data("Result", 2) & "lines.", MsgBoxStyle.OkOnly, Nothing)

            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmManageExperian.btnImport_Click - Error: " & ex.Message)
        End Try
    End Sub


    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated

    End Sub

    ''' <summary>
    ''' _watcher is Nothing when Load closed the form early or failed before creating it, hence the
    ''' check.
    ''' </summary>
    Private Sub frmNewManageExperian_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        If _watcher IsNot Nothing Then
            _watcher.Dispose()
        End If
    End Sub
End Class
