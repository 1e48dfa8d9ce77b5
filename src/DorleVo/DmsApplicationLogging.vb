''' <summary>
''' Reads a logging config file from a temp-log folder to decide whether diagnostic logging is on,
''' where the daily log files go and how many days they are kept, and then appends lines to one file
''' per day. The constructor calls GetXmlDoc and GetXmlNodes to load the config, then AssignConfigs
''' to fill the fields, then DeleteOldLogs to prune old files. Public writes pass through WriteLog,
''' which checks _active, opens today's file in append mode and writes a banner when the file is
''' new. _active, _logDir, _maxLogDays and _logfileName are the state these steps share.
''' CurrentLogFileSize reports today's file size in KB, MB or GB. Exceptions are caught and either
''' passed to LogError or dropped.
''' </summary>
Public Class DmsApplicationLogging

    ''' <summary>
    ''' Gates every write and the size report; it is set from the WRITELOGFILE node, cleared when
    ''' the log folder cannot be created, and reset to False at the end of the constructor.
    ''' </summary>
    Private _active As Boolean
    Private _logFolder As String = String.Empty
    Private _cfgName As String = "navigator.config"
    Private _cfgDir As String = String.Empty
    Private _cfgPath As String = String.Empty
    Private _logDir As String = String.Empty
    ''' <summary>
    ''' Holds a day count as text: the Integer 0 initialiser becomes "0", and DeleteOldLogs treats
    ''' that as "do not prune" when no MAXLOGDAYS node is read.
    ''' </summary>
    Private _maxLogDays As String = 0
    Private _serverLocation As String = String.Empty
    ''' <summary>
    ''' Today's file name, refreshed by AssignConfigs and by every WriteLog call; logfilePath joins
    ''' it to _logDir.
    ''' </summary>
    Private _logfileName As String = String.Empty


    Public Sub New()
        Try
            _cfgDir = Navigator.Core.Common.Helpers.FolderHelper.TempLogDirectory
            _cfgPath = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(_cfgDir, _cfgName)

            ' Without the config file nothing is loaded: _logDir stays empty, _maxLogDays stays
            ' "0" and no cleanup runs.
            If System.IO.File.Exists(_cfgPath) Then
                Dim XmlNodes As Xml.XmlNodeList = GetXmlNodes()
                AssignConfigs(XmlNodes)
                ' Cleanup runs after AssignConfigs because it needs _logDir and _maxLogDays, and
                ' before the reset below, so _active still holds the configured value and delete
                ' failures can be written to the log.
                DeleteOldLogs()
            End If
        Catch ex As Exception
            ' LogError has an empty body, so a failure here leaves in place whatever fields
            ' AssignConfigs had already set.
            LogError("DmsApplicationLogging_New - Error: " & ex.Message)
        End Try
        '------------------------------------------------------------------------------------
        'This is in here to preset the NavLogFileSize check to off.
        '   If NavLogFileSize is called before Active property is checked, 
        '   then the property setting will remain highlighted on the
        '   NavigatorLogging screen to set to 'true'.  If NavLogFileSize is 
        '   called when this property is set to 'false' then the NavigatorLogging
        '   screen will be forced to default to false.
        '------------------------------------------------------------------------------------
        _active = False
    End Sub

    ''' <summary>
    ''' Reports today's log size scaled to KB, MB or GB by repeated division by 1024; a zero result
    ''' in bytes means the file is empty or missing, or logging is off.
    ''' </summary>
    Public Function CurrentLogFileSize() As NavLogFileSize

        Dim ResStr As String
        Dim TodayDate As Date
        Dim LogFileName As String
        Dim LogPath As String
        Dim FSize As Long = 0
        Dim MBVal As Double = 0
        Dim KBVal As Double = 0
        Dim ByteVal As Double = 0
        Dim Result As New NavLogFileSize(0, NavLogFileSizeUnits.bytes)

        Try
            If _active Then
                TodayDate = Date.Now
                ' ToOADate counts days from 30 December 1899, with the time of day as a fraction.
                ' Flooring keeps only the day number, so all writes on one calendar day share a
                ' file; for example, OA date 45000.75 gives Navigator_45000.log.
                Dim LD As Long = CLng(Math.Floor(TodayDate.ToOADate()))
                LogFileName = "Navigator_" & LD.ToString & ".log"
                ' After AssignConfigs, _logDir ends with a backslash, so plain concatenation forms
                ' the path.
                LogPath = _logDir & LogFileName

                If System.IO.File.Exists(LogPath) Then
                    '----------------------------------------------------------------------------------------
                    'If File Exists
                    '----------------------------------------------------------------------------------------
                    Dim FI As New System.IO.FileInfo(_logDir & LogFileName)
                    FSize = FI.Length
                    FI = Nothing

                    ' Any non-empty file is reported in KB or above, so 512 bytes gives 0.5 KB
                    ' rather than a byte count.
                    If FSize > 0 Then
                        '------------------------------------------------------------------------------------
                        'Convert FSize to KB
                        '------------------------------------------------------------------------------------
                        KBVal = FSize / 1024

                        ' The test is strictly greater: 1,048,576 bytes is exactly 1024 KB and
                        ' stays in KB, while 1,572,864 bytes gives 1536 KB and becomes 1.5 MB.
                        If KBVal > 1024 Then
                            '----------------------------------------------------------------------------
                            'Convert to MB
                            '----------------------------------------------------------------------------
                            MBVal = KBVal / 1024

                            If MBVal > 1024 Then
                                '------------------------------------------------------------------------
                                'Convert to GB
                                '------------------------------------------------------------------------
                                Dim GBVal As Double = MBVal / 1024
                                Result = New NavLogFileSize(GBVal, NavLogFileSizeUnits.GB)
                            Else
                                Result = New NavLogFileSize(MBVal, NavLogFileSizeUnits.MB)
                            End If
                        Else
                            Result = New NavLogFileSize(KBVal, NavLogFileSizeUnits.KB)
                        End If
                    Else
                        Result = New NavLogFileSize(0, NavLogFileSizeUnits.bytes)
                    End If
                End If
            End If

            Return Result

        Catch ex As Exception
            LogError("DmsApplicationLogging_CurrentLogFileSize - Error: " & ex.Message)
            ' Nothing for a structure is its default value, so callers get 0 with unit bytes, the
            ' same as when logging is off.
            Return Nothing
        End Try

    End Function

    Public Enum NavLogFileSizeUnits
        bytes
        KB
        MB
        GB
    End Enum

    ''' <summary>
    ''' Immutable pair of a size and its unit, set only through the constructor.
    ''' </summary>
    Public Structure NavLogFileSize
        Private _value As Double
        Private _unit As NavLogFileSizeUnits

        Public Sub New(ByVal Value As Double, Unit As NavLogFileSizeUnits)
            _value = Value
            _unit = Unit
        End Sub

        Public ReadOnly Property value As Double
            Get
                Return _value
            End Get
        End Property

        Public ReadOnly Property unit As NavLogFileSizeUnits
            Get
                Return _unit
            End Get
        End Property

        Public ReadOnly Property unitDescription As String
            Get
                Select Case _unit
                    Case NavLogFileSizeUnits.bytes
                        Return "bytes"
                    Case NavLogFileSizeUnits.KB
                        Return "KB"
                    Case NavLogFileSizeUnits.MB
                        Return "MB"
                    ' Any unit other than the first three, including an undefined enum value,
                    ' reads as GB.
                    Case Else
                        Return "GB"
                End Select
            End Get
        End Property
    End Structure

    ''' <summary>
    ''' Empty body: every message routed here is discarded, so the errors this class catches produce
    ''' no output.
    ''' </summary>
    Private Sub LogError(ByVal Msg As String)

    End Sub

    Public Sub WriteLogEntry(ByVal Text As String)
        Try
            ' WriteLog checks _active again, so this outer check only saves the call.
            If _active Then
                WriteLog(Text)
            End If
        Catch ex As Exception
            LogError("DmsApplicationLogging_WriteLogEntry - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub WriteLogHorizontalLine()
        Try

            ' WriteLogDivide rechecks _active itself; the empty Catch keeps any failure from
            ' reaching the caller.
            If _active Then WriteLogDivide()

        Catch

        End Try
    End Sub

    Public ReadOnly Property active() As Boolean
        Get
            Return _active
        End Get
    End Property

    '----------------------------------------------------------------------------------------------------------

    Public ReadOnly Property configFolder() As String
        Get
            Return _cfgDir
        End Get
    End Property

    Public ReadOnly Property configFileName() As String
        Get
            Return _cfgName
        End Get
    End Property

    Public ReadOnly Property configFullFilePath() As String
        Get
            Return _cfgPath
        End Get
    End Property

    Public ReadOnly Property logFolder() As String
        Get
            Return _logDir
        End Get
    End Property

    ''' <summary>
    ''' CInt parses the stored text. Once the MAXLOGDAYS node is read, AssignConfigs keeps the value
    ''' in 1..28; otherwise it is 0.
    ''' </summary>
    Public ReadOnly Property maxLogDays() As Integer
        Get
            Return CInt(_maxLogDays)
        End Get
    End Property

    ''' <summary>
    ''' Reads the ini file afresh on every access instead of returning the cached _serverLocation,
    ''' so the two can differ when the config names a server.
    ''' </summary>
    Public ReadOnly Property serverLocation() As String
        Get
            Return ServerAddress()
        End Get
    End Property

    Public ReadOnly Property logfilePath() As String
        Get
            Return _logDir & _logfileName
        End Get
    End Property

    ''' <summary>
    ''' Returns the children of the document's second top-level node, so the config is expected to
    ''' start with an XML declaration followed by the root element. Any failure, including a
    ''' document with fewer nodes, gives Nothing.
    ''' </summary>
    Private Function GetXmlNodes() As Xml.XmlNodeList

        Try
            Dim X As System.Xml.XmlDocument = GetXmlDoc()
            If Not IsNothing(X) Then
                Return X.ChildNodes(1).ChildNodes
            Else
                Return Nothing
            End If
        Catch ex As Exception
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Returns an empty, unloaded document rather than Nothing when the folder or file is absent or
    ''' loading fails. GetXmlNodes then fails on the missing child node and returns Nothing.
    ''' </summary>
    Private Function GetXmlDoc() As Xml.XmlDocument

        Dim X As New Xml.XmlDocument
        Dim ConfigPath As String = _cfgPath

        Try
            If System.IO.Directory.Exists(_cfgDir) Then
                If System.IO.File.Exists(ConfigPath) Then
                    X.Load(ConfigPath)
                End If
            End If
        Catch

        End Try
        Return X

    End Function

    ''' <summary>
    ''' Applies the config nodes to the fields in document order, so a later node with the same name
    ''' overwrites an earlier one. Vals must not be Nothing; otherwise the loop throws into the
    ''' constructor's Catch and cleanup is skipped.
    ''' </summary>
    Private Sub AssignConfigs(ByVal Vals As Xml.XmlNodeList)

        Dim TodayDate As Date
        Dim LD As Long
        Dim LogFileName As String

        Try
            TodayDate = Date.Now
            LD = CLng(Math.Floor(TodayDate.ToOADate()))
            LogFileName = "Navigator_" & LD.ToString & ".log"
            _logfileName = LogFileName
        Catch
            '----------------
            'Do Nothing
            '----------------
        End Try


        For Each N In Vals

            Dim XN As Xml.XmlNode = CType(N, Xml.XmlNode)

            If XN.Name.ToUpper.Equals("WRITELOGFILE") Then
                ' Only the text TRUE, in any letter case, turns logging on; any other text, such
                ' as 1 or yes, turns it off.
                _active = XN.InnerText.ToUpper.Equals("TRUE")
            End If

            If XN.Name.ToUpper.Equals("MAXLOGDAYS") Then
                Try
                    _maxLogDays = CInt(XN.InnerText)
                    ' Values outside 1..28 fall back to 28, so 0 or 40 become 28; text that is not
                    ' a number is caught below with the same result.
                    If CDbl(_maxLogDays) < 1 Or CDbl(_maxLogDays) > 28 Then
                        _maxLogDays = 28
                    End If
                Catch
                    _maxLogDays = 28
                End Try
            End If

            If XN.Name.ToUpper.Equals("LOGDIRECTORY") Then
                _logDir = XN.InnerText
                ' A leading backslash marks a path relative to the config folder. With _cfgDir
                ' C:\Temp\ and text \Logs, the joined C:\Temp\\Logs collapses to C:\Temp\Logs, and
                ' the next line adds the trailing backslash.
                If _logDir.StartsWith("\") Then
                    _logDir = _cfgDir & _logDir
                    _logDir = _logDir.Replace("\\", "\")
                End If
                If Not _logDir.EndsWith("\") Then _logDir &= "\"
            End If

            If XN.Name.ToUpper.Equals("SERVERLOCATION") Then
                _serverLocation = XN.InnerText
            End If

            ' Runs for every node, so the ini file supplies the value until a SERVERLOCATION node
            ' is met; a later SERVERLOCATION node still overwrites it.
            If _serverLocation.Equals(String.Empty) Then
                _serverLocation = ServerAddress()
            End If

        Next

        ' The folder is created only when logging is on. If creation throws, or the folder still
        ' does not exist afterwards, logging is switched off so that no writes are attempted.
        If _active And _logDir.Length > 0 Then

            Try
                If Not System.IO.Directory.Exists(_logDir) Then
                    System.IO.Directory.CreateDirectory(_logDir)
                    _active = System.IO.Directory.Exists(_logDir)
                End If
            Catch
                _active = False
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Deletes every *.log file in the log folder, not only this class's daily files, whose
    ''' creation time is at least _maxLogDays days before now.
    ''' </summary>
    Private Sub DeleteOldLogs()

        Dim Files() As String
        Dim DateCheck As Date
        Dim ErrList As New System.Text.StringBuilder

        Try
            ' A day count below 1, such as the 0 left when no MAXLOGDAYS node was read, disables
            ' cleanup.
            If CDbl(_maxLogDays) < 1 Then Exit Sub
            Files = System.IO.Directory.GetFiles(_logDir, "*.log")
            ' With 7 days at 10:00, files created at or before 10:00 seven days earlier are
            ' removed.
            DateCheck = Date.Now.AddDays(CDbl(_maxLogDays) * -1)

            For Each F In Files
                Dim D As Date

                Try
                    D = System.IO.File.GetCreationTime(F)
                    If D <= DateCheck Then
                        System.IO.File.Delete(F)
                    End If

                Catch ex As Exception
                    ' Each file that could not be checked or deleted is recorded, with
                    ' clsDmsData.VM between entries, and the remaining files are still processed.
                    If ErrList.Length > 0 Then ErrList.Append(clsDmsData.VM)
                    ErrList.Append(F)
                End Try
            Next

        Catch
        End Try

        ' The failure summary goes to today's log only while logging is on.
        If ErrList.Length > 0 Then
            If _active Then
                Dim Msg As String
                Msg = "> Unable to delete old logfiles: " & ErrList.ToString
                WriteLog(Msg)
            End If
        End If

    End Sub

    '----------------------------------------------------------------------------------------

    Private Sub WriteLog(ByVal Msg As String)

        ' Stays empty unless today's file does not exist yet, so the banner is written once per
        ' file.
        Dim Header As String = String.Empty
        Dim IsNew As Boolean = False
        Dim Fn As String = _logDir

        Try
            If _active Then

                ' Recomputed on every write, so a session that runs past midnight rolls over to
                ' the next day's file.
                _logfileName = "Navigator_" & CLng(Math.Floor(Date.Now.ToOADate())).ToString & ".log"
                If Not System.IO.File.Exists(Fn & _logfileName) Then
                    Header = LogHeader()
                End If

                ' Opens in append mode, creating the file when it is missing and keeping any
                ' existing content.
                Dim OBJ As New System.IO.StreamWriter(Fn & _logfileName, True)

                If Header.Length > 0 Then OBJ.WriteLine(Header)

                ' Lines starting with ----, .... or // are written unchanged; every other line
                ' gets the short local time in front.
                If Msg.StartsWith("----") Then
                    '--------------------------------------------------------------------------------------
                    'Message is a Horizontal Divider, don't add Time Stamp
                    '--------------------------------------------------------------------------------------
                    OBJ.WriteLine(Msg)

                ElseIf Msg.StartsWith("....") Then
                    '--------------------------------------------------------------------------------------
                    'Message is a Result Entry, don't add TimeStamp
                    '--------------------------------------------------------------------------------------
                    OBJ.WriteLine(Msg)

                ElseIf Msg.StartsWith("//") Then
                    '--------------------------------------------------------------------------------------
                    'Message is RPC Diagostic Data, don't add TimeStamp
                    '--------------------------------------------------------------------------------------
                    OBJ.WriteLine(Msg)

                Else
                    Msg = Date.Now.ToShortTimeString & " " & Msg
                    OBJ.WriteLine(Msg)
                End If

                OBJ.Close()
                OBJ = Nothing

            End If

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' The dash line begins with ----, so WriteLog writes it without a time stamp.
    ''' </summary>
    Private Sub WriteLogDivide()

        If _active Then

            Try
                WriteLog("------------------------------------------------------------------------------------------------------------------------------------------------------------")

            Catch
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Fixed-width tags for log lines. LMarg starts with .... and RpcDiagLbl with //, which are the
    ''' prefixes WriteLog writes without a time stamp.
    ''' </summary>
    Private Function MethCommence() As String

        Return ": Commence Method   :"

    End Function

    Private Function RpcCommence() As String

        Return ": Commence RPC      :"

    End Function

    Private Function MethEnd() As String

        Return ": End Method        :"

    End Function

    Private Function ResultLbl() As String

        Return ": Result            :"

    End Function

    Private Function RpcDiagLbl() As String

        Return "// RPC DIAGNOSTICS"

    End Function

    Private Function LMarg() As String

        Return "........"

    End Function

    ''' <summary>
    ''' Builds the banner for a new daily file. The date is assembled as day/month/year from numeric
    ''' parts, so it does not follow the culture's date format, and it is followed by the current
    ''' user name and _serverLocation.
    ''' </summary>
    Private Function LogHeader() As String

        Dim D As Date = Date.Now
        Dim TimeStamp As String = String.Empty
        Dim Line1 As String = "************************************************************************************************************************************************************"
        Dim Line2 As String = "** "
        Dim DS As String

        DS = Line1 & vbNewLine & _
             Line2 & vbNewLine & _
             Line2 & "Navigator Application Diagnostic Log: " & D.Day.ToString("00") & "/" & D.Month.ToString("00") & "/" & D.Year.ToString("0000") & " " & Environment.UserName & " " & _serverLocation & vbNewLine & _
             Line2 & vbNewLine & _
             Line1 & vbNewLine

        Return DS

    End Function

    ''' <summary>
    ''' Returns the first line of the ini file located by FolderHelper, or an empty string when the
    ''' file is absent or cannot be read.
    ''' </summary>
    Private Function ServerAddress() As String
        Dim FileName As String
        Dim F As System.IO.StreamReader
        Dim V As String = String.Empty

        Try
            FileName = Navigator.Core.Common.Helpers.FolderHelper.IniFileLocation
            If System.IO.File.Exists(FileName) Then
                F = New System.IO.StreamReader(FileName)
                V = F.ReadLine
                F.Close()
            End If
        Catch

        End Try

        Return V

    End Function
    ''' <summary>
    ''' The current process working set in mebibytes, as text; for example, 157286400 bytes gives
    ''' 150. The division is floating point, so fractions can appear.
    ''' </summary>
    Public Shared Function ProcessMemory() As String

        Return (Diagnostics.Process.GetCurrentProcess().WorkingSet64 / 1048576).ToString()

    End Function

End Class
