' Fetches a list of export files from the server on a background thread, shows one table row per
' file, and lets the user save the files to a chosen folder and view them. Load builds a
' DataReturn for the user's branch, and GetFileInfo starts its thread. RunReport calls the server
' program and raises DataReceived with the result string. The handler moves back to the UI thread,
' stores that string in the form's dms "info" record and fills DmsTable1. SaveFiles reads the same
' "info" record, and it sets _baseDir, which DmsButton4 later opens.
Imports DorleVo
Imports System.ComponentModel

Public Class frmEdynamixExport
    Inherits TalvoTia.frmDmsBase


#Region "Private Declarations"

    ''' <summary>
    ''' Runs one server fetch on its own thread for the branch number passed to the constructor. The
    ''' result comes back only through DataReceived, which is raised on the worker thread, so any
    ''' listener that touches controls must marshal first.
    ''' </summary>
    Private Class DataReturn
        Inherits TalvoTia.frmDmsBase

#Region "private Events"

        ''' <summary>
        ''' Carries the whole returned "info" record as one string; it is raised from the worker
        ''' thread, not the UI thread.
        ''' </summary>
        Public Event DataReceived(ByVal DataString As String)

#End Region

#Region "Private Declarations"

        Private _disposed As Boolean = False
        Private _mainThread As System.Threading.Thread
        Private _brNo As String = String.Empty

#End Region

#Region "Class Methods"


        ''' <summary>
        ''' The _disposed flag makes repeat calls return at once. A worker that is still running is
        ''' aborted before base disposal. Errors here are only logged.
        ''' </summary>
        Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
            Try
                If _disposed Then Return
                If disposing Then
                    ' Handle any other managed objects here.
                    If Not IsNothing(_mainThread) Then
                        If _mainThread.IsAlive Then
                            ' Abort raises ThreadAbortException inside RunReport, whose Finally
                            ' still disposes that thread's own clsDmsData.
                            _mainThread.Abort()
                        End If
                        _mainThread = Nothing
                    End If
                End If
                ' Handle any unmanaged objects here.
                _disposed = True
                MyBase.Dispose(disposing)
            Catch ex As Exception
                WriteDiagnostics("frmEdynamixExport_Dispose - Error: " & ex.Message)
            End Try
        End Sub

        Public Sub EnsureDisposed()
            ' You don't need to implement this. You may optionally want to do this if you need
            ' to ensure that the thread isn't referenced after the object is Disposed.
        End Sub

        Sub New(ByVal BranchNumber As String)
            _brNo = BranchNumber
        End Sub

        ''' <summary>
        ''' Starts a new thread on each call and replaces the stored reference. GetFileInfo disables
        ''' DmsButton1 until a result arrives, so a second fetch normally starts only after the
        ''' first one has returned.
        ''' </summary>
        Public Sub GetData()
            _mainThread = New System.Threading.Thread(AddressOf RunReport)
            _mainThread.Start()
        End Sub

        ''' <summary>
        ''' Puts the branch number at position (1,0,0) of "args", passes "args" to CallProg, and
        ''' keeps the reply as "info". On any exception it only writes a diagnostic and DataReceived
        ''' is not raised, so the form stays in its waiting state.
        ''' </summary>
        Private Sub RunReport()
            Dim dms As New clsDmsData
            Try
                dms.CreateRecordOnly("args")
                dms.CreateRecordOnly("info")
                dms.data("args", 1, 0, 0) = _brNo
                dms.record("info") = dms.CallProg("WIN.EDYN.DATA", dms.record("args"))
                RaiseEvent DataReceived(dms.record("info").StringVal)
            Catch ex As Exception
                WriteDiagnostics("frmEdynamixExport_RunReport - Error: " & ex.Message)
            Finally
                ' This clsDmsData is local to the worker thread and separate from the form's dms,
                ' so it is disposed here whatever the outcome.
                dms.Dispose()
            End Try
        End Sub

#End Region

    End Class

#End Region

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private _baseDir As String = String.Empty

    ''' <summary>
    ''' WithEvents lets the Handles clause on _data_DataReceived bind to this field. It is created
    ''' once in Load and disposed in Closing.
    ''' </summary>
    Private WithEvents _data As DataReturn

#Region "Form Methods"

    Private Sub frmEdynamixExport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            ' Must be created before GetFileInfo, which calls _data.GetData.
            _data = New DataReturn(dmsuser.BranchNo)
            GetFileInfo()
        Catch ex As Exception
            WriteDiagnostics("frmEdynamixExport_frmEdynamixExport_Load - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Builds three columns and right-aligns the two numeric ones.
    ''' </summary>
    Private Sub SetColumns()
        Try
            With DmsTable1
                .ClearTable()
                .ColHeaderDesc(1) = "Type"
                .ColHeaderDesc(2) = "No of Records"
                .ColHeaderDesc(3) = "Size (KB)"
                .ColJustification(2) = HorizontalAlignment.Right
                .ColJustification(3) = HorizontalAlignment.Right
            End With
        Catch ex As Exception
            WriteDiagnostics("frmEdynamixExport_SetColumns - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Resets the view, disables both action buttons and shows the wait cursor; only
    ''' _data_DataReceived restores them.
    ''' </summary>
    Private Sub GetFileInfo()
        Try
            txtXml.Text = String.Empty
            lvwExported.Items.Clear()
            lblAsAt.Text = "Selecting Data..."
            DmsButton2.Enabled = False
            DmsButton1.Enabled = False
            Me.Cursor = Cursors.WaitCursor
            dms.CreateRecordOnly("info")
            SetColumns()
            With dms
                ' Returns at once; rows arrive later through DataReceived.
                _data.GetData()
            End With
        Catch ex As Exception
            WriteDiagnostics("frmEdynamixExport_GetFileInfo - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub _data_DataReceived(ByVal DataString As String) Handles _data.DataReceived
        Try
            ' A call from the worker re-posts itself to the UI thread with BeginInvoke and
            ' returns. On that second pass InvokeRequired is False, so the body runs on the UI
            ' thread.
            If Me.InvokeRequired Then
                Me.BeginInvoke(New Action(Of String)(AddressOf _data_DataReceived), DataString)
                Return
            End If
            Me.Cursor = Cursors.Default
            lblAsAt.Text = DateTime.Now.ToShortTimeString & " - " & DateTime.Now.ToShortDateString
            ' Kept in the form's dms so that SaveFiles later reads the same fields.
            dms.record("info").StringVal = DataString
            ' Each value position x of field 1 is one file. Field 1 is the type, field 2 the
            ' record count and field 4 the size; field 3, the stored location, is used only by
            ' SaveFiles. For example, three values in field 1 give three rows.
            Dim Recs As Integer = dms.Dcount("info", 1)
            For x As Integer = 1 To Recs
                Dim ColOne As String = dms.data("info", 1, x)
                Dim ColTwo As String = dms.data("info", 2, x)
                Dim ColThree As String = dms.data("info", 4, x)
                DmsTable1.AddRow(New String() {ColOne, ColTwo, ColThree}, False, False)
            Next
            ' Save is enabled only when at least one row came back.
            DmsButton2.Enabled = dms.Dcount("info", 1) > 0
            DmsButton1.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("frmEdynamixExport__data_DataReceived - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub SaveFiles()
        Try
            lvwExported.Items.Clear()
            Dim Recs As Integer = dms.Dcount("info", 1)
            If Recs > 0 Then
                With dms
                    FolderBrowserDialog1.SelectedPath = Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory
                    FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.MyComputer
                    FolderBrowserDialog1.ShowNewFolderButton = True
                    If FolderBrowserDialog1.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                        dms.PleaseWait("Saving Files...")
                        ' The trailing backslash lets the file names be appended directly.
                        Dim BaseDir As String = FolderBrowserDialog1.SelectedPath & "\"
                        For x As Integer = 1 To Recs
                            ' For example, a type of "Parts Stock" gives "Parts_Stock.xml". Two
                            ' rows with the same type write to the same file, and the later one
                            ' wins.
                            Dim File As String = .data("info", 1, x).Replace(" ", "_") & ".xml"
                            Dim FileLocation As String = .data("info", 3, x)
                            Dim Bytes() As Byte = .ReadFile(FileLocation)
                            ' An empty read skips the write.
                            If Bytes.Length > 0 Then
                                SaveFile(BaseDir & File, Bytes)
                            End If
                            ' A row is listed whenever the file exists, so a file left by an
                            ' earlier save also appears even if nothing was written this time.
                            If System.IO.File.Exists(BaseDir & File) Then
                                Dim fd As System.IO.FileInfo = New System.IO.FileInfo(BaseDir & File)
                                Dim lvi As New ListViewItem
                                lvi.Text = BaseDir & File
                                lvi.SubItems.Add(fd.CreationTime.ToShortDateString & " - " & fd.CreationTime.ToShortTimeString)
                                lvi.SubItems.Add(dms.data("info", 2, x))
                                lvi.SubItems.Add(dms.data("info", 4, x))
                                lvi.Tag = BaseDir & File
                                lvwExported.Items.Add(lvi)
                            End If
                        Next
                        dms.PleaseWaitClear()
                        ' Set only after the dialog returns OK; DmsButton4 opens this folder.
                        _baseDir = BaseDir
                    End If
                End With
            End If
        Catch ex As Exception
            WriteDiagnostics("frmEdynamixExport_SaveFiles - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' FileMode.Create truncates any existing file. If writing fails after the stream opened, the
    ''' partial file is deleted. If opening itself failed, the file is left as it was.
    ''' </summary>
    Private Sub SaveFile(ByVal FilePath As String, ByVal Bytes() As Byte)
        Dim opened As Boolean = False
        Try
            Using fs As New System.IO.FileStream(FilePath, IO.FileMode.Create)
                opened = True
                fs.Write(Bytes, 0, Bytes.Length)
            End Using
        Catch ex As Exception
            WriteDiagnostics("frmEdynamixExport_SaveFile - Error: " & ex.Message)
            If opened Then
                Try
                    If System.IO.File.Exists(FilePath) Then System.IO.File.Delete(FilePath)
                Catch exDel As Exception
                    WriteDiagnostics("frmEdynamixExport_SaveFile - Error: " & exDel.Message)
                End Try
            End If
        End Try
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try
            GetFileInfo()
        Catch ex As Exception
            WriteDiagnostics("frmEdynamixExport_DmsButton1_Click - Error: " & ex.Message)
        End Try
    End Sub


    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click
        ' SaveFiles catches and logs its own errors.
        SaveFiles()
    End Sub

    Private Sub DmsButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton3.Click
        Me.Close()
    End Sub

    Private Sub frmEdynamixExport_Closing(ByVal sender As Object, ByVal e As CancelEventArgs) Handles Me.Closing
        ' Aborts a fetch still in progress so that no result arrives after closing.
        _data.Dispose()
    End Sub

    ''' <summary>
    ''' Loads the whole file into txtXml. The wait message is cleared in Finally even when the read
    ''' fails.
    ''' </summary>
    Private Sub ReadText(ByVal FilePath As String)
        Try
            txtXml.Text = String.Empty
            dms.PleaseWait("Reading data file...")
            Using StreamReader As New System.IO.StreamReader(FilePath)
                txtXml.Text = StreamReader.ReadToEnd()
            End Using
        Catch ex As Exception
            WriteDiagnostics("frmEdynamixExport_ReadText - Error: " & ex.Message)
        Finally
            dms.PleaseWaitClear()
        End Try
    End Sub

#End Region

    Private Sub lvwExported_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvwExported.SelectedIndexChanged
        Try
            ' When the selection is cleared, SelectedItems is empty, so indexing throws and the
            ' Catch only logs it.
            ReadText(CStr(lvwExported.SelectedItems(0).Tag))
        Catch ex As Exception
            WriteDiagnostics("frmEdynamixExport_lvwExported_SelectedIndexChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsButton4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DmsButton4.Click
        Try
            ' _baseDir is set only by a completed SaveFiles. Process.Start on a folder path opens
            ' that folder in the shell.
            If System.IO.Directory.Exists(_baseDir) Then
                System.Diagnostics.Process.Start(_baseDir)
            End If
        Catch ex As Exception
            WriteDiagnostics("frmEdynamixExport_DmsButton4_Click - Error: " & ex.Message)
        End Try
    End Sub
End Class
