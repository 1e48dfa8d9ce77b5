' Shows a diagnostics window that writes lines into the txtDiag text box, and its buttons run
' checks against the server and the local machine. ShowMsg is the shared output path and adds a
' time stamp to each line. The server routines in the DBDiag and SpeedTest area append to txtDiag
' directly, without a time stamp. Each server check creates named clsDmsData records, fills fields
' by position, passes one record to CallProg, stores the reply in another record, and reads the
' reply back by position. The shared tb and threads fields let other code reach the text box and
' supply threads to count.
Imports Navigator.Core.Common

Public Class DmsDiagnostics
    ''' <summary>
    ''' Shared, so code holding no form reference can write to the most recently constructed form's
    ''' text box; it is set in the constructor.
    ''' </summary>
    Public Shared tb As TextBox
    Public Shared threads As Collection
    Public mainThread As System.Threading.Thread
    Dim _testString As System.Text.StringBuilder
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        tb = txtDiag
    End Sub


    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        txtDiag.Text = String.Empty
    End Sub

    Private Sub LogError(ByVal Msg As String)

    End Sub

    ''' <summary>
    ''' Lines are joined with a newline only when text already exists, so the box never starts with
    ''' a blank line. The time follows the current culture's short time format, for example "14:05:
    ''' Connected".
    ''' </summary>
    Public Sub ShowMsg(ByVal Msg As String)

        Try


            Msg = DateTime.Now().ToShortTimeString & ": " & Msg
            If txtDiag.Text.Length > 0 Then
                Msg = ControlChars.NewLine & Msg
            End If
            txtDiag.AppendText(Msg)

            ' Moving the caret to the end and scrolling keeps the newest line in view after each
            ' append.
            txtDiag.SelectionStart = txtDiag.Text.Length
            txtDiag.ScrollToCaret()

        Catch ex As Exception
            LogError("DmsDiagnostics_ShowMsg - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnVer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVer.Click

        Try

            Dim dtaAccess As New clsDmsData
            Dim startTime As DateTime = Date.Now
            dtaAccess.CreateRecordOnly("version")
            dtaAccess.CreateRecordOnly("empty")

            ' The reply from the server is copied into the "version" record and then read by field
            ' position. The second call overwrites it, so positions 1 to 15 below refer only to
            ' the second reply.
            dtaAccess.set_record("version", dtaAccess.CallProg("WIN.VERSION", dtaAccess.get_record("empty")))
            Me.ShowMsg("Navigator DB Version=" & dtaAccess.get_data("version", 1, 0, 0))

            dtaAccess.set_record("version", dtaAccess.CallProg("WIN.JBASE.SYSTEM", dtaAccess.get_record("empty")))
            Me.ShowMsg("Term Type           : " & dtaAccess.get_data("version", 1, 0, 0))
            Me.ShowMsg("QM Version          : " & dtaAccess.get_data("version", 12, 0, 0))
            Me.ShowMsg("QM Directory        : " & dtaAccess.get_data("version", 8, 0, 0))
            Me.ShowMsg("Licence             : " & dtaAccess.get_data("version", 7, 0, 0))
            Me.ShowMsg("User Number         : " & dtaAccess.get_data("version", 6, 0, 0))
            Me.ShowMsg("Session Time (ms)   : " & dtaAccess.get_data("version", 2, 0, 0))
            Me.ShowMsg("Server Time (int)   : " & dtaAccess.get_data("version", 3, 0, 0))
            Me.ShowMsg("Server Time         : " & dtaAccess.get_data("version", 5, 0, 0))
            Me.ShowMsg("Telnet IP           : " & dtaAccess.get_data("version", 9, 0, 0))
            Me.ShowMsg("Socket IP           : " & dtaAccess.get_data("version", 4, 0, 0))
            Me.ShowMsg("Platform Type       : " & dtaAccess.get_data("version", 10, 0, 0))
            Me.ShowMsg("Platform Name       : " & dtaAccess.get_data("version", 11, 0, 0))
            Me.ShowMsg("System ID           : " & dtaAccess.get_data("version", 13, 0, 0))
            Me.ShowMsg("Login Time (epoch)  : " & dtaAccess.get_data("version", 14, 0, 0))
            Me.ShowMsg("Licence Text (site) : " & dtaAccess.get_data("version", 15, 0, 0))

            ' The timing starts before the first call and ends after the last ShowMsg, so it
            ' includes both server calls and all the text box updates.
            Dim elapsed As Integer = CInt(Date.Now.Subtract(startTime).TotalMilliseconds)
            Me.ShowMsg("RPC Response Time=" & elapsed & "ms")


        Catch ex As Exception
            LogError("DmsDiagnostics_btnVer_Click - Error: " & ex.Message)
        End Try


    End Sub

    Private Sub btnServ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServ.Click

        Try

            ' Only the first line of the INI file is read and shown. If the file is empty,
            ' ReadLine returns Nothing, and & turns that into an empty location.
            Dim strIniPathFileMain As String = Helpers.FolderHelper.IniFileLocation
            If (System.IO.File.Exists(strIniPathFileMain)) Then
                Dim srReader As System.IO.StreamReader = New System.IO.StreamReader(strIniPathFileMain)
                Dim strPath As String = srReader.ReadLine
                srReader.Close()
                Me.ShowMsg("Server Location = " & strPath)
            Else
                Me.ShowMsg("Server Location Unknown")
            End If

        Catch ex As Exception
            LogError("DmsDiagnostics_btnServ_Click - Error: " & ex.Message)
        End Try


    End Sub


    Private Sub DmsDiagnostics_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.Left = 10
            Me.Top = 500

            Me.saveDlg.InitialDirectory = Helpers.FolderHelper.TempLogDirectory
            ' The integer part of ToOADate is the day number, so every save on the same day
            ' proposes the same name. The directory is joined to the name without a separator, so
            ' it must end with one.
            Me.saveDlg.FileName = Me.saveDlg.InitialDirectory & "NavigatorDiagnostics_" & DateTime.Now.ToOADate.ToString.Split(CChar("."))(0) & ".log"
            Me._testString = New System.Text.StringBuilder
            For i As Integer = 1 To 1024 * 1024
                _testString.Append("X")
            Next
        Catch ex As Exception
            LogError("DmsDiagnostics_DmsDiagnostics_Load - Error: " & ex.Message)
        End Try
    End Sub

#Region " Save File Method "

    Private Sub saveDlg_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles saveDlg.FileOk

        Try

            ' StreamWriter replaces any existing file. The "Log saved" line is added after the
            ' write, so it is not in the saved file.
            Dim sw As System.IO.StreamWriter = New System.IO.StreamWriter(Me.saveDlg.FileName)
            sw.Write(txtDiag.Text)
            sw.Close()

            Me.ShowMsg("Log saved to: " & Me.saveDlg.FileName)

        Catch ex As Exception
            LogError("DmsDiagnostics_saveDlg_FileOk - Error: " & ex.Message)
        End Try

    End Sub

#End Region

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.saveDlg.ShowDialog()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Try

            ' The main thread counts first, then each live thread in the shared collection. For
            ' example, a live main thread plus two of three live workers gives "3 threads active".
            Dim iActiveThreads As Integer = 0
            If Not IsNothing(mainThread) Then
                If mainThread.IsAlive Then
                    iActiveThreads = 1
                    Me.ShowMsg("** Active Thread: " & mainThread.Name)
                End If
            End If

            If Not IsNothing(threads) Then
                For Each oThread As System.Threading.Thread In threads
                    If oThread.IsAlive Then
                        Me.ShowMsg("** Active Thread: " & oThread.Name)
                        iActiveThreads = iActiveThreads + 1
                    End If
                Next
            End If

            If iActiveThreads < 1 Then
                Me.ShowMsg("No threads active")
            ElseIf iActiveThreads = 1 Then
                Me.ShowMsg("One thread active")
            Else
                Me.ShowMsg(iActiveThreads & " threads active")
            End If


        Catch ex As Exception
            LogError("DmsDiagnostics_Button3_Click - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Try

            ' The box is prefilled with "WIN.", so accepting it unchanged sends that text. Cancel
            ' returns an empty string, and the Length check then skips the call.
            Dim sProg As String = InputBox("Please enter RPC name", "Server RPC Diagnostics", "WIN.").ToUpper
            If sProg.Length > 0 Then
                DBDiag(sProg)
            End If

        Catch ex As Exception
            LogError("DmsDiagnostics_Button4_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DBDiag(ByVal Prog As String)

        Try

            If Prog.Length > 0 Then
                Dim dtaAccess As New clsDmsData
                dtaAccess.CreateRecordOnly("diag")
                dtaAccess.CreateRecordOnly("res")
                ' Field 1 carries the program name to WIN.GET.SERVER.DIAGNOSTICS.
                dtaAccess.set_data("diag", 1, 0, 0, Prog)
                dtaAccess.set_record("res", dtaAccess.CallProg("WIN.GET.SERVER.DIAGNOSTICS", dtaAccess.get_record("diag")))
                Dim vals() As String = dtaAccess.get_record("res").StringVal.Split(CChar(clsDmsData.AM))
                Me.ShowMsg("*** Server Diagnostics for " & Prog & " *******************************************")
                Dim sVal As String
                Dim i As Integer


                ' Entries are shown from last to first. Each entry must contain "^": one without
                ' it throws on index 1, and the Catch then skips the remaining entries and the end
                ' banner.
                For i = vals.Length - 1 To 0 Step -1
                    sVal = vals(i)
                    txtDiag.AppendText(vbCrLf & "      " & sVal.Split(CChar("^"))(0) & " - " & sVal.Split(CChar("^"))(1))
                Next
                Me.ShowMsg("*** End of server diagnostics *******************************************")


            End If

        Catch ex As Exception
            LogError("DmsDiagnostics_DBDiag - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        Dim dtaAccess As New clsDmsData()
        Try

            dtaAccess.CreateRecordOnly("diag")
            dtaAccess.CreateRecordOnly("res")
            dtaAccess.set_data("diag", 1, 0, 0, "")
            ' Field 1 is sent empty, and the first three reply entries are shown. A reply with
            ' fewer entries throws at the missing index, but the lines already appended stay.
            dtaAccess.set_record("res", dtaAccess.CallProg("WIN.SERVER.DATETIME.STAMP", dtaAccess.get_record("diag")))
            Dim vals() As String = dtaAccess.get_record("res").StringVal.Split(CChar(clsDmsData.AM))
            txtDiag.AppendText(vbCrLf & "> " & vals(0))
            txtDiag.AppendText(vbCrLf & "> " & vals(1))
            txtDiag.AppendText(vbCrLf & "> " & vals(2))

        Catch ex As Exception
            LogError("DmsDiagnostics_Button5_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.SpeedTest()
    End Sub

    Private Sub SpeedTest()
        Try
            Dim startTime As DateTime = DateTime.Now
            Dim dtaAccess As New clsDmsData()
            Dim speed As New System.Text.StringBuilder
            dtaAccess.CreateRecordOnly("speed")
            dtaAccess.CreateRecordOnly("res")
            dtaAccess.CreateRecordOnly("info")

            txtDiag.AppendText(vbCrLf & "> Initiating Server Speed Test 1 [10Kb Payload out]...")
            For ii As Integer = 1 To 1024 : speed.Append("X") : Next
            ' Field 1 holds a name made from "WIN.SPEED.TEST." and the day number. Fields 2 to 11
            ' each hold the same 1024 characters, so ten fields carry about 10KB.
            dtaAccess.set_data("speed", 1, 0, 0, "WIN.SPEED.TEST." & DateTime.Now.ToOADate.ToString.Split(CChar("."))(0))
            For i As Integer = 2 To 11
                dtaAccess.set_data("speed", i, 0, 0, speed.ToString)
            Next
            dtaAccess.set_record("res", dtaAccess.CallProg("WIN.SPEED.TEST", dtaAccess.get_record("speed")))
            ' The diagnostics for the test name are fetched and printed inside the timed span, so
            ' duration includes that second round trip and its display.
            Me.DBDiag(dtaAccess.get_data("speed", 1, 0, 0))
            Dim duration As TimeSpan = DateTime.Now.Subtract(startTime)
            ' The "0000" format rounds and pads, so 245.6 ms prints as "0246".
            txtDiag.AppendText(vbCrLf & "< End of Speed Test 1 (Total 30KB data block roundtrip " & duration.TotalMilliseconds.ToString("0000") & "ms)")

            dtaAccess.CreateRecordOnly("speed2")
            speed = New System.Text.StringBuilder
            txtDiag.AppendText(vbCrLf & "> Initiating Server Speed Test 2...")

            For ii As Integer = 1 To 1024
                speed.Append("X")
            Next
            ' The clock is reset here, so only the four WIN.BLOCK.SPEED.TEST calls below are
            ' timed. Building the string and the first test are left out.
            startTime = DateTime.Now
            For i As Integer = 1 To 4
                dtaAccess.set_data("speed2", 1, 0, 0, speed.ToString)
                dtaAccess.set_record("res", dtaAccess.CallProg("WIN.BLOCK.SPEED.TEST", dtaAccess.get_record("speed2")))
            Next
            duration = DateTime.Now.Subtract(startTime)
            Dim millisecs As Integer = CInt(duration.TotalMilliseconds)
            ' The / operator gives a Double, so a duration that rounds to 0 ms produces Infinity
            ' rather than an exception.
            Dim secs As Double = 1 / millisecs
            Dim msgsInOneSecond As Double = 1024 * 4 * secs * 1000

            txtDiag.AppendText(vbCrLf & "> data blocks of 1KB travel at " & msgsInOneSecond / 1024 & " KB/s")

        Catch ex As Exception
            LogError("DmsDiagnostics_SpeedTest - Error: " & ex.Message)
        End Try


    End Sub


End Class
