#Region "Namespaces"

Imports System.ComponentModel
Imports System.IO
Imports System.Threading
Imports DevExpress.XtraSplashScreen
Imports Navigator.Core.Common
Imports Navigator.Core.Common.Helpers
Imports Navigator.Core.Common.Session_Management
Imports CefSharp
Imports CefSharp.OffScreen

#End Region

Public Class clsDmsData
    Implements IDisposable

#Region "fields, Modules And Properties"
    Private _splScreenManager As SplashScreenManager

    ''' <summary>
    ''' Three parallel lists, one per attribute: at each value position, attribute 1 holds a record
    ''' name, attribute 2 the file it was read from and attribute 3 its item id. Every registering
    ''' method first deletes that name's position from all three attributes and then appends at
    ''' DCount(1) + 1, so a name appears at most once and the three attributes stay aligned.
    ''' </summary>
    Private _filescontrol As New PrideRel.DynamicArray

    ''' <summary>
    ''' Filled once by GetOSType from the runtime constructor and only read afterwards, through
    ''' Is64BitOperatingSystem.
    ''' </summary>
    Private _is64BitOS As Boolean = False
    ''' <summary>
    ''' Shared path prefix that GetFilePath joins file-name suffixes onto.
    ''' </summary>
    Private Shared s_dirName As String

    ''' <summary>
    ''' Account name that LocalDirectory places inside its fixed folder path when _jRfs is False.
    ''' </summary>
    Private _accName As String

    Private _filePath As String

    ''' <summary>
    ''' Record arrays keyed by record name. jrcsAddRecord, jrcsrecord and the read methods add and
    ''' replace entries here, and the jrcsrecord getter creates an empty entry on demand for any
    ''' name it is asked for.
    ''' </summary>
    Private _records As New Collection
    ''' <summary>
    ''' Select lists keyed by the caller's list name. CreateSelectList fills it and ReadNext
    ''' consumes entries one item id at a time.
    ''' </summary>
    Private _selectlists As New Collection
    Private _filecount As Integer

    ''' <summary>
    ''' Backing field for NoEvents; while it is True, changes go into _DirtyRecords instead of
    ''' raising RefreshData.
    ''' </summary>
    Private _noEvents As Boolean = False
    ''' <summary>
    ''' Chooses between the account folder and the application data folder in LocalDirectory, and
    ''' between the two path shapes in GetFilePath.
    ''' </summary>
    Private _jRfs As Boolean = False

    Private _local As Boolean = False
    ''' <summary>
    ''' Switches ClearFile, ReturnSelectList and ReadNext between their s_files/select-list-object
    ''' branch and their server-call branch.
    ''' </summary>
    Private _isjRcs As Boolean

    Private _pleaseWait As Thread

    ''' <summary>
    ''' When set, DiagnosticMessage shows its text here as well as appending it to the log file.
    ''' </summary>
    Public NavDiag As DmsDiagnostics
    ''' <summary>
    ''' Once True, DiagnosticMessage does nothing more. It becomes True the first time a message
    ''' finds neither a log file nor a NavDiag.
    ''' </summary>
    Private _NoDiag As Boolean = False
    ''' <summary>
    ''' Cache for SessionId; it is filled from the global DMS user only while it is still empty.
    ''' </summary>
    Private _sessionid As String

    Private Const DebuggingLevel As Integer = 1

    ''' <summary>
    ''' When True, BuildDataSet reports a failing cell through the ErrorEncountered event instead of
    ''' a modal message box.
    ''' </summary>
    Public Property OperatingSilent As Boolean = False

    ''' <summary>
    ''' Names of records changed while NoEvents was on. The HashSet keeps one entry however many
    ''' times a record changes, and RefreshControls empties it before raising its single
    ''' RefreshData("").
    ''' </summary>
    Private _DirtyRecords As New HashSet(Of String)
    ''' <summary>
    ''' Files whose items createrecord and ReadRecordAsync may serve from, and store in, the local
    ''' cache folder. The file name is upper-cased before the lookup, so entries here must be upper
    ''' case.
    ''' </summary>
    Private _CacheFileList As New List(Of String) From {"STAFF", "DMS.TEXT"}

    Private Shared s_isJrcsOpen As Boolean = False
    ''' <summary>
    ''' Shared lookup that jrcsOpenFile reads by upper-cased, "]M"-joined file name.
    ''' </summary>
    Private Shared s_files As New Collection

    ''' <summary>
    ''' Design-time instances, such as those the forms designer creates, skip all setup, so no
    ''' session is needed to build one.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        If LicenseManager.UsageMode = LicenseUsageMode.Runtime Then
            ' The null-conditional chain gives Nothing when there is no session or no settings,
            ' and If treats that as False. Because _dmsServer is ReadOnly, the constructors are
            ' the only place it can be set, so an instance built before the settings ask for the
            ' transport factory never gets one.
            If NavigatorSessionManager.GetCurrentSession()?.Settings?.Transport?.UsesTransportFactory Then _dmsServer = New DmsServerV2(NavigatorSessionManager.GetCurrentSession().Settings)
            ' PICK_EPOCH is shared, so every instance writes the same value. The shared date
            ' helpers set it lazily when no instance has been built.
            PICK_EPOCH = New Date(1968, 1, 1, 0, 0, 0).AddDays(-1)
            GetOSType()
            ' Log writes through this logger, so it is created only in runtime instances.
            _logger = New AsyncLogger()
        End If
    End Sub

    ''' <summary>
    ''' Creating new DmsData class with a server for change of server in app (when calls not picked up by one server due to major connection issues)
    ''' </summary>
    Public Sub New(serverName As String)
        ' Runs the parameterless constructor first, so the epoch, logger and transport server are
        ' set up before the connection file is rewritten.
        Me.New()
        Dim IniFile As String = FolderHelper.IniFileLocation
        ' A failed delete, such as a missing or locked file, is ignored; the StreamWriter below
        ' creates or truncates the file either way.
        Try
            File.Delete(IniFile)
        Catch
        End Try

        Using outfile As New StreamWriter(IniFile)
            Dim contents As String = serverName.Replace(" ", "")
            contents &= Environment.NewLine & If(NavigatorSessionManager.GetCurrentSession().Settings.IsSecure, "1", "0")
            outfile.Write(contents)
            outfile.Close()
        End Using
    End Sub

    Public Sub New(ServerName As String, WebService As Boolean)
        ' Runs the parameterless constructor first, so PICK_EPOCH, the logger and the transport
        ' server are set as for any instance. Settings read here from the file use plain HTTP,
        ' so they bring no transport server.
        Me.New()
        ' Settings already on the session win, so ServerName only takes effect as an override when
        ' the file has to be read.
        If IsNothing(NavigatorSessionManager.GetCurrentSession().Settings) Then
            GetConnectionSettings(ServerName)
        End If
    End Sub

    ''' <summary>
    ''' The URL goes through the _url field because ThreadStart takes no argument. The form runs
    ''' modally on its own thread, so this call returns at once.
    ''' </summary>
    Public Sub DisplayWebBrowser(url As String)
        _url = url
        Dim thread As New Threading.Thread(New ThreadStart(AddressOf startWebBrowser))
        thread.Start()
    End Sub

    Private _frmWebBrowser As frmWebBrowser
    Private _url As String

    Private Sub startWebBrowser()
        ' Kept in a field so stopWebBrowser can close the last form opened.
        _frmWebBrowser = New frmWebBrowser(_url)
        _frmWebBrowser.BringToFront()
        _frmWebBrowser.ShowDialog()
    End Sub

    Public Sub stopWebBrowser()
        ' Any exception, for example when no browser has been opened and the field is Nothing, is
        ' swallowed.
        Try
            _frmWebBrowser.Close()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Loads the connection settings from the connection file on first use, then reads the flag.
    ''' The ?. makes settings that are still missing come back as False.
    ''' </summary>
    Public ReadOnly Property IsSecure As Boolean
        Get
            If IsNothing(NavigatorSessionManager.GetCurrentSession().Settings) Then
                GetConnectionSettings()
            End If
            Return NavigatorSessionManager.GetCurrentSession().Settings?.IsSecure
        End Get
    End Property

    ''' <summary>
    ''' Same lazy load as IsSecure, returning the session transport's Type as a Boolean.
    ''' </summary>
    Public ReadOnly Property ConnectionType As Boolean
        Get
            If IsNothing(NavigatorSessionManager.GetCurrentSession().Settings) Then
                GetConnectionSettings()
            End If
            Return NavigatorSessionManager.GetCurrentSession().Settings?.Transport.Type
        End Get
    End Property

    ''' <summary>
    ''' Same lazy load as IsSecure, returning the web server chosen in the settings, which
    ''' GetConnectionSettings may have picked at random.
    ''' </summary>
    Public ReadOnly Property WebServer As String
        Get
            If IsNothing(NavigatorSessionManager.GetCurrentSession().Settings) Then
                GetConnectionSettings()
            End If
            Return NavigatorSessionManager.GetCurrentSession().Settings?.SelectedWebServer
        End Get
    End Property

    Public ReadOnly Property IpAddress As String
        Get
            Dim Ret As String = System.Net.Dns.GetHostEntry(System.Net.Dns.GetHostName).AddressList(0).ToString
            If ServerName = System.Net.Dns.GetHostName.ToUpper Then Ret = "127.0.0.1"
            Return Ret
        End Get
    End Property

    Public ReadOnly Property Is64BitOperatingSystem As Boolean
        Get
            Return _is64BitOS
        End Get
    End Property

    ''' <summary>
    ''' LogError and DiagnosticMessage append to this file only when it already exists, so logging
    ''' stays off until something creates it.
    ''' </summary>
    Public Shared Function LogFile() As String
        Return FolderHelper.CombinedPath(FolderHelper.TempLogDirectory, "applog.txt")
    End Function

    ''' <summary>
    ''' Raised with the name of a record after it changes; RefreshControls raises it with "" to
    ''' stand for every record queued while events were off.
    ''' </summary>
    Public Event RefreshData(ByVal RecordName As String)

    Private dbVer As String
    ''' <summary>
    ''' The first read sends an empty record to WIN.VERSION and keeps attribute 1 of the reply in
    ''' dbVer. Later reads return that cached text without a server call. An empty reply caches ""
    ''' rather than Nothing, so it is not retried either.
    ''' </summary>
    Public ReadOnly Property dbVersion() As String
        Get
            If IsNothing(dbVer) Then
                CreateRecordOnly("version")
                CreateRecordOnly("empty")

                ' The record setter copies the reply's text into the "version" record and raises
                ' RefreshData unless NoEvents is set.
                record("version") = CallProg("WIN.VERSION", record("empty"))
                dbVer = data("version", 1)
            End If

            Return dbVer
        End Get
    End Property

    Public ReadOnly Property navUser() As String
        Get
            Return currUser
        End Get
    End Property

    ''' <summary>
    ''' Turning this back off does not raise the queued changes by itself; callers follow it with
    ''' RefreshControls.
    ''' </summary>
    Public Property NoEvents As Boolean
        Get
            Return _noEvents
        End Get
        Set(value As Boolean)
            _noEvents = value
        End Set
    End Property

    Private Sub AddRecord(ByVal recordname As String, ByVal tmprecord As PrideRel.DynamicArray)
        Try
            _records(recordname).delete()
        Catch
        End Try
        Try
            _records.Add(tmprecord, recordname)

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Stores tmprecord under the name, replacing any earlier entry. Every read path uses this to
    ''' put its result into _records. The Contains check keeps Remove from throwing for a new name,
    ''' and a failure of either step is swallowed.
    ''' </summary>
    Private Sub jrcsAddRecord(ByVal recordname As String,
                              ByVal tmprecord As PrideRel.DynamicArray)
        Try
            If _records.Contains(recordname) Then
                _records.Remove(recordname)
            End If
        Catch
        End Try

        Try
            _records.Add(tmprecord, recordname)
        Catch
        End Try
    End Sub

    <DebuggerStepThrough>
    Public Sub CreateRecordOnly(ByVal recordName As String, Optional ByVal fileName As String = "PARAMETERS")
        CreateRecordG(recordName, fileName, "JUNK", ReadAction.CreateRecordOnly)
    End Sub

    ''' <summary>
    ''' Does what CreateRecordOnly does for file PARAMETERS, but raises no RefreshData and leaves
    ''' _DirtyRecords alone, so no control refreshes.
    ''' </summary>
    Public Sub CreateRecordNoRefresh(ByVal recordName As String)

        Dim index As Integer

        ' Removes the name's earlier registration from all three attributes and its stored record;
        ' Exit For stops at the first match, which is the only one since every registration
        ' removes the old one first.
        For index = 1 To _filescontrol.DCount(1)
            Try
                If _filescontrol.Extract(1, index) = recordName Then
                    _filescontrol.Delete(1, index)
                    _filescontrol.Delete(2, index)
                    _filescontrol.Delete(3, index)
                    Try
                        _records.Remove(recordName)
                    Catch
                    End Try
                    Exit For
                End If
            Catch
            End Try
        Next

        jrcsAddRecord(recordName, New PrideRel.DynamicArray)

        index = _filescontrol.DCount(1) + 1
        _filescontrol.Replace(1, index, recordName)
        _filescontrol.Replace(2, index, "PARAMETERS")
        _filescontrol.Replace(3, index, "JUNK")

    End Sub


    ''' <summary>
    ''' The shared read-and-register routine behind CreateRecordOnly. Unlike createrecord it has no
    ''' local cache and no Try, so an exception from CallProg reaches the caller. Its result is True
    ''' whenever it returns.
    ''' </summary>
    Public Function CreateRecordG(ByVal recordName As String,
                                  ByVal fileName As String,
                                  ByVal itemId As String,
                                  ByVal action As ReadAction) As Boolean

        Dim Index As Integer = 0

        For Index = 1 To _filescontrol.DCount(1)
            Try
                If _filescontrol.Extract(1, Index) = recordName Then
                    _filescontrol.Delete(1, Index)
                    _filescontrol.Delete(2, Index)
                    _filescontrol.Delete(3, Index)
                    Try

                        _records.Remove(recordName)
                    Catch
                    End Try
                    Exit For
                End If
            Catch
            End Try
        Next
        Dim tmpData As PrideRel.DynamicArray
        ' ReadandCache becomes a plain read here because this method never touches the cache
        ' folder.
        If action = ReadAction.ReadandCache Then action = ReadAction.ReadRecord
' Lock retries jump back here and resend the whole request for the same action.
Lockcheck:
        Select Case action


            Case ReadAction.CreateRecordOnly
                jrcsAddRecord(recordName, New PrideRel.DynamicArray)
            Case ReadAction.ReadRecord
                tmpData = New PrideRel.DynamicArray
                ' Request layout for WIN.READ.ITEM: attribute 1 is the file, 2 the item id, 3 the
                ' lock flag ("0" read only, "1" lock) and 4 this machine's name. The server's
                ' reply replaces tmpData.
                tmpData.Replace(1, fileName)
                tmpData.Replace(2, itemId)
                tmpData.Replace(3, "0")
                tmpData.Replace(4, Environment.MachineName)
                tmpData = CallProg("WIN.READ.ITEM", tmpData)
                ' A reply whose attribute 1 equals the marker string means the item is held
                ' elsewhere. Wait beeps and blocks for a second, then the request is sent again,
                ' with no limit on the number of tries.
                If tmpData.Extract(1) = "£$%^LOCK£$%^" Then
                    Wait(fileName, itemId)
                    GoTo Lockcheck
                Else
                    jrcsAddRecord(recordName, tmpData)
                End If
            ' Same request with lock flag "1"; the reply is stored only once the lock marker no
            ' longer comes back.
            Case ReadAction.ReadLockRecord
                tmpData = New PrideRel.DynamicArray
                tmpData.Replace(1, fileName)
                tmpData.Replace(2, itemId)
                tmpData.Replace(3, "1")
                tmpData.Replace(4, Environment.MachineName)
                tmpData = CallProg("WIN.READ.ITEM", tmpData)
                If tmpData.Extract(1) = "£$%^LOCK£$%^" Then
                    Wait(fileName, itemId)
                    PleaseWait("Record is on another screen, please wait")
                    GoTo Lockcheck
                Else
                    jrcsAddRecord(recordName, tmpData)
                    Try
                        PleaseWaitClear()
                    Catch
                    End Try
                End If
            ' Sends exactly the same request as ReadRecord, so in this method the two actions
            ' behave alike.
            Case ReadAction.ReadCreateRecord
                tmpData = New PrideRel.DynamicArray
                tmpData.Replace(1, fileName)
                tmpData.Replace(2, itemId)
                tmpData.Replace(3, "0")
                tmpData.Replace(4, Environment.MachineName)
                tmpData = CallProg("WIN.READ.ITEM", tmpData)
                If tmpData.Extract(1) = "£$%^LOCK£$%^" Then
                    Wait(fileName, itemId)
                    GoTo Lockcheck
                Else
                    jrcsAddRecord(recordName, tmpData)
                End If

            ' Lock-flag "1" read written as a Do loop: it leaves as soon as a reply is not the
            ' marker and stores that reply after the loop.
            Case ReadAction.ReaduCreateRecord
                Do
                    tmpData = New PrideRel.DynamicArray
                    tmpData.Replace(1, fileName)
                    tmpData.Replace(2, itemId)
                    tmpData.Replace(3, "1")
                    tmpData.Replace(4, Environment.MachineName)
                    tmpData = CallProg("WIN.READ.ITEM", tmpData)
                    If tmpData.Extract(1) <> "£$%^LOCK£$%^" Then
                        Exit Do
                    End If

                    Wait(fileName, itemId)

                    PleaseWait("Record is on another screen, please wait")

                Loop
                jrcsAddRecord(recordName, tmpData)


            ' An action outside the six values stores nothing, yet the name is still registered
            ' below. The jrcsrecord getter then creates an empty record on first access.
            Case Else

        End Select

        ' Appends the new registration after the old one was removed above, keeping the three
        ' attributes aligned.
        Index = _filescontrol.DCount(1) + 1
        _filescontrol.Replace(1, Index, recordName)
        _filescontrol.Replace(2, Index, fileName)
        _filescontrol.Replace(3, Index, itemId)
        CreateRecordG = True

        ' Either notifies listeners now or queues the name for RefreshControls.
        If Not NoEvents Then
            RaiseEvent RefreshData(recordName)
        Else
            _DirtyRecords.Add(recordName)
        End If

    End Function

    ''' <summary>
    ''' Main read entry point. It adds item-id trimming, the local cache and error logging to the
    ''' CreateRecordG steps. Errors are logged and the result is True in every case, so callers
    ''' cannot tell a failed read from a good one by the return value.
    ''' </summary>
    Public Function createrecord(ByVal recordName As String,
                                 ByVal fileName As String,
                                 ByVal itemid As String,
                                 Optional ByVal action As ReadAction = ReadAction.ReadRecord) As Boolean
        Dim Index As Integer

        Dim itemData As New PrideRel.DynamicArray
        'this used to not allow GRHO as a record issue 21/08/2009
        Dim blnCache As Boolean = False
        Try
            ' Only the part before the first VM is used as item id: "A1" & VM & "B2" becomes "A1".
            ' Because the test is > 0, an id that starts with VM is kept whole.
            If itemid.IndexOf(Me.VM) > 0 Then
                itemid = (itemid.Split(CChar(VM)))(0)
            End If
            With _filescontrol
                For Index = 1 To .DCount(1)
                    Try
                        If _filescontrol.Extract(1, Index) = recordName Then
                            _filescontrol.Delete(1, Index)
                            _filescontrol.Delete(2, Index)
                            _filescontrol.Delete(3, Index)
                            Try

                                _records.Remove(recordName)
                            Catch ex As Exception
                                ' A failed removal is logged and the read goes on, replacing the
                                ' entry later through jrcsAddRecord.
                                LogError($"clsDmsData.createrecord - Error: {ex.Message}")
                            End Try
                            Exit For
                        End If
                    Catch
                    End Try
                Next

            End With 'filescontrol

            ' Caching applies to the files in _CacheFileList, whatever the action, and to any file
            ' read with ReadandCache. "staff" matches because the name is upper-cased first.
            If _CacheFileList.Contains(fileName.ToUpper) Or action = ReadAction.ReadandCache Then
                blnCache = True
                ' The cache file name is file and item joined by "-" with a ".record" extension,
                ' in LocalApplicationData\DmsNavigator\cache. The file name keeps its original
                ' case here: "PARAMETERS" and "VAT.RATES" give "PARAMETERS-VAT.RATES.record".
                Dim path As String = String.Concat(fileName, "-", itemid)

                ' A cache hit loads the record from the file's text and returns at once: no server
                ' call is made and no lock is taken, even when the action asks for one.
                If File.Exists(String.Concat(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "\DmsNavigator\cache\", path, ".record")) Then
                    itemData.StringVal = System.IO.File.ReadAllText(String.Concat(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "\DmsNavigator\cache\", path, ".record"))
                    jrcsAddRecord(recordName, itemData)

                    Index = _filescontrol.DCount(1) + 1
                    _filescontrol.Replace(1, Index, recordName)
                    _filescontrol.Replace(2, Index, fileName)
                    _filescontrol.Replace(3, Index, itemid)
                    If Not NoEvents Then
                        RaiseEvent RefreshData(recordName)
                    Else
                        _DirtyRecords.Add(recordName)
                    End If
                    createrecord = True
                    Exit Function
                End If

            End If

            ' The cache decision is made above, so from here on ReadandCache reads like
            ' ReadRecord.
            If action = ReadAction.ReadandCache Then action = ReadAction.ReadRecord
Lockcheck:
            Select Case action

                Case ReadAction.CreateRecordOnly
                    jrcsAddRecord(recordName, New PrideRel.DynamicArray)
                Case ReadAction.ReadRecord
                    itemData = New PrideRel.DynamicArray
                    itemData.Replace(1, fileName)
                    itemData.Replace(2, itemid)
                    itemData.Replace(3, "0")
                    itemData.Replace(4, Environment.MachineName)
                    itemData = CallProg("WIN.READ.ITEM", itemData)
                    If itemData.Extract(1) = "£$%^LOCK£$%^" Then
                        Wait(fileName, itemid)
                        GoTo Lockcheck
                    Else
                        jrcsAddRecord(recordName, itemData)
                    End If
                Case ReadAction.ReadLockRecord
                    itemData = New PrideRel.DynamicArray
                    itemData.Replace(1, fileName)
                    itemData.Replace(2, itemid)
                    itemData.Replace(3, "1")
                    itemData.Replace(4, Environment.MachineName)
                    itemData = CallProg("WIN.READ.ITEM", itemData)
                    If itemData.Extract(1) = "£$%^LOCK£$%^" Then
                        Wait(fileName, itemid)
                        PleaseWait("Record is on another screen, please wait")
                        GoTo Lockcheck
                    Else
                        jrcsAddRecord(recordName, itemData)
                        Try
                            PleaseWaitClear()
                        Catch
                        End Try
                    End If
                Case ReadAction.ReadCreateRecord
                    itemData = New PrideRel.DynamicArray
                    itemData.Replace(1, fileName)
                    itemData.Replace(2, itemid)
                    itemData.Replace(3, "0")
                    itemData.Replace(4, Environment.MachineName)
                    itemData = CallProg("WIN.READ.ITEM", itemData)
                    If itemData.Extract(1) = "£$%^LOCK£$%^" Then
                        Wait(fileName, itemid)
                        GoTo Lockcheck
                    Else
                        jrcsAddRecord(recordName, itemData)
                    End If

                Case ReadAction.ReaduCreateRecord
                    Do
                        itemData = New PrideRel.DynamicArray
                        itemData.Replace(1, fileName)
                        itemData.Replace(2, itemid)
                        itemData.Replace(3, "1")
                        itemData.Replace(4, Environment.MachineName)
                        itemData = CallProg("WIN.READ.ITEM", itemData)
                        If itemData.Extract(1) <> "£$%^LOCK£$%^" Then
                            Exit Do
                        End If

                        Wait(fileName, itemid)

                        PleaseWait("Record is on another screen, please wait")

                    Loop
                    jrcsAddRecord(recordName, itemData)

                Case Else

            End Select

            Index = _filescontrol.DCount(1) + 1
            _filescontrol.Replace(1, Index, recordName)
            _filescontrol.Replace(2, Index, fileName)
            _filescontrol.Replace(3, Index, itemid)
            createrecord = True

            ' After a server read the reply's text is saved for the next cached read. If the write
            ' throws, for example when the cache folder does not exist, the outer Catch logs it
            ' and the event step below does not run, though the record is already stored and
            ' registered.
            If blnCache Then
                Dim path As String = String.Concat(fileName, "-", itemid)
                File.WriteAllText(String.Concat(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "\DmsNavigator\cache\", path, ".record"), itemData.StringVal)
            End If

            If Not NoEvents Then
                RaiseEvent RefreshData(recordName)
            Else
                _DirtyRecords.Add(recordName)
            End If
        Catch ex As Exception
            LogError($"clsDmsData.createrecord - Error: {ex.Message}")
        End Try

        ' Reached after both success and a logged error.
        Return True
    End Function

    ''' <summary>
    ''' Beeps and blocks the calling thread for one second between lock retries; callers ignore the
    ''' Nothing it returns.
    ''' </summary>
    Private Function Wait(ByVal fileName As String, ByVal itemid As String)
        Beep()

        System.Threading.Thread.Sleep(1000)
        Return Nothing
    End Function

    ''' <summary>
    ''' Upper-cases the name and joins its comma-separated parts with "]M", so "a,b" looks up "A]MB"
    ''' in s_files. A name that is not there makes the Collection indexer throw, which is caught,
    ''' and the function returns Nothing.
    ''' </summary>
    Private Function jrcsOpenFile(FileName As String)
        FileName = FileName.ToUpper
        Dim num As Long

        Try
            num = FileName.Split(","c).Length
        Catch
            num = 0
        End Try

        Dim index As Long
        Dim newName As String = ""
        For index = 1 To num
            If newName <> "" Then newName = newName & "]M"
            newName = newName & FileName.Split(","c)(CInt(index - 1))
        Next
        FileName = newName
        Try
            If Not IsNothing(s_files(FileName)) Then
                Return s_files(FileName)
            End If
        Catch
        End Try

        Return Nothing

    End Function

    ''' <summary>
    ''' Checks _records only. The jrcsrecord getter adds an empty entry for any name it is asked
    ''' for, so one read through data or Dcount makes this True for a name never read from the
    ''' server.
    ''' </summary>
    Public Function RecordExists(ByVal RecordName) As Boolean

        Try
            Return _records.Contains(RecordName)
        Catch ex As Exception
            Return False
        End Try


    End Function

    ''' <summary>
    ''' Default member, so dms("REC", 3) reads through this getter. It returns the stored day count
    ''' as yyyy-MM-dd, counting from the same epoch as ConvIdate: "0" gives the epoch day, "1" the
    ''' day after. Empty or non-numeric text gives Nothing.
    ''' </summary>
    Default Public Property DataDateInternational(ByVal recordName As String, ByVal amc As Integer, Optional ByVal vmc As Integer = 0, Optional ByVal svmc As Integer = 0) As Object
        Get
            Try
                If Not StringExtensions.IsNullOrEmpty(jrcsrecord(recordName).Extract(amc, vmc, svmc)) Then

                    With New DateTime(CInt("1967"), CInt("12"), CInt("31"))
                        Return .AddDays(CLng(jrcsrecord(recordName).Extract(amc, vmc, svmc))).ToString("yyyy-MM-dd")
                    End With
                Else
                    Return Nothing
                End If
            Catch
                Return Nothing
            End Try
        End Get
        ' A write stores the text as given, as data does.
        Set(ByVal value As Object)
            data(recordName, amc, vmc, svmc) = value
        End Set
    End Property

    ''' <summary>
    ''' Position 0 returns the item id; an empty field returns Nothing rather than "", which is
    ''' where it differs from data.
    ''' </summary>
    Public ReadOnly Property DataObject(ByVal recordName As String, ByVal amc As Integer, Optional ByVal vmc As Integer = 0, Optional ByVal svmc As Integer = 0) As String
        Get
            Try
                If amc = 0 Then
                    Return Id(recordName)
                Else
                    If Not StringExtensions.IsNullOrEmpty(jrcsrecord(recordName).Extract(amc, vmc, svmc)) Then
                        Return (jrcsrecord(recordName).Extract(amc, vmc, svmc))
                    Else
                        Return Nothing
                    End If
                End If
            Catch
                Return Nothing
            End Try
        End Get

    End Property

    ''' <summary>
    ''' CInt rounds halves to even, so "2.5" gives 2 and "3.5" gives 4. Empty or non-numeric text
    ''' gives Nothing.
    ''' </summary>
    Public ReadOnly Property DataNumericObject(ByVal recordName As String, ByVal amc As Integer, Optional ByVal vmc As Integer = 0, Optional ByVal svmc As Integer = 0) As Integer?
        Get
            Try
                If Not StringExtensions.IsNullOrEmpty(jrcsrecord(recordName).Extract(amc, vmc, svmc)) Then

                    Return CInt(jrcsrecord(recordName).Extract(amc, vmc, svmc))

                Else
                    Return Nothing
                End If
            Catch
                Return Nothing
            End Try
        End Get

    End Property


    ''' <summary>
    ''' Same as DataNumericObject but keeps fractions as Single; empty or non-numeric text gives
    ''' Nothing.
    ''' </summary>
    Public ReadOnly Property DataSingleObject(ByVal recordName As String, ByVal amc As Integer, Optional ByVal vmc As Integer = 0, Optional ByVal svmc As Integer = 0) As Single?
        Get
            Try
                If Not StringExtensions.IsNullOrEmpty(jrcsrecord(recordName).Extract(amc, vmc, svmc)) Then

                    Return CSng(jrcsrecord(recordName).Extract(amc, vmc, svmc))

                Else
                    Return Nothing
                End If
            Catch
                Return Nothing
            End Try
        End Get

    End Property

    Public Property DataBoolean(ByVal recordName As String, ByVal amc As Integer, Optional ByVal vmc As Integer = 0, Optional ByVal svmc As Integer = 0) As Boolean?
        Get
            Try
                ' The setter writes "1" or "0"; "True" or "False" text is read too, and "" returns
                ' Nothing.
                Dim field As String = jrcsrecord(recordName).Extract(amc, vmc, svmc)
                Return If(field = "1" OrElse field = "0", field = "1", Convert.ToBoolean(field))
            Catch
                Return Nothing
            End Try
        End Get
        Set(value As Boolean?)
            ' value must not be Nothing: .Value is read before data is called, so assigning
            ' Nothing throws out of the setter.
            data(recordName, amc, vmc, svmc) = If(value.Value, "1", "0")
        End Set

    End Property

    ''' <summary>
    ''' Copies the current value at one position into a shadow record named "mod_" plus the record
    ''' name, creating that record on first use. Collected this way, it holds only the changed
    ''' positions. A blank record name or position 0 is ignored.
    ''' </summary>
    Public Sub AddModifiedField(recordName As String, amc As Integer, vmc As Integer, svmc As Integer)
        If Not (StringExtensions.IsNullOrEmpty(recordName) Or amc = 0) Then
            If Not RecordExists($"mod_{recordName}") Then CreateRecordOnly($"mod_{recordName}")
            Me.data($"mod_{recordName}", amc, vmc, svmc) = Me.data(recordName, amc, vmc, svmc)
        End If
    End Sub

    ''' <summary>
    ''' Core field accessor that the typed properties build on. The getter returns the item id for
    ''' position 0 and "" on any error. The setter ignores position 0 and treats -1 at a level as
    ''' one past the last entry there.
    ''' </summary>
    Public Property data(ByVal RecordName As String, Optional ByVal Amc As Integer = 1, Optional ByVal Vmc As Integer = 0, Optional ByVal Svmc As Integer = 0) As String
        Get
            Try
                If Amc = 0 Then
                    Return Id(RecordName)
                Else
                    Return jrcsrecord(RecordName).Extract(Amc, Vmc, Svmc)
                End If
            Catch
                Return ""
            End Try

        End Get
        Set(value As String)
            If Not Amc = 0 Then
                Try


                    ' Append: with three attributes present, data(r, -1) = "x" writes attribute 4.
                    ' A -1 value on an attribute holding two values writes value 3.
                    If Amc = -1 Then Amc = jrcsrecord(RecordName).DCount + 1
                    If Vmc = "-1" Then Vmc = jrcsrecord(RecordName).DCount(Amc) + 1
                    If Svmc = "-1" Then Svmc = jrcsrecord(RecordName).DCount(Amc, Vmc) + 1

                    Dim existingData As String
                    existingData = jrcsrecord(RecordName).Extract(Amc, Vmc, Svmc)

                    ' The deepest positive position picks the Replace overload, so (5, 2, 0)
                    ' replaces value 2 of attribute 5.
                    If Svmc > 0 Then
                        jrcsrecord(RecordName).Replace(Amc, Vmc, Svmc, value)
                    ElseIf Vmc > 0 Then
                        jrcsrecord(RecordName).Replace(Amc, Vmc, value)
                    ElseIf Amc > 0 Then
                        jrcsrecord(RecordName).Replace(Amc, value)
                    End If


                    ' RefreshData fires only when events are on and the stored text really
                    ' changed. In every other case, including an unchanged value with events on,
                    ' the name goes to _DirtyRecords, and a later RefreshControls raises
                    ' RefreshData("").
                    If Not NoEvents And (existingData <> jrcsrecord(RecordName).Extract(Amc, Vmc, Svmc)) Then
                        RaiseEvent RefreshData(RecordName)
                    Else
                        _DirtyRecords.Add(RecordName)
                    End If

                    ' Set even when the value did not change. Any exception in the setter is
                    ' swallowed, so a failed write gives the caller no sign.
                    jrcsrecord(RecordName).HasChanges = True
                Catch ex As Exception

                End Try
            End If
        End Set
    End Property

    ''' <summary>
    ''' Position 0 or less counts attributes, a positive amc with vmc 0 or less counts the values in
    ''' that attribute, and otherwise the subvalues in that value; svmc is never used. Any error
    ''' gives 0.
    ''' </summary>
    Public ReadOnly Property Dcount(ByVal RecordName As String, Optional ByVal amc As Integer = 0, Optional ByVal vmc As Integer = 0, Optional ByVal svmc As Integer = 0) As Integer
        Get
            Try
                If amc <= 0 Then
                    Return jrcsrecord(RecordName).DCount
                ElseIf vmc <= 0 Then
                    Return jrcsrecord(RecordName).DCount(amc)
                Else
                    Return jrcsrecord(RecordName).DCount(amc, vmc)
                End If
            Catch
                Return 0
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Adds the numeric entries within the chosen scope: the whole record when Amc is 0, all
    ''' subvalues of attribute Amc when Vmc is 0, otherwise the subvalues of one value. Each string
    ''' is added as a Double and rounded to Integer at each step, so "1.5" then "1.5" gives 2, then
    ''' 4. Non-numeric entries are skipped, and no Try guards the loops.
    ''' </summary>
    Public ReadOnly Property sumdata(ByVal RecordName As String, ByVal Amc As Integer, Optional ByVal Vmc As Integer = 0, Optional ByVal Svmc As Integer = 0) As Integer
        Get
            Dim value As Integer = 0
            With jrcsrecord(RecordName)
                Dim i As Integer, j As Integer, k As Integer
                If Amc = 0 Then
                    For i = 1 To .DCount
                        For j = 1 To .DCount(i)
                            For k = 1 To .DCount(i, j)
                                If IsNumeric(.Extract(i, j, k)) Then value += .Extract(i, j, k)
                            Next k
                        Next j
                    Next i
                ElseIf Vmc = 0 Then
                    For i = 1 To .DCount(Amc)
                        For j = 1 To .DCount(Amc, i)
                            If IsNumeric(.Extract(Amc, i, j)) Then value += .Extract(Amc, i, j)
                        Next j
                    Next i
                Else
                    For i = 1 To .DCount(Amc, Vmc)
                        If IsNumeric(.Extract(Amc, Vmc, i)) Then value += .Extract(Amc, Vmc, i)
                    Next i
                End If
            End With
            Return value
        End Get
    End Property

    ''' <summary>
    ''' Shows the stored day count as dd/MM/yy by dropping the first two digits of the four-digit
    ''' year, so a year of 2024 prints as "24". Empty or non-numeric text makes CLng throw, and the
    ''' getter returns "".
    ''' </summary>
    Public Property dataDate(ByVal RecordName As String, Optional ByVal amc As Integer = 1, Optional ByVal vmc As Integer = 0, Optional ByVal svmc As Integer = 0) As String
        Get
            Try
                With New DateTime(CInt("1967"), CInt("12"), CInt("31")).AddDays(CLng(jrcsrecord(RecordName).Extract(amc, vmc, svmc)))
                    dataDate = Format(.Day, "00") & "/" & Format(.Month, "00") & "/" &
                        .Year.ToString.Remove(0, 2)
                End With
            Catch
                Return ""
            End Try
        End Get
        Set(ByVal value As String)
            ' ConvIdate turns the text into a day count, and text that does not parse stores
            ' today's day count. A -1 at a level appends one past the VM- or SVM-separated pieces:
            ' "A" & VM & "B" gives value 3.
            If Not amc = 0 Then

                If vmc = "-1" Then vmc = jrcsrecord(RecordName).Extract(amc).Split(VM).Length + 1
                If svmc = "-1" Then svmc = jrcsrecord(RecordName).Extract(amc, vmc).Split(SVM).Length + 1

                If svmc > 0 Then
                    jrcsrecord(RecordName).Replace(amc, vmc, svmc, ConvIdate(value))
                ElseIf vmc > 0 Then
                    jrcsrecord(RecordName).Replace(amc, vmc, ConvIdate(value))
                ElseIf amc > 0 Then
                    jrcsrecord(RecordName).Replace(amc, (ConvIdate(value)))
                End If

                If Not NoEvents Then
                    RaiseEvent RefreshData(RecordName)
                Else
                    _DirtyRecords.Add(RecordName)
                End If

            End If

        End Set

    End Property

    ''' <summary>
    ''' Reads seconds after midnight as a short time in the current culture, so "3600" shows as
    ''' 01:00 on a 24-hour system. Empty gives "", and text CLng cannot convert gives "00:00".
    ''' </summary>
    Public Property dataTime(ByVal RecordName As String, ByVal amc As Integer, Optional ByVal vmc As Integer = 0, Optional ByVal svmc As Integer = 0) As String
        Get
            If jrcsrecord(RecordName).Extract(amc, vmc, svmc) = "" Then
                Return ""
            Else
                Try
                    With New DateTime(CInt("1967"), CInt("12"), CInt("31"), CInt("00"), CInt("00"), CInt("00")).AddSeconds(CLng(jrcsrecord(RecordName).Extract(amc, vmc, svmc)))
                        dataTime = .ToShortTimeString
                    End With
                Catch
                    Return "00:00"
                End Try
            End If
        End Get
        Set(ByVal value As String)

            ' Iconv with "MT" turns the text into seconds after midnight, so "1430" stores 52200.
            ' Position rules and the event follow dataDate's setter.
            If Not amc = 0 Then

                If vmc = "-1" Then vmc = jrcsrecord(RecordName).Extract(amc).Split(VM).Length + 1
                If svmc = "-1" Then svmc = jrcsrecord(RecordName).Extract(amc, vmc).Split(SVM).Length + 1

                If svmc > 0 Then
                    jrcsrecord(RecordName).Replace(amc, vmc, svmc, Iconv(value, "MT"))
                ElseIf vmc > 0 Then
                    jrcsrecord(RecordName).Replace(amc, vmc, Iconv(value, "MT"))
                ElseIf amc > 0 Then
                    jrcsrecord(RecordName).Replace(amc, Iconv(value, "MT"))
                End If

                jrcsrecord(RecordName).HasChanges = True
                If Not NoEvents Then
                    RaiseEvent RefreshData(RecordName)
                Else
                    _DirtyRecords.Add(RecordName)
                End If

            End If

        End Set

    End Property

    ''' <summary>
    ''' Parses in the current culture and counts whole days from the epoch; a parse failure falls
    ''' back to Now. The Long result is returned as its text, the form the record fields hold.
    ''' </summary>
    Private Function ConvIdate(ByVal dte As String) As String
        Dim tmp As Date = Nothing
        Try
            tmp = Date.Parse(dte)
        Catch
            tmp = Now
        End Try
        ConvIdate = DateDiff(DateInterval.Day, New Date(CInt("1967"), CInt("12"), CInt("31")), tmp)
    End Function

    ''' <summary>
    ''' CInt rounds halves to even and accepts only the Integer range, so values beyond it come back
    ''' as 0 like any other failure, even though the property is Long.
    ''' </summary>
    Public Property datanumeric(ByVal RecordName As String, Optional ByVal amc As Integer = 1, Optional ByVal vmc As Integer = 0, Optional ByVal svmc As Integer = 0) As Long
        Get
            Try
                Return CInt(jrcsrecord(RecordName).Extract(amc, vmc, svmc))
            Catch ex As Exception
                Return "0"
            End Try
        End Get
        Set(ByVal value As Long)

            If Not amc = 0 Then

                If vmc = "-1" Then vmc = jrcsrecord(RecordName).Extract(amc).Split(VM).Length + 1
                If svmc = "-1" Then svmc = jrcsrecord(RecordName).Extract(amc, vmc).Split(SVM).Length + 1

                If svmc > 0 Then
                    jrcsrecord(RecordName).Replace(amc, vmc, svmc, value.ToString)
                ElseIf vmc > 0 Then
                    jrcsrecord(RecordName).Replace(amc, vmc, value.ToString)
                ElseIf amc > 0 Then
                    jrcsrecord(RecordName).Replace(amc, value.ToString)
                End If

                If Not NoEvents Then
                    RaiseEvent RefreshData(RecordName)
                Else
                    _DirtyRecords.Add(RecordName)
                End If

            End If
        End Set
    End Property

    ''' <summary>
    ''' Money is stored in hundredths: "1234" reads as 12.34 with two decimals in the current
    ''' culture, and anything unreadable as "0.00". The setter multiplies by 100, so "12.5" is
    ''' stored as "1250".
    ''' </summary>
    Public Property datamr2(ByVal RecordName As String, Optional ByVal amc As Integer = 1, Optional ByVal vmc As Integer = 0, Optional ByVal svmc As Integer = 0) As String
        Get
            Try
                Return Format(CDec(jrcsrecord(RecordName).Extract(amc, vmc, svmc)) / 100, "F")
            Catch
                Return "0.00"
            End Try
        End Get
        Set(ByVal value As String)

            If Not amc = 0 Then

                ' An empty attribute would split into a single piece and give 2, so it is
                ' special-cased to make the first appended value land at position 1. The same is
                ' done for subvalues below.
                If vmc = "-1" Then
                    Try
                        If jrcsrecord(RecordName).Extract(amc) = "" Then
                            vmc = 1
                        Else
                            vmc = jrcsrecord(RecordName).Extract(amc).Split(VM).Length + 1
                        End If
                    Catch
                        vmc = 1
                    End Try
                End If
                If svmc = "-1" Then
                    Try
                        If jrcsrecord(RecordName).Extract(amc, vmc) = "" Then
                            svmc = 1
                        Else
                            svmc = jrcsrecord(RecordName).Extract(amc, vmc).Split(SVM).Length + 1
                        End If
                    Catch
                        svmc = 1
                    End Try
                End If

                If svmc > 0 Then
                    jrcsrecord(RecordName).Replace(amc, vmc, svmc, (value * 100).ToString)
                ElseIf vmc > 0 Then
                    jrcsrecord(RecordName).Replace(amc, vmc, (value * 100).ToString)
                ElseIf amc > 0 Then
                    jrcsrecord(RecordName).Replace(amc, (value * 100).ToString)
                End If

                jrcsrecord(RecordName).HasChanges = True
                If Not NoEvents Then
                    RaiseEvent RefreshData(RecordName)
                Else
                    _DirtyRecords.Add(RecordName)
                End If

            End If
        End Set

    End Property

    ''' <summary>
    ''' Deletes the entry at the given position, resolving -1 the same way as dataDate's setter,
    ''' then raises or queues the refresh and marks the record changed.
    ''' </summary>
    Public Function Delete(ByVal RecordName As String, ByVal amc As Integer,
                           Optional ByVal vmc As Integer = 0, Optional ByVal svmc As Integer = 0)
        If vmc = "-1" Then vmc = jrcsrecord(RecordName).Extract(amc).Split(VM).Length + 1
        If svmc = "-1" Then svmc = jrcsrecord(RecordName).Extract(amc, vmc).Split(SVM).Length + 1
        jrcsrecord(RecordName).Delete(amc, vmc, svmc)

        If Not NoEvents Then
            RaiseEvent RefreshData(RecordName)
        Else
            _DirtyRecords.Add(RecordName)
        End If
        jrcsrecord(RecordName).HasChanges = True
        Return Nothing
    End Function

    ''' <summary>
    ''' Sends WIN.DELETE.ITEM with the registered file in attribute 1, the item in 2 and the machine
    ''' name in 4, then empties the in-memory record. The registration stays, so Id still returns
    ''' the item. No RefreshData is raised, and a name that is not registered sends nothing.
    ''' </summary>
    Public Sub DeleteRecord(ByVal RecordName As String)
        Dim Index As Long
        Dim tmpData As PrideRel.DynamicArray
        For Index = 1 To _filescontrol.DCount(1)
            If _filescontrol.Extract(1, Index) = RecordName Then
                tmpData = New PrideRel.DynamicArray
                tmpData.Replace(1, _filescontrol.Extract(2, Index))
                tmpData.Replace(2, _filescontrol.Extract(3, Index))
                tmpData.Replace(4, Environment.MachineName)
                CallProg("WIN.DELETE.ITEM", tmpData)
                jrcsrecord(RecordName) = New PrideRel.DynamicArray
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' Forgets the record locally, with no server call and no event. The stored record is removed
    ''' only when the name is registered, so a record that jrcsrecord created on demand stays in
    ''' _records.
    ''' </summary>
    Public Sub DeleteRecordOnly(ByVal recordName As String)
        Dim Index As Integer
        For Index = 1 To _filescontrol.DCount(1)
            If _filescontrol.Extract(1, Index) = recordName Then
                _filescontrol.Delete(1, Index)
                _filescontrol.Delete(2, Index)
                _filescontrol.Delete(3, Index)
                If _records.Contains(recordName) Then _records.Remove(recordName)
                Exit For
            End If
        Next
    End Sub

    ''' <summary>
    ''' The getter never returns Nothing. It adds an empty record (attribute 1 set to "") for an
    ''' unknown name. If the collection itself fails, it falls back to a new array that is not
    ''' stored, so writes to it are lost. The setter replaces the entry without raising any event.
    ''' </summary>
    Public Property jrcsrecord(ByVal recordname As String) As PrideRel.DynamicArray
        Get
            Try
                If Not _records.Contains(recordname) Then
                    Dim tmpRec As New PrideRel.DynamicArray
                    tmpRec.Replace(1, "")
                    _records.Add(tmpRec, recordname)
                End If
                Return _records(recordname)
            Catch ex As Exception
                Dim tmpRec As New PrideRel.DynamicArray
                tmpRec.Replace(1, "")
                Try
                    _records.Add(tmpRec, recordname)
                Catch
                End Try
                Try
                    Return _records(recordname)
                Catch
                    Return New PrideRel.DynamicArray
                End Try
            End Try
        End Get
        Set(value As PrideRel.DynamicArray)
            If _records.Contains(recordname) Then
                _records.Remove(recordname)
            End If
            _records.Add(value, recordname)
        End Set
    End Property

    ''' <summary>
    ''' The getter returns the same stored record as jrcsrecord, so changes made directly on it
    ''' raise no event. The setter copies value's text into the stored record instead of storing
    ''' value itself, and always raises or queues the refresh, changed or not.
    ''' </summary>
    Public Property record(ByVal RecordName As String) As PrideRel.DynamicArray
        Get
            Dim tmpData As PrideRel.DynamicArray
            tmpData = jrcsrecord(RecordName)
            Return tmpData
        End Get
        Set(ByVal value As PrideRel.DynamicArray)

            Try
                If Not _records.Contains(RecordName) Then
                    _records.Add(New PrideRel.DynamicArray, RecordName)
                End If

                _records(RecordName).stringval = value.StringVal
                jrcsrecord(RecordName).HasChanges = True
            Catch
            End Try

            If Not NoEvents Then
                RaiseEvent RefreshData(RecordName)
            Else
                _DirtyRecords.Add(RecordName)
            End If
            jrcsrecord(RecordName).HasChanges = True
        End Set
    End Property

    ''' <summary>
    ''' Request layout for WIN.WRITE.ITEM differs from reads: attribute 1 is the file, 2 the item, 3
    ''' the machine name and 4 the whole record text. The matching cache file is deleted so the next
    ''' cached read fetches the written version from the server. HasChanges is left as it was.
    ''' </summary>
    Public Sub WriteRecord(ByVal RecordName As String)
        Dim Index As Integer
        For Index = 1 To _filescontrol.DCount(1)
            If _filescontrol.Extract(1, Index) = RecordName Then
                Dim tmpData As New PrideRel.DynamicArray
                tmpData.Replace(1, _filescontrol.Extract(2, Index))
                tmpData.Replace(2, _filescontrol.Extract(3, Index))
                tmpData.Replace(3, Environment.MachineName)
                tmpData.Replace(4, jrcsrecord(RecordName).StringVal)
                CallProg("WIN.WRITE.ITEM", tmpData)

                Dim path As String = String.Concat(_filescontrol.Extract(2, Index), "-", _filescontrol.Extract(3, Index))
                If System.IO.File.Exists(String.Concat(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "\DmsNavigator\cache\", path, ".record")) Then
                    System.IO.File.Delete(String.Concat(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "\DmsNavigator\cache\", path, ".record"))
                End If

            End If
        Next
    End Sub

    ''' <summary>
    ''' The getter returns the item id of the first registration with that name, or "" when there is
    ''' none. The setter re-targets the registration, so later WriteRecord, ReleaseRecord and
    ''' DeleteRecord calls address the new item; an unregistered name is ignored.
    ''' </summary>
    Public Property Id(ByVal RecordName As String) As String
        Get
            Dim Index As Integer
            For Index = 1 To _filescontrol.DCount(1)
                If _filescontrol.Extract(1, Index) = RecordName Then
                    Return _filescontrol.Extract(3, Index)
                End If
            Next
            Return String.Empty
        End Get
        Set(ByVal value As String)
            Dim Index As Integer
            For Index = 1 To _filescontrol.DCount(1)
                If _filescontrol.Extract(1, Index) = RecordName Then
                    _filescontrol.Replace(3, Index, value)
                    Exit For
                End If
            Next
        End Set

    End Property

    ''' <summary>
    ''' The server branch sends WIN.CLEAR.FILE with the file name in attribute 1. Any failure is
    ''' swallowed, and the result is "" in every case.
    ''' </summary>
    Public Function ClearFile(ByVal FileName As String)
        Try
            If _isjRcs Then
                jrcsOpenFile(FileName).ClearFile()
            Else
                Dim tmpdata As New PrideRel.DynamicArray
                tmpdata.Replace(1, FileName)
                CallProg("WIN.CLEAR.FILE", tmpdata)
            End If
        Catch ex As Exception
            Return ""
        End Try
        Return ""


    End Function

    ''' <summary>
    ''' Stores the server's WIN.CREATE.SELECT.LIST reply under the list name for ReadNext. The name
    ''' must not already be in use, since Collection.Add rejects a duplicate key.
    ''' </summary>
    Public Sub CreateSelectList(ByVal fileName As String, ByVal sellistname As String)
        Dim tmpstr As New PrideRel.DynamicArray
        tmpstr.Replace(1, fileName)
        Dim tmpData As PrideRel.DynamicArray
        tmpData = CallProg("WIN.CREATE.SELECT.LIST", tmpstr)
        _selectlists.Add(tmpData, sellistname)

    End Sub

    ''' <summary>
    ''' Each read of this property makes a new WIN.GET.NEXT.NUMBER call and returns attribute 1 of
    ''' the reply.
    ''' </summary>
    Public ReadOnly Property GetNextNumber(ByVal NumberId As String) As String

        Get
            Dim tmpData As New PrideRel.DynamicArray
            tmpData.Replace(1, NumberId)
            tmpData = CallProg("WIN.GET.NEXT.NUMBER", tmpData)
            Return tmpData.Extract(1)
        End Get
    End Property

    Public WriteOnly Property InsertData(ByVal RecordName As String, ByVal amc As Integer,
                                         Optional ByVal vmc As Integer = 0, Optional ByVal svmc As Integer = 0) As String
        Set(ByVal value As String)
            ' Indexes _records directly, so unlike data this throws for a name that has not been
            ' created.
            ' As in data, the deepest positive position decides the level, so (6, 2, 0) inserts
            ' value 2 of attribute 6.
            If svmc > 0 Then
                _records(RecordName).Insert(amc, vmc, svmc, value)
            ElseIf vmc > 0 Then
                _records(RecordName).Insert(amc, vmc, value)
            Else
                _records(RecordName).Insert(amc, value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' The server branch returns a Collection with one item for each position from 1 to the reply's
    ''' Length; the _isjRcs branch returns Nothing.
    ''' </summary>
    Public Function ReturnSelectList(ByVal FileName) As Collection
        If _isjRcs Then
            Return Nothing
        Else
            Dim tmpstr As New PrideRel.DynamicArray
            tmpstr.Replace(1, CStr(FileName))
            Dim tmpData As PrideRel.DynamicArray
            tmpData = CallProg("WIN.CREATE.SELECT.LIST", tmpstr)
            Dim i As Integer
            ReturnSelectList = New Collection


            For i = 1 To tmpData.Length

                ReturnSelectList.Add(tmpData.Extract(i))
            Next
        End If
    End Function

    ''' <summary>
    ''' The server branch hands out attribute 1 and deletes it, so the list is consumed front to
    ''' back. For "A" &amp; AM &amp; "B" the calls give "A", then "B", then False. An unknown list
    ''' name also gives False, and itemid is left unchanged whenever False comes back.
    ''' </summary>
    Public Function ReadNext(ByVal sellistname As String, ByRef itemid As String) As Boolean
        If _isjRcs Then
            Try
                itemid = _selectlists(sellistname).ReadNext()
                ReadNext = True

            Catch ex As Exception
                ReadNext = False
            End Try


        Else
            Try
                Dim Temp As PrideRel.DynamicArray = CType(_selectlists(sellistname), PrideRel.DynamicArray)
                If Temp.Length = 0 Then Return False
                itemid = Temp.Extract(1)
                CType(_selectlists(sellistname), PrideRel.DynamicArray).Delete(1)
                Return True
            Catch ex As Exception

                Return False
            End Try
        End If

    End Function

    ''' <summary>
    ''' Empties the record but keeps its registration, then raises or queues the refresh; errors
    ''' while replacing are swallowed.
    ''' </summary>
    Public Function resetrecord(ByVal RecordName As String)
        Try

            jrcsrecord(RecordName) = New PrideRel.DynamicArray
        Catch
        End Try
        If Not NoEvents Then
            RaiseEvent RefreshData(RecordName)
        Else
            _DirtyRecords.Add(RecordName)
        End If
        resetrecord = Nothing
    End Function

    ''' <summary>
    ''' Sends WIN.RELEASE.RECORD with file, item and machine name in attributes 1 to 3. A name that
    ''' is not registered sends nothing.
    ''' </summary>
    Public Sub ReleaseRecord(ByVal RecordName As String)
        Dim tmpData As New PrideRel.DynamicArray

        Dim index As Integer
        For index = 1 To _filescontrol.DCount(1)
            If _filescontrol.Extract(1, index) = RecordName Then
                tmpData.Replace(1, _filescontrol.Extract(2, index))
                tmpData.Replace(2, _filescontrol.Extract(3, index))
                tmpData.Replace(3, Environment.MachineName)
                CallProg("WIN.RELEASE.RECORD", tmpData)
                Exit For
            End If
        Next
    End Sub

    Function GetDmsServerName() As String
        GetDmsServerName = ServerName
    End Function

    Private Function GetFilePath(ByVal FileName As String) As String
        If FileName = "TEXT" Or FileName = "MENUS" Then
            If _local Or Not _jRfs Then
                GetFilePath = s_dirName & "dms.m.t"
            Else
                GetFilePath = s_dirName
            End If
        Else
            If _local Or Not _jRfs Then
                GetFilePath = s_dirName & "dms"
            Else
                GetFilePath = s_dirName
            End If
        End If
    End Function

    ''' <summary>
    ''' Raises one RefreshData("") for everything queued while NoEvents was on. The set is cleared
    ''' before the event, so names a handler queues again are kept for the next call. While NoEvents
    ''' is still True this does nothing and keeps the queue.
    ''' </summary>
    Public Function RefreshControls()
        Try
            If Not NoEvents AndAlso _DirtyRecords.Count > 0 Then
                _DirtyRecords.Clear()
                RaiseEvent RefreshData("")
            End If
        Catch
        End Try
        Return Nothing

    End Function

    ''' <summary>
    ''' With _jRfs the application data folder is used; otherwise a fixed folder path ending in the
    ''' account name and a backslash.
    ''' </summary>
    Public ReadOnly Property LocalDirectory As String
        Get
            If _jRfs Then

                Return FolderHelper.AppDataDirectory
            Else
                Return "d:\dms\jbase\" & _accName & "\"
            End If
        End Get
    End Property

    ''' <summary>
    ''' Searches at the depth the given positions choose: the record's attributes when amc is 0, the
    ''' values of attribute amc when vmc is 0, otherwise the subvalues of one value. Any result that
    ''' is not positive, and any error, gives 0, so callers test for non-zero.
    ''' </summary>
    Public Function locate(ByVal RecordName As String, ByVal searchstring As String, Optional ByVal amc As Integer = 0, Optional ByVal vmc As Integer = 0) As Integer
        Dim tmpint As Integer = 0
        Try
            If amc = 0 Then
                tmpint = jrcsrecord(RecordName).Locate(searchstring)
                If tmpint > 0 Then
                    Return tmpint
                Else
                    Return 0
                End If

            ElseIf vmc = 0 Then
                tmpint = jrcsrecord(RecordName).Locate(searchstring, amc)
                If tmpint > 0 Then
                    Return tmpint
                Else
                    Return 0
                End If

            Else
                tmpint = jrcsrecord(RecordName).Locate(searchstring, amc, vmc)
                If tmpint > 0 Then
                    Return tmpint
                Else
                    Return 0
                End If
            End If
        Catch
            Return 0
        End Try

        Return 0
    End Function

#Region " Property and variable declaration for SyncLog "
    Private _logger As AsyncLogger

#End Region

#Region "sync object for sync log"


    Public Sub Log(ByVal txt As String)
        _logger.Log(txt, AsyncLogger.LogLevel.Info)
    End Sub

#End Region

    ''' <summary>
    ''' Today's day count from the same epoch the date fields use; the time part is dropped first,
    ''' so the count is whole.
    ''' </summary>
    Public Shared Function [Date]() As Integer
        Dim tmp As Date = Now
        tmp = tmp.Date
        Return tmp.Subtract(New Date(CInt("1967"), CInt("12"), 31)).TotalDays
    End Function

    ''' <summary>
    ''' Seconds since midnight, rounded to Integer halves-to-even, so the last half-second of the
    ''' day can give 86400.
    ''' </summary>
    Public Shared Function Time() As Integer
        Return Now.TimeOfDay.TotalSeconds

    End Function

    ''' <summary>
    ''' Raised by BuildDataSet in place of a message box while OperatingSilent is True.
    ''' </summary>
    Public Event ErrorEncountered(ByVal Msg As String, ByVal CausingException As Exception)

    ''' <summary>
    ''' MR2, MCT and MT are handled locally; every other code is sent to the server as WIN.OCONV,
    ''' and a failed call gives "". MR2 puts a point before the last two digits: "" gives "0.00",
    ''' "5" gives "0.05", "12" gives "0.12" and "1234" gives "12.34".
    ''' </summary>
    Public Function Oconv(ByVal Data As String, ByVal conversion As String) As String
        Select Case conversion
            Case "MR2"
                If Data = "" Then
                    Return "0.00"
                ElseIf Len(Data) = 1 Then
                    Return "0.0" & Data
                ElseIf Len(Data) = 2 Then
                    Return "0." & Data
                Else
                    Return Data.Remove(Len(Data) - 2, 2) & "." & Data.Substring(Len(Data) - 2, 2)
                End If
            Case "MCT"
                Return StrConv(Data, VbStrConv.ProperCase)
            Case "MT"
                Try
                    Dim tmpTime As Date
                    ' Only the time of day is shown, so the base date does not matter: "3660"
                    ' gives 01:01 on a 24-hour system. Non-numeric text gives "".
                    With New DateTime(CInt("06"), CInt("12"), CInt("31"), CInt("00"), CInt("00"), CInt("00"))
                        tmpTime = .AddSeconds(CInt(Data))
                        Return tmpTime.ToShortTimeString
                    End With
                Catch
                    Return ""
                End Try
            Case Else
                Dim tmpData As New PrideRel.DynamicArray
                tmpData.Replace(1, conversion)
                tmpData.Replace(2, Data)
                Try
                    Return CallProg("WIN.OCONV", tmpData).StringVal
                Catch ex As Exception
                    Return ""
                End Try
        End Select
    End Function

    ''' <summary>
    ''' D, MT and the server codes (WIN.ICONV) mirror Oconv. D parses day first in the en-GB
    ''' culture, so "02/01" means the second of January, and returns whole days from the epoch, with
    ''' a fraction when the text has a time. Text that does not parse throws.
    ''' </summary>
    Public Function Iconv(ByVal data As String, ByVal conversion As String) As String
        Dim span As TimeSpan
        Select Case conversion
            Case "D"
                Dim parsedDate As DateTime = Global.System.DateTime.Parse(data, New System.Globalization.CultureInfo("en-GB"))
                Dim epoch As DateTime = New DateTime(1967, 12, 31)
                span = parsedDate - epoch
                Return span.TotalDays
            Case "MT"
                ' Points become colons unless the point is the second character. "14.30" becomes
                ' "14:30", which is not numeric and so gets ":00" added. A numeric "1430" becomes
                ' "14:30". A single "9" stays as it is, its missing minute and second fall back to
                ' "00", and it gives 32400.
                If data.IndexOf(".") <> 1 Then data = data.Replace(".", ":")
                If IsNumeric(data) Then
                    If Len(data) > 2 Then data = data.Remove(Len(data) - 2, 2) & ":" & data.Substring(Len(data) - 2, 2)
                Else
                    data = data & ":00"
                End If
                Dim hour As String
                Try
                    hour = data.Split(CChar(":"))(0)
                Catch ex As Exception
                    hour = "00"
                End Try
                Dim minute As String
                Try
                    minute = data.Split(CChar(":"))(1)
                Catch ex As Exception
                    minute = "00"
                End Try
                Dim second As String
                Try
                    second = data.Split(CChar(":"))(2)
                Catch ex As Exception
                    second = "00"
                End Try
                ' Seconds after midnight, so "14:30:00" gives 52200. An out-of-range part such as
                ' hour 25 makes the DateTime constructor throw, and the result is "".
                Try
                    span = (New DateTime(CInt("1967"), CInt("12"), CInt("31"), CInt(hour), CInt(minute), CInt(second))).Subtract(New DateTime(CInt("1967"), 12, 31, 0, 0, 0))
                    Return span.TotalSeconds
                Catch
                    Return ""
                End Try
            Case Else
                Try
                    Dim tmpdata As New PrideRel.DynamicArray
                    tmpdata.Replace(1, conversion)
                    tmpdata.Replace(2, data)
                    Return CallProg("WIN.ICONV", tmpdata).StringVal
                Catch ex As Exception
                    Return ""
                End Try
        End Select
    End Function

#End Region

#Region "constants"

    ''' <summary>
    ''' Separators used by this class: the setters split an attribute on VM to count its values and
    ''' a value on SVM to count its subvalues, and DmsServerIP ends each resolved address with AM.
    ''' </summary>
    Public Shared ReadOnly Property AM() As String
        Get
            Return Chr(254)
        End Get

    End Property

    Public Shared ReadOnly Property VM() As String
        Get
            Return Chr(253)
        End Get

    End Property

    Public Shared ReadOnly Property SVM() As String
        Get
            Return Chr(252)
        End Get

    End Property

#End Region

#Region "connections"

    ' Document types callers hand to DmsObjects.Functions.GetDocument (031 frmVehicleCopyInvoice):
    ' a vehicle's sales invoice is the document "INVOICE", as the other vehicle invoice callers pass it.
    Public NotInheritable Class DocumentStyles
        Public Const InvoiceDocument As String = "INVOICE"
    End Class

    ' A search option callers pass in locate's vmc place (031 frmAddFactoryOption): CaseSensitive
    ' is vmc 0, so the values of the field are searched; locate compares case-sensitively anyway.
    Public Enum OptionSet
        CaseSensitive = 0
    End Enum

    ' Field numbers by name (026 FrmStockCheckSheets: Fields.Fld01 is field 1, and so on).
    Public Enum Fields
        Fld01 = 1
        Fld02 = 2
        Fld03 = 3
    End Enum

    ' Field numbers of a PARAMETERS sub-record (043 frmShopifySetup: a payment type's name and type;
    ' the Shopify setup's field 3 is the sales-ledger account its payments post to).
    Public Enum SubType
        Name = 1
        Type = 2
        AccessLevel = 3
    End Enum

    ''' <summary>
    ''' Only six values are distinct, 1 to 6; every other name is an alias equal to one of them, so
    ''' the Select Case statements in CreateRecordG and createrecord handle all names. Edit, for
    ''' example, equals ReadLockRecord, which is 2, and gives a locked read.
    ''' </summary>
    Public Enum ReadAction
        ReadRecord = 1
        ReadLockRecord = 2
        ReadCreateRecord = 3
        ReaduCreateRecord = 4
        CreateRecordOnly = 5
        ''' <summary>
        ''' Treated as ReadRecord in CreateRecordG. In createrecord it also switches on the local
        ''' cache for files not in _CacheFileList.
        ''' </summary>
        ReadandCache = 6
        readnew = ReadRecord           ' the same actions under the names DmsObjects uses
        READ_AND_LOCK = ReadLockRecord
        ' Other names the designer files use for these values (aliases).
        _optional = ReadRecord
        Add = ReadCreateRecord
        IAdd = ReadCreateRecord
        all = ReadRecord
        AllCos = ReadRecord
        AllReturnedFieldsInOneCell = ReadRecord
        Balance = ReadRecord
        CacheIfPossible = ReadandCache
        Change = ReadLockRecord
        ClearandRead = ReadRecord
        COPYBINARY = ReadRecord
        Create = ReadCreateRecord
        CREATE_ALL_FIELDS = CreateRecordOnly
        CreateAlways = ReadCreateRecord
        CreateEmpty = CreateRecordOnly
        CreateIfMissing = ReadCreateRecord
        CreateNew = CreateRecordOnly
        CreateNewMem = CreateRecordOnly
        CreateNewRecord = ReadCreateRecord
        CreateNoInit = CreateRecordOnly
        CreateOnly = ReadCreateRecord
        CreateOnNextRead = ReadCreateRecord
        CreateOrOpen = ReadCreateRecord
        CreateRecord = ReadCreateRecord
        CreateRecordForce = CreateRecordOnly
        datareadonly = ReadRecord
        delTEMP = CreateRecordOnly
        Dirty = ReadRecord
        dmAllRecord = ReadRecord
        DMS_LOCK = ReadLockRecord
        DMS_SHARED = ReadRecord
        DMS_SHARED_WRITE = ReadLockRecord
        DmsDisabled = ReadRecord
        DMSINSERT = ReadCreateRecord
        DmsWrite = ReadLockRecord
        DoNotLock = ReadRecord
        DoNotRead = CreateRecordOnly
        DOT = ReadRecord
        Edit = ReadLockRecord
        EDIT_RECORD = ReadLockRecord
        EditDelete = ReadLockRecord
        EraseRecord = ReadCreateRecord
        Exact = ReadRecord
        exclusive = ReadLockRecord
        ExclusiveWrite = ReadLockRecord
        executeReader = ReadRecord
        Existing = ReadRecord
        expandparams = ReadRecord
        Extract = ReadRecord
        Fail = ReadRecord
        Fast = ReadRecord
        FILE_READ = ReadRecord
        FILE_READ_NO_FORMATTING = ReadRecord
        Filed = ReadRecord
        Filtered = ReadRecord
        FindFile = ReadRecord
        FirstDefault = ReadRecord
        FirstMatchingRecord = ReadRecord
        FollowLock = ReadLockRecord
        ForceEdit = ReadLockRecord
        ForUpdate = ReadLockRecord
        FullInfo = ReadRecord
        FullRead = ReadRecord
        [Get] = ReadRecord
        getandlock = ReadLockRecord
        getnullifnotexists = ReadRecord
        HardRead = ReadRecord
        IfNotExists = ReadCreateRecord
        Ignore = ReadRecord
        Insert = ReadCreateRecord
        IsSelect = ReadRecord
        jDefault = ReadRecord
        Junk = CreateRecordOnly
        JustRead = ReadRecord
        KeyValue = ReadRecord
        LeaveLocked = ReadLockRecord
        Load = ReadRecord
        LoadActionAttributes = ReadRecord
        LoadBlock = ReadRecord
        LoadFields = ReadRecord
        Local = ReadRecord
        Locate = ReadRecord
        Lock = ReadLockRecord
        LockForEdit = ReadLockRecord
        LockForUpdate = ReadLockRecord
        LockIfExists = ReadLockRecord
        LOCKING_WRITE = ReadLockRecord
        LogicalLock = ReadLockRecord
        Mandatory = ReadRecord
        MasterKeyOverride = ReadRecord
        MultiValued = ReadRecord
        MustExist = ReadRecord
        NEW_RECORD = ReadCreateRecord
        NoAction = ReadRecord
        NoCase = ReadRecord
        NoInput = ReadRecord
        NoLock = ReadRecord
        NoLockOrFail = ReadRecord
        NoLocks = ReadRecord
        None = ReadRecord
        NoRead = CreateRecordOnly
        Normal = ReadRecord
        NotLocked = ReadRecord
        NullObjectIfNotFound = ReadRecord
        One = ReadRecord
        open = ReadRecord
        OpenFile = ReadRecord
        OpenFileForWriting = ReadLockRecord
        OpenOrCreate = ReadCreateRecord
        OpenRecordNoRestart = ReadRecord
        Overwrite = ReadLockRecord
        Par = ReadRecord
        ParamPickFile = ReadRecord
        Pharases = ReadRecord
        Populate = ReadRecord
        PromptNo = ReadRecord
        Query = ReadRecord
        raExclusive = ReadLockRecord
        RaiseError = ReadRecord
        RaiseErrorIfRecordNotFound = ReadRecord
        rasTraining = ReadRecord
        read = ReadRecord
        READ_ALL_FIELDS = ReadRecord
        read_if_possible = ReadRecord
        ReadActionDimensional = ReadRecord
        ReadAndRefreshLock = ReadLockRecord
        ReadDataWithLockAutoStart = ReadLockRecord
        ReadFirstAndLock = ReadLockRecord
        ReadforUpdateNoAssign = ReadLockRecord
        ReadFull = ReadRecord
        ReadLock = ReadLockRecord
        ReadLocked = ReadLockRecord
        ReadNoLock = ReadRecord
        ReadNoLockOrCreate = ReadCreateRecord
        ReadNone = CreateRecordOnly
        [ReadOnly] = ReadRecord
        ReadOnly_Renamed = ReadRecord
        readonlyrecord = ReadRecord
        ReadonMove = ReadRecord
        ReadOrBlank = ReadCreateRecord
        ReadOrCreate = ReadCreateRecord
        ReadTrueOrCreate = ReadCreateRecord
        ReadVariable = ReadRecord
        ReadWait = ReadLockRecord
        ReadWithNoLocking = ReadRecord
        ReadWrite = ReadLockRecord
        recordsfound = ReadRecord
        RecreateRecord = CreateRecordOnly
        RefreshLock = ReadLockRecord
        RefreshProtect = ReadLockRecord
        Report = ReadRecord
        Response = ReadRecord
        retHashtable = ReadRecord
        Rewind = ReadRecord
        save = ReadLockRecord
        Search = ReadRecord
        Security = ReadRecord
        SecurityCheck = ReadRecord
        SendJSON = ReadRecord
        SharedLock = ReadLockRecord
        Silent = ReadRecord
        SILENTWRITE = ReadLockRecord
        [SINGLE] = ReadRecord
        Standard = ReadRecord
        [Static] = ReadRecord
        STRICT = ReadRecord
        TABLE_RECORD = ReadRecord
        TryRead = ReadRecord
        Undefined = ReadRecord
        UNLOCKED_READ = ReadRecord
        Update = ReadLockRecord
        UpdateAction = ReadLockRecord
        UseKey = ReadRecord
        View = ReadRecord
        Warning = ReadRecord
        WithLock = ReadLockRecord
        Write = ReadLockRecord
        WriteLock = ReadLockRecord
        acReadAction = ReadRecord
        AUDIT = ReadRecord
        BlankRecord = CreateRecordOnly
        clear = CreateRecordOnly
        CreateBlank = CreateRecordOnly
        CreateIfNone = ReadCreateRecord
        Delete = ReadRecord
        DontMove = ReadRecord
        DontRead = CreateRecordOnly
        EieioKeepLock = ReadLockRecord
        FIRST_UPDATE = ReadLockRecord
        FirstTime = ReadRecord
        GreaterEqual = ReadRecord
        InsertbyParameter = ReadCreateRecord
        Locked = ReadLockRecord
        mxAccept = ReadRecord
        NoRetryLockedRecord = ReadLockRecord
        OpenAndLeaveOpen = ReadLockRecord
        OpenForEdit = ReadLockRecord
        ReadForEdit = ReadLockRecord
        ReadForRecordLock = ReadLockRecord
        ReadInNewMode = ReadRecord
        WholeRecord = ReadRecord
    End Enum
    ' Field numbers callers name through dms.ClsData (007 frmYearEndreport: the report index goes after the two dates its form binds to fields 1 and 2).
    Public Enum ClsData
        Index = 3
    End Enum

    ''' <summary>
    ''' Reads the 64-bit flag once from OSLibraryFunctions for Is64BitOperatingSystem.
    ''' </summary>
    Private Sub GetOSType()
        Dim tmpCls As New OSLibraryFunctions
        _is64BitOS = tmpCls.Is64BitOS
        tmpCls = Nothing
    End Sub

    Public Shared Sub GetConnectionSettings(Optional svrName As String = "")

        Dim ServerData As String()
        Dim Webservers As Integer

        Dim dmsConnection As New Global.Navigator.Core.Common.ConnectionSettings()
        Dim IniFile As String = FolderHelper.IniFileLocation
        With dmsConnection
            .IsStaging = False
            Try
                If File.Exists(IniFile) Then

                    If File.ReadAllText(IniFile).IndexOf(Environment.NewLine) <> 0 Then
                        ServerData = File.ReadAllText(IniFile).Split(CChar(Environment.NewLine))
                        .DmsServerName = ServerData(0)

                        Try
                            .IsSecure = ServerData(1).Trim = "1"
                        Catch
                            .IsSecure = False
                        End Try


                        If .IsSecure Then
                            Try
                                Webservers = CInt(ServerData(2).Trim)
                                .WebserverQty = Webservers
                                ' A count of zero or less, or one that does not parse, means the
                                ' default count and a random web server between 1 and that count.
                                ' A valid count leaves SelectedWebServer as the new settings
                                ' object has it.
                                If .WebserverQty <= 0 Then
                                    .WebserverQty = .DefaultWebserverQty
                                    .SelectedWebServer = RandomNumber(.WebserverQty)
                                End If
                            Catch ex As Exception
                                .WebserverQty = .DefaultWebserverQty
                                .SelectedWebServer = RandomNumber(.WebserverQty)
                            End Try
                            If ServerData.Length > 3 Then .IsStaging = CBool(ServerData(3))
                        End If


                    Else
                        .IsSecure = False
                    End If

                End If


            Catch ex As Exception
                ' A file that cannot be read is logged and the settings are still handed over,
                ' with IsSecure False and no server name unless svrName gives one.
                LogError("DorleVo.clsDmsData.IsUsingSecureCalls() - Error loading INI file: " & ex.Message)
                .IsSecure = False
            End Try
        End With
        If svrName <> "" Then dmsConnection.DmsServerName = svrName
        NavigatorSessionManager.LegacyHandShake(dmsConnection)
    End Sub

    ''' <summary>
    ''' Returns 1 to n inclusive, so n = 3 gives 1, 2 or 3. The generator is seeded with the current
    ''' millisecond, so calls in the same millisecond give the same number.
    ''' </summary>
    Private Shared Function RandomNumber(ByVal n As Integer) As Integer
        Dim r As System.Random = New Random(Global.System.DateTime.Now.Millisecond)
        Return r.Next(1, n + 1)
    End Function

#End Region

#Region "more connection stuff"

    ''' <summary>
    ''' Shows the text on NavDiag when one is set and appends it, with date and time, to the log
    ''' file when that exists. When neither exists it turns itself off for the rest of the
    ''' instance's life.
    ''' </summary>
    Private Sub DiagnosticMessage(ByVal Text As String)
        If Not _NoDiag Then
            Try
                If Not IsNothing(NavDiag) Then NavDiag.ShowMsg(Text)
            Catch
            End Try
            Try
                If File.Exists(LogFile()) Then
                    Using LogWriter As System.IO.StreamWriter = System.IO.File.AppendText(LogFile())
                        LogWriter.Write(vbNewLine & Date.Now.ToShortDateString & " - " & Date.Now.ToLongTimeString & " : " & Text)
                    End Using
                Else
                    If IsNothing(NavDiag) Then _NoDiag = True
                End If

            Catch

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Same lazy load as IsSecure, but without ?., so settings that are still missing after the
    ''' load make the getter throw.
    ''' </summary>
    Public ReadOnly Property ServerName() As String
        Get
            If IsNothing(NavigatorSessionManager.GetCurrentSession().Settings) Then
                GetConnectionSettings()
            End If
            Return NavigatorSessionManager.GetCurrentSession().Settings.DmsServerName
        End Get

    End Property

    ''' <summary>
    ''' Always uses a new DmsRemotes, never the transport server, and does not add the staff suffix
    ''' CallProg adds. The server name is passed only when webService is True and a name is set. If
    ''' that call throws, it is retried once without the name, and a second failure reaches the
    ''' caller.
    ''' </summary>
    Public Function CallProg(ByVal progName As String, ByVal parameters As PrideRel.DynamicArray, ByVal webService As Boolean) As PrideRel.DynamicArray
        CallProg = New PrideRel.DynamicArray
        Dim dmsCalls As New DmsRemotes
        Try
            If ServerName = String.Empty Or Not webService Then
                CallProg = dmsCalls.CallProg(progName, parameters)
            Else
                CallProg = dmsCalls.CallProg(progName, parameters, ServerName)
            End If
        Catch
            CallProg = dmsCalls.CallProg(progName, parameters)
        End Try
        dmsCalls = Nothing
    End Function

    Private ReadOnly _dmsServer As DmsServerV2

    ''' <summary>
    ''' Asks the global DMS user only while the cache is empty; when there is no user it returns ""
    ''' without caching, so the next read tries again.
    ''' </summary>
    Public Property SessionId() As String
        Get
            If _sessionid = "" Then
                Try
                    If IsNothing(Extensions.[Global].DmsUser) Then Return "" Else _sessionid = Extensions.[Global].DmsUser.GlobalSessionId
                Catch
                    Return ""
                End Try
            End If
            Return _sessionid
        End Get
        Set(value As String)
            _sessionid = value
        End Set
    End Property

    ''' <summary>
    ''' Fills a blank column header in place: attribute 1 gets "Col" plus the column number, and
    ''' attribute 2 gets the type code "10", which maps to no special type, so column 3 becomes a
    ''' text column named "Col3".
    ''' </summary>
    Private Sub ValidateColumnData(ByVal data As PrideRel.DynamicArray, ByVal columnNo As Integer)

        If String.IsNullOrWhiteSpace(data?.Extract(1, columnNo)) Then data?.Replace(1, columnNo, $"Col{columnNo}")
        If String.IsNullOrWhiteSpace(data?.Extract(2, columnNo)) Then data?.Replace(2, columnNo, "10")

    End Sub

    ''' <summary>
    ''' Turns a grid-shaped array into a one-table DataSet. Attribute 1 holds the column names, one
    ''' value each, attribute 2 their type codes, and attributes 3 onward the rows. The column count
    ''' comes from the values of attribute 1, and blank headers are filled by ValidateColumnData
    ''' first.
    ''' </summary>
    Public Function GetDataSet(ByVal data As PrideRel.DynamicArray) As DataSet
        Dim returnData As New DataSet
        Dim tempTable As New DataTable

        Dim dc As New DataColumn()
        Dim columns As Integer = data.DCount(1)
        Dim rows As Integer = data.DCount
        Dim c As Integer = 0
        Dim values(columns - 1) As String
        Dim dataType As String = ""

        tempTable.TableName = "Data"
        For i As Integer = 1 To columns

            ValidateColumnData(data, i)
            Dim column As New DataColumn(data.Extract(1, i))
            column.Caption = data?.Extract(1, i)
            dc = column
            Try
                ' The type is the first character of the code, or the second when the first is T,
                ' S or s; TA, TM and TX always mean Decimal. So "TD" gives DateTime, "SB" Boolean,
                ' "R" Decimal and anything else a string column.
                dataType = data.Extract(2, i).Substring(0, 1)
                If dataType = "T" Or dataType = "S" Or dataType = "s" Then dataType = data.Extract(2, i).Substring(1, 1)
                If data.Extract(2, i).Length >= 2 Then
                    Select Case data.Extract(2, i)?.Substring(0, 2)
                        Case "TA", "TM", "TX"
                            dataType = "R"
                    End Select
                End If
                If dataType = "R" Then dc.DataType = GetType(Decimal)
                If dataType = "D" Or dataType = "d" Then dc.DataType = GetType(DateTime)
                If dataType = "B" Then dc.DataType = GetType(Boolean)
            Catch ex As Exception
            End Try
            tempTable.Columns.Add(dc)
        Next
        tempTable.BeginLoadData()
        ' Rows start at attribute 3 because attributes 1 and 2 hold the header. The values array
        ' is reused for each row, and Rows.Add copies it into a new row.
        For i As Integer = 3 To rows
            Try
                For v As Integer = 1 To columns
                    ' Dates that IsDate rejects and numbers that IsNumeric rejects become Nothing
                    ' so the typed column takes no bad text. Boolean columns take "1" as True and
                    ' anything else as False.
                    If tempTable.Columns(v - 1).DataType Is GetType(DateTime) Then
                        If IsDate(data.Extract(i, v)) Then
                            values(v - 1) = data.Extract(i, v)
                        Else
                            values(v - 1) = Nothing
                        End If
                    ElseIf tempTable.Columns(v - 1).DataType Is GetType(Decimal) Then
                        If IsNumeric(data.Extract(i, v)) Then
                            values(v - 1) = data.Extract(i, v)
                        Else
                            values(v - 1) = Nothing
                        End If
                    ElseIf tempTable.Columns(v - 1).DataType Is GetType(Boolean) Then
                        If data.Extract(i, v) = "1" Then
                            ' values is a String array, so True is stored as "True" and
                            ' converted back by the Boolean column.
                            values(v - 1) = True
                        Else
                            values(v - 1) = False
                        End If
                    Else
                        values(v - 1) = data.Extract(i, v)
                    End If
                Next
            Catch ex As Exception
            End Try
            tempTable.Rows.Add(values)
        Next 'rows
        tempTable.EndLoadData()
        returnData.Tables.Add(tempTable)
        Return returnData
    End Function

    ''' <summary>
    ''' Main synchronous server call. With the transport factory it goes to _dmsServer, and
    ''' exceptions reach the caller. Otherwise it uses a new DmsRemotes, appending staff number,
    ''' server name and ":1" to the program name, so "WIN.VERSION" for staff 42 on server "S1" is
    ''' sent as "WIN.VERSION:42:S1:1". There any exception is swallowed, and the result can be
    ''' Nothing.
    ''' </summary>
    Public Function CallProg(ByVal progName As String, ByVal parameters As PrideRel.DynamicArray) As PrideRel.DynamicArray
        Dim Output As PrideRel.DynamicArray

        Dim guidValue As Guid = Nothing
        Dim startTime As DateTime = Now

        If NavigatorSessionManager.GetCurrentSession().Settings.Transport.UsesTransportFactory Then

            Output = _dmsServer.CallProg(progName, parameters)


        Else

            Dim dmsCalls As DmsRemotes = Nothing
            Output = Nothing

            Log("[" & guidValue.ToString & "] Calling Progname =" & progName)

            Try
                Dim returnName As String

                dmsCalls = New DmsRemotes
                progName &= ":" & Extensions.[Global].DmsUser.StaffNo & ":" & ServerName & ":1"
                Output = dmsCalls.CallProg(progName, parameters)
                returnName = Output.StringVal
            Catch ex As Exception
            Finally
                ' The DmsRemotes is disposed after every call, successful or not.
                If dmsCalls IsNot Nothing Then dmsCalls.Dispose()
                dmsCalls = Nothing
            End Try
            Log("[" & guidValue.ToString & "]Finished Calling Progname =" & progName & "          Time (ms): =" & (Now - startTime).TotalMilliseconds)

        End If

        Return Output
    End Function

    ''' <summary>
    ''' Returns the file's bytes or Nothing. The legacy branch returns Nothing when DmsRemotes
    ''' cannot be created, when it returns no data, and after a logged read failure. Each step is
    ''' logged with the elapsed milliseconds.
    ''' </summary>
    Public Function ReadFile(ByVal FileName As String) As Byte()
        Dim guidValue As Guid = Nothing
        Dim startTime As DateTime = Now

        Dim ByteArray() As Byte
        Log("[" & guidValue.ToString & "] Reading File " & FileName)

        If NavigatorSessionManager.GetCurrentSession().Settings.Transport.UsesTransportFactory Then

            Return _dmsServer.ReadFile(FileName)
        Else

            ByteArray = Nothing
            Dim dmscalls As DmsRemotes = Nothing
            Try
                dmscalls = New DmsRemotes()
            Catch ex As Exception
                Return Nothing
            End Try

            Try
                Try

                    ByteArray = dmscalls.ReadFile(FileName)
                    If IsNothing(ByteArray) Then Return Nothing
                Catch ex As Exception
                    Log("[" & guidValue.ToString & "] Failed Reading File =" & FileName & " " & ex.InnerException.ToString & "     Time (ms): =" & (Now - startTime).TotalMilliseconds)
                End Try
                Log("[" & guidValue.ToString & "] Finished Reading File =" & FileName & "          Time (ms): =" & (Now - startTime).TotalMilliseconds)


                Return ByteArray

            Catch ex As Exception
                DiagnosticMessage("DorleVo.clsDmsData.ReadFile() - Error invoking DmsRemotes.ReadFile: " & ex.Message)
                Return Nothing
            End Try
        End If
    End Function

    ''' <summary>
    ''' Reads length bytes starting at offset through whichever transport the settings choose; a
    ''' legacy failure gives Nothing.
    ''' </summary>
    Public Function ReadFile(ByVal FileName As String, ByVal offset As Integer, ByVal length As Integer) As Byte()
        If NavigatorSessionManager.GetCurrentSession().Settings.Transport.UsesTransportFactory Then
            Return _dmsServer.ReadFile(FileName, offset, length)
        Else
            Dim Dmscalls As DmsRemotes = New DmsRemotes()
            Try

                Return (Dmscalls.ReadFile(FileName, offset, length))

            Catch ex As Exception
                Return Nothing
            End Try

        End If
    End Function

    ''' <summary>
    ''' In the legacy branch Nothing converts to 0 for an Integer result, so a failed size query
    ''' reads as an empty file.
    ''' </summary>
    Public Function GetFileSize(ByVal filename As String) As Integer
        If NavigatorSessionManager.GetCurrentSession().Settings.Transport.UsesTransportFactory Then
            Return _dmsServer.GetFileSize(filename)
        Else
            Dim DMScalls As DmsRemotes = New DmsRemotes()
            Try

                Return (DMScalls.GetFileSize(filename))

            Catch ex As Exception
                Return Nothing
            End Try
        End If
    End Function

    ''' <summary>
    ''' Writes through DmsRemotes in every transport mode, even when the settings use the transport
    ''' factory; failures are swallowed inside clsWriteFile.
    ''' </summary>
    Public Sub WriteFile(ByVal filename As String, ByVal ByteArray() As Byte)
        Dim wf As New clsWriteFile() With {.FileName = filename, .ByteArray = ByteArray}
        wf.WriteFile()

    End Sub

    ''' <summary>
    ''' Carries the file name and bytes so the write can run as a parameterless Action, which
    ''' WriteFileAsync hands to Task.Run.
    ''' </summary>
    Private Class clsWriteFile
        Public FileName As String
        Public ByteArray() As Byte

        Public Sub WriteFile()
            Dim Dmscalls As DmsRemotes = New DmsRemotes()
            Try

                Dmscalls.WriteFile(FileName, ByteArray)

            Catch ex As Exception
                Return
            End Try
            Return
        End Sub
    End Class
#End Region

#Region "dataset"

    ''' <summary>
    ''' Builds the same kind of table as GetDataSet from a stored record, without filling blank
    ''' headers. Attribute 2's first character is read outside any Try, so an empty type code throws
    ''' to the caller. A failing cell is reported per cell instead of skipping the whole row.
    ''' </summary>
    Public Function BuildDataSet(ByVal RecordName As String) As DataSet
        Dim returnData As New DataSet
        Dim tempTable As New DataTable
        Dim tempdata As PrideRel.DynamicArray = Me.record(RecordName)

        Dim dc As DataColumn
        Dim columns As Integer = tempdata.DCount(1)
        Dim rows As Integer = tempdata.DCount
        Dim r As Integer

        Dim values(columns - 1) As String
        Dim dataType As String = ""


        tempTable.TableName = "Data"

        For i As Integer = 1 To columns
            Dim column As New DataColumn(tempdata.Extract(1, i))
            column.Caption = tempdata.Extract(1, i)


            dataType = tempdata.Extract(2, i).Substring(0, 1)
            If dataType = "T" Or dataType = "S" Or dataType = "s" Then dataType = tempdata.Extract(2, i).Substring(1, 1)

            Try
                Dim tempString As String = tempdata.Extract(2, i)
                ' Only codes longer than two characters are cut, so "TA" and "TAX" both become
                ' Decimal and a single "T" stays as it is.
                If tempString.Length > 2 Then tempString = tempString.Substring(0, 2)

                Select Case tempString
                    Case "TA", "TM", "TX"
                        dataType = "R"
                End Select

            Catch
            End Try


            If dataType = "R" Then
                column.DataType = GetType(Decimal)
            End If

            Try
                If dataType = "D" Or dataType = "d" Then
                    Try
                        column.DataType = GetType(DateTime)
                    Catch
                    End Try
                End If
            Catch
            End Try

            If dataType = "B" Then
                Try
                    column.DataType = GetType(Boolean)
                Catch
                End Try
            End If


            Try
                tempTable.Columns.Add(column)
            Catch
            End Try
        Next
        tempTable.BeginLoadData()
        For r = 3 To rows
            For i As Integer = 1 To columns
                Try
                    If tempTable.Columns(i - 1).DataType Is GetType(DateTime) Then
                        If IsDate(tempdata.Extract(r, i)) Then
                            values(i - 1) = tempdata.Extract(r, i)
                        Else
                            values(i - 1) = Nothing
                        End If
                    ElseIf tempTable.Columns(i - 1).DataType Is GetType(Decimal) Then
                        If IsNumeric(tempdata.Extract(r, i)) Then
                            values(i - 1) = tempdata.Extract(r, i)
                        Else
                            values(i - 1) = Nothing
                        End If
                    ElseIf tempTable.Columns(i - 1).DataType Is GetType(Boolean) Then
                        If tempdata.Extract(r, i) = "1" Then
                            values(i - 1) = True
                        Else
                            values(i - 1) = False
                        End If
                    Else
                        values(i - 1) = tempdata.Extract(r, i)
                    End If
                Catch ex As Exception
                    ' Reports each failing cell either as a message box or, when OperatingSilent
                    ' is set, through ErrorEncountered, then carries on with the next cell.
                    If Not OperatingSilent Then DmsMsgbox("Error: " + ex.Message, MsgBoxStyle.Critical, "Navigator Foundation Error!") Else RaiseEvent ErrorEncountered(ex.Message, ex)
                End Try
            Next
            tempTable.Rows.Add(values)
        Next
        tempTable.EndLoadData()
        returnData.Tables.Add(tempTable)
        Return returnData

    End Function

    ''' <summary>
    ''' Writes the view's table into a fresh record, column by column as attributes and row by row
    ''' as values: row 2, column 3 goes to data(name, 3, 2). Only Dset.Table is read, so the view's
    ''' sort and filter do not apply. A cell CStr cannot convert, such as a DBNull, is skipped and
    ''' its position stays empty. Each write raises or queues a refresh.
    ''' </summary>
    Public Sub ExportDataSetToDynArray(ByVal Dset As DataView, ByVal RecordName As String)

        CreateRecordOnly(RecordName)
        resetrecord(RecordName)
        Dim Rw As DataRow
        Dim colcount As Integer = Dset.Table.Columns.Count
        Dim rwcount As Integer
        Dim colIndex As Integer


        For Each Rw In Dset.Table.Rows
            rwcount += 1
            For colIndex = 1 To colcount
                Try
                    Me.data(RecordName, colIndex, rwcount) = CStr(Rw(colIndex - 1))
                Catch e As Exception
                End Try

            Next
        Next

    End Sub

#End Region

#Region "popups"
    ''' <summary>
    ''' Result holder for InputBoxWithCust: the typed answer and the customer type chosen on the
    ''' popup.
    ''' </summary>
    Public Class InputBoxWithCustomerSelect
        Private ans As String
        Public Property Answer As String
            Get
                Return ans
            End Get
            Set(value As String)
                ans = value
            End Set
        End Property

        Private cust As String
        Public Property CustomerType As String
            Get
                Return cust
            End Get
            Set(value As String)
                cust = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Shows the popup modally, reads both answers only after it closes, and disposes it before
    ''' returning them.
    ''' </summary>
    Public Function InputBoxWithCust(ByVal Label As String, ByVal Title As String, ByVal SelectCustType As Boolean, Optional ByVal Text As String = "") As InputBoxWithCustomerSelect
        Dim InBox As New frmDmsPopup(Label, Title, False, Text, SelectCustType)
        InBox.ShowDialog()
        Dim result As New InputBoxWithCustomerSelect
        result.Answer = InBox.Answer
        result.CustomerType = InBox.CustType
        InBox.Dispose()
        InBox = Nothing
        Return result
    End Function

    Public Function InputBox(ByVal Label As String, ByVal Title As String, Optional ByVal Text As String = "") As String
        Dim result = String.Empty
        Return InputBox(Label, Title, False, Text, False)
    End Function

    ' A number as the starting text (callers pass a quantity), shown as its text.
    Public Function InputBox(ByVal Label As String, ByVal Title As String, ByVal Text As Integer) As String
        Return InputBox(Label, Title, CStr(Text))
    End Function


    ''' <summary>
    ''' password is passed to frmDmsPopup; the answer is read after the modal dialog closes and
    ''' before the form is disposed.
    ''' </summary>
    Public Function InputBox(label As String, title As String, password As Boolean, Optional Text As String = "", Optional selectCustType As Boolean = False) As String
        Dim InBox As New frmDmsPopup(label, title, password, Text, selectCustType)
        InBox.ShowDialog()
        Dim result As String
        result = InBox.Answer
        InBox.Dispose()
        Return result

    End Function

    Private WithEvents bgPw As BackgroundWorker

    Private _pwText As String = String.Empty

    Private _splashScreen As SplashScreenManager

    Private Sub PleaseWaitShow()

    End Sub

    Public Sub PleaseWait()


    End Sub

    Public Sub PleaseWait(ByVal Text As String)

    End Sub

    Public Sub PleaseWaitClear()

    End Sub

    ''' <summary>
    ''' Formats a raw day count as dd/MM/yy in the same way as dataDate. Non-numeric text gives "",
    ''' and CInt rounds a fractional count first, so "1.5" counts as 2 days.
    ''' </summary>
    Public Function DateOConv(ByVal [Date] As String) As String
        If IsNumeric([Date]) = False Then
            Return ""
        End If
        Try
            With New DateTime(CInt("1967"), CInt("12"), CInt("31")).AddDays(CInt([Date]))
                Return Format(.Day, "00") & "/" & Format(.Month, "00") & "/" & .Year.ToString.Remove(0, 2)
            End With
        Catch
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Truncates to two decimals rather than rounding: "12.345" gives "12.34", "12.5" gives "12.50"
    ''' and "12" gives "12.00". Non-numeric text comes back unchanged.
    ''' </summary>
    Public Function FormatCurrency(ByVal Text As String) As String

        If IsNumeric(Text) Then
            If Text.IndexOf(".") > 0 Then
                Dim text2 = Text.Split(CChar("."))
                If Len(text2(1)) = 1 Then text2(1) = text2(1) & "0"
                If Len(text2(1)) > 2 Then text2(1) = text2(1).Substring(0, 2)
                Return text2(0) & "." & text2(1)
            Else
                Return Text & ".00"
            End If
        Else
            Return Text
        End If

    End Function

    Public Function PopupTableSelector(ByVal description As String, ByVal tableName As String, ByVal allowCreate As Boolean,
        ByVal currentData As String) As String
        Return PopupTableSelector(description, tableName, allowCreate, currentData, "PROFILE.TABLES")
    End Function

    ''' <summary>
    ''' Shows the table selector modally and returns its Data, the selected code, after the dialog
    ''' closes; the form is disposed before returning.
    ''' </summary>
    Public Function PopupTableSelector(ByVal description As String, ByVal tableName As String, Optional ByVal allowCreate As Boolean = False, Optional ByVal currentData As String = "", Optional ByVal fileName As String = "PROFILE.TABLES") As String
        Dim tableSelector As New frmProfileTableSelection(description, tableName, allowCreate, currentData,
                                                          fileName)

        tableSelector.ShowDialog()
        Dim data As String
        data = tableSelector.Data
        tableSelector.Dispose()
        Return data

    End Function

    Public Function PopupTableSelectorReturningDescription(ByVal description As String, ByVal tableName As String,
                                                           ByVal allowCreate As Boolean, ByVal currentData As String) As String
        Return PopupTableSelectorReturningDescription(description, tableName, allowCreate, currentData, "PROFILE.TABLES")
    End Function

    ''' <summary>
    ''' Same dialog as PopupTableSelector, but returns the selected entry's DataDescription instead
    ''' of its Data.
    ''' </summary>
    Public Function PopupTableSelectorReturningDescription(ByVal description As String, ByVal tableName As String,
                                                           Optional ByVal allowCreate As Boolean = False, Optional ByVal currentData As String = "", Optional ByVal fileName As String = "PROFILE.TABLES") As String

        Dim tableSelector As New frmProfileTableSelection(description, tableName, allowCreate, currentData, fileName)
        tableSelector.ShowDialog()
        Dim data = tableSelector.DataDescription
        tableSelector.Dispose()
        Return data
    End Function

    ''' <summary>
    ''' Embeds the editor in ctl and shows it without waiting. The form now belongs to ctl's
    ''' Controls and is not disposed here.
    ''' </summary>
    Public Overloads Sub EditProfileTable(ByVal TableName As String, ByVal Description As String, ByRef ctl As Control)
        Dim lEdit As New frmLookupEdit(TableName)
        lEdit.Description = Description
        lEdit.MakeContained()
        ctl.Controls.Add(lEdit)
        lEdit.Show()
        lEdit = Nothing
    End Sub

    ''' <summary>
    '''  This subroutine opens a lookup table for editing.  The table is for holding the description of unique itmes String
    ''' for instance CloseTypes.  Therefore, the first field is always Description.
    ''' </summary>
    Public Overloads Sub EditProfileTable(ByVal TableName As String, ByVal Description As String)
        Dim lEdit As New frmLookupEdit(TableName)
        lEdit.Description = Description
        lEdit.ShowDialog()
        lEdit.Dispose()
    End Sub

#End Region

#Region "vatstuff"

    ''' <summary>
    ''' Loads the "VatParameter" record once and reloads it only while it is missing or empty,
    ''' caching it locally through ReadandCache. The company-specific item is tried first, then the
    ''' plain VAT.RATES item. The rate is value RateCode of attribute 2 times 100, so a stored "0.2"
    ''' gives 20. Codes below 1 give 0, and a blank rate makes CDec throw to the caller.
    ''' </summary>
    Public ReadOnly Property VatRate(ByVal RateCode As Integer) As Decimal
        Get
            If Not RecordExists("VatParameter") Or StringExtensions.IsNullOrEmpty(record("VatParameter").StringVal) Then
                Try
                    createrecord("VatParameter", "PARAMETERS", "VAT.RATES." & Extensions.[Global].DmsUser.CompanyNo, ReadAction.ReadandCache)
                    If data("VatParameter", 1) = "" Then _
                        createrecord("VatParameter", "PARAMETERS", "VAT.RATES", ReadAction.ReadandCache)
                Catch
                    createrecord("VatParameter", "PARAMETERS", "VAT.RATES", ReadAction.ReadandCache)
                End Try

            End If

            If RateCode < 1 Then Return "0"
            Return CDec(data("VatParameter", 2, RateCode)) * 100
        End Get
    End Property

#End Region

#Region "Licencing"

    ''' <summary>
    ''' An empty code is always licensed. Otherwise the cached LICENCED.PRODUCTS list is read, and
    ''' "All" anywhere in it licenses every code. Any error gives False.
    ''' </summary>
    Public Function HasLicenceFromDb(licenceCode As String)
        Try
            If licenceCode = "" Then

                Return True

            End If
            createrecord("licencedproductsfromdb", "PARAMETERS", "LICENCED.PRODUCTS", ReadAction.ReadandCache)
            If locate("licencedproductsfromdb", "All") <> 0 Then Return True
            If locate("licencedproductsfromdb", licenceCode) = 0 Then Return False
            Return True

        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' DocMail is checked against the PARAMETERS item LICENCED.PRODUCTS. Every other code is
    ''' checked against the current user's licence text, copied once into the "LicencedProducts"
    ''' record while its attribute 1 is still empty. "All" licenses everything, and any error gives
    ''' False.
    ''' </summary>
    Public Function hasLicence(ByVal LicenceCode As String)

        Try
            If LicenceCode = "DocMail" Then
                createrecord("Mail", "PARAMETERS", "LICENCED.PRODUCTS", ReadAction.ReadandCache)
                If locate("Mail", LicenceCode) = 0 Then Return False

                Return True
            Else
                If data("LicencedProducts", 1) = "" Then
                    CreateRecordOnly("LicencedProducts")
                    record("LicencedProducts").StringVal = Extensions.[Global].DmsUser.Licence

                End If

                If LicenceCode = "" Then
                    Return True

                End If
                If locate("LicencedProducts", "All") <> 0 Then Return True

                If locate("LicencedProducts", LicenceCode) = 0 Then

                    Return False
                End If

                Return True
            End If

        Catch ex As Exception
            Return False
        End Try

    End Function

#End Region

#Region "dates"
    ''' <summary>
    ''' Puts the year into "easterargs", calls EASTER.DAY, and parses the reply text into an
    ''' EasterInfo. Both scratch records are overwritten on each call.
    ''' </summary>
    Public Function Easter(year As Integer) As EasterInfo
        CreateRecordOnly("easterargs")
        CreateRecordOnly("easterres")
        data("easterargs", 1) = year.ToString
        record("easterres") = CallProg("EASTER.DAY", record("easterargs"))
        Return New EasterInfo(record("easterres").StringVal)

    End Function


    Public Shared Function ProgramsDirectory()
        Return ((Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles)).ToString & "\")
    End Function

    ''' <summary>
    ''' Begin compatibility (where possible) code with jRcs
    ''' </summary>
    Public Shared Function FirstOfMonth() As Date
        Dim tmpDate As Date = Date.Now
        Return New Date(tmpDate.Year, tmpDate.Month, 1, 0, 0, 0)
    End Function

    ''' <summary>
    ''' Divisible by four is a leap year unless the year ends in "00", which must also be divisible
    ''' by 400: 1900 gives False, 2000 True, 2024 True.
    ''' </summary>
    Public Shared Function IsLeapYear(Year As Integer) As Boolean
        Dim bLeap As Boolean = False
        Try

            If Year Mod 4 = 0 Then
                If Year.ToString("0000").EndsWith("00") Then
                    bLeap = (Year Mod 400 = 0)
                Else
                    bLeap = True
                End If

            End If
        Catch

            Throw
        End Try
        Return bLeap
    End Function

    ''' <summary>
    ''' Counts from 1 January of the same year, so that day is 0. Convert.ToInt32 rounds the
    ''' fractional day, so 13:00 on 1 January already gives 1.
    ''' </summary>
    Public Shared Function DayNumberOfYear(ThisDate As Date) As Integer
        Dim tmpDate As New Date(ThisDate.Year, 1, 1, 0, 0, 0)
        Dim ts As TimeSpan = ThisDate.Subtract(tmpDate)
        Return Convert.ToInt32(ts.TotalDays)
    End Function

    ''' <summary>
    ''' The day before the first of next month, at midnight.
    ''' </summary>
    Public Shared Function LastOfMonth() As Date
        Dim tmpDate As Date = FirstOfMonth()
        tmpDate = tmpDate.AddMonths(1)
        Return tmpDate.AddDays(-1)
    End Function

    ''' <summary>
    ''' Shared epoch for the Internal and FromPick helpers, the day before the start of 1968. Each
    ''' helper sets it when it is still Date.MinValue, so they work before any instance exists.
    ''' </summary>
    Public Shared PICK_EPOCH As DateTime
    ''' <summary>
    ''' Day count of the first of this month from PICK_EPOCH, on the same scale as the stored date
    ''' fields.
    ''' </summary>
    Public Shared Function FirstOfMonthInternal() As Long
        Dim tmpDate As Date = clsDmsData.FirstOfMonth
        If PICK_EPOCH = Date.MinValue Then PICK_EPOCH = New Date(1968, 1, 1, 0, 0, 0).AddDays(-1)
        Return DateDiff(DateInterval.Day, PICK_EPOCH, tmpDate)
    End Function

    ''' <summary>
    ''' Same as FirstOfMonthInternal for the last day of this month.
    ''' </summary>
    Public Shared Function LastOfMonthInternal() As Long
        Dim tmpDate As Date = clsDmsData.LastOfMonth
        If PICK_EPOCH = Date.MinValue Then PICK_EPOCH = New Date(1968, 1, 1, 0, 0, 0).AddDays(-1)
        Return DateDiff(DateInterval.Day, PICK_EPOCH, tmpDate)
    End Function

    Public Shared Function DateFromPick(DateIn As Long) As DateTime
        If PICK_EPOCH = Date.MinValue Then PICK_EPOCH = New Date(1968, 1, 1, 0, 0, 0).AddDays(-1)
        ' Adds DateIn days to PICK_EPOCH, so 1 gives 1 January 1968, with or without an instance
        ' built first.
        Return clsDmsData.PICK_EPOCH.AddDays(DateIn)
    End Function

    ' End compatibility (where possible) code with jRcs

#End Region

#Region "Other Functions"

    Function DmsServerIP() As String
        Dim result As String = String.Empty
        Dim namefound As Boolean = False
        Try
            Dim filename = FolderHelper.IniFileLocation
            If File.Exists(filename) Then
                Dim info As New IO.StreamReader(filename)
                Dim st As String
                st = info.ReadLine
                info.Close()
                If st.Length > 0 Then
                    If st.IndexOf(".") > 0 Then
                        Dim sp() As String = st.Split(New Char() {"."c})
                        For Each s As String In sp
                            If Not IsNumeric(s) Then
                                namefound = True
                            End If
                        Next
                    End If
                End If
                If namefound = False Then
                    result = st
                Else
                    Dim builder As New System.Text.StringBuilder
                    For Each currentAddress As System.Net.IPAddress In System.Net.Dns.GetHostAddresses(st)
                        builder.AppendFormat("{0}{1}", currentAddress, AM)
                    Next
                    result = builder.ToString()
                End If


            End If
        Catch

        End Try

        Return result
    End Function

    Public Sub Dispose1() Implements IDisposable.Dispose


    End Sub

    ''' <summary>
    ''' Shows the custom message form modally and returns the result it recorded when closed.
    ''' </summary>
    Public Shared Function DmsMsgbox(ByVal prompt As String, Optional ByVal buttons As MsgBoxStyle = Nothing,
                               Optional ByVal title As Object = Nothing) As MsgBoxResult


        Dim msg As New frmDmsMessageBox(prompt, buttons, title)

        msg.ShowDialog()
        Return msg.result

    End Function

    ''' <summary>
    ''' Appends a time-stamped line only when the log file already exists; any write error is
    ''' ignored.
    ''' </summary>
    Shared Sub LogError(Err As String)
        Try

            If File.Exists(LogFile()) Then

                Using LogWriter As System.IO.StreamWriter = IO.File.AppendText(LogFile())
                    LogWriter.Write(vbNewLine & Date.Now.ToShortDateString & " - " & Date.Now.ToLongTimeString & " : " & Err)
                End Using


            End If
        Catch

        End Try
    End Sub

    Private Sub KillObject(ByRef O As System.Object)
        Try
            If Not IsNothing(O) Then
                Try
                    O.Dispose()
                Catch ex As Exception
                    LogError("clsDmsData_KillObject - Error: " & ex.Message)
                Finally
                    O = Nothing
                End Try
            End If
        Catch
        End Try
    End Sub

    Public Overloads Sub Dispose()
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

    Private _disposed As Boolean = False

    Protected Overridable Overloads Sub Dispose(ByVal disposing As Boolean)

        If Not _disposed Then

            _disposed = True

        End If

    End Sub

    Public Sub EnsureDisposed()

    End Sub

#End Region


#Region "async"
    ''' <summary>
    ''' Async form of GetNextNumber: one WIN.GET.NEXT.NUMBER call, returning attribute 1 of the
    ''' reply.
    ''' </summary>
    Public Async Function GetNextNumberAsync(fileId As String) As Task(Of String)
        Dim tmpData As New PrideRel.DynamicArray
        tmpData.Replace(1, fileId)
        tmpData = Await CallProgAsync("WIN.GET.NEXT.NUMBER", tmpData)
        Return tmpData.Extract(1)
    End Function

    ''' <summary>
    ''' Copies both arguments into locals, which are what the lambda below captures. The legacy
    ''' branch appends the same staff and server suffix as CallProg and runs the blocking call on a
    ''' pool thread. The Using disposes DmsRemotes only after the awaited call finishes. Unlike
    ''' CallProg, exceptions reach the caller through the task.
    ''' </summary>
    Public Async Function CallProgAsync(ProgName As String, Parameters As PrideRel.DynamicArray) As Task(Of PrideRel.DynamicArray)
        Dim progNameCopy = ProgName
        Dim parametersCopy = Parameters
        If NavigatorSessionManager.GetCurrentSession().Settings.Transport.UsesTransportFactory Then
            Return Await _dmsServer.CallProgAsync(progNameCopy, parametersCopy)
        Else
            Using dmsCalls As New DmsRemotes()
                progNameCopy += ":" & Extensions.[Global].DmsUser.StaffNo & ":" & ServerName & ":1"
                Return Await Task.Run(Function() dmsCalls.CallProg(progNameCopy, parametersCopy))
            End Using
        End If
    End Function

    ''' <summary>
    ''' Runs clsWriteFile.WriteFile on a pool thread; its errors are swallowed there, so the task
    ''' completes either way.
    ''' </summary>
    Public Async Function WriteFileAsync(filename As String, ByteArray() As Byte) As Task(Of Task())
        Dim wf As New clsWriteFile() With {.FileName = filename, .ByteArray = ByteArray}
        Await Task.Run(New Action(AddressOf wf.WriteFile))
    End Function

    Public Async Function DownloadWebPageAsPdf(url As String, filename As String, Optional WaitForPrint As Boolean = False) As Task(Of Task())
        ' Every exception below is passed on, so the task faults when the PDF was not written.
        Try
            ' Initialize CEF before creating CefSharp objects
            CefBootstrapper.EnsureInitialized()
            Dim browserSettings As New BrowserSettings(False) With {.WindowlessFrameRate = 1}

            ' Off-screen browser sized 1920 by 1080 for layout; it loads the URL itself and is
            ' disposed when the Using ends.
            Using chromiumWebBrowser As New ChromiumWebBrowser(url, Nothing, Nothing, True, Nothing, True)

                chromiumWebBrowser.Size = New System.Drawing.Size(1920, 1080)
                'Use the full url like file:///C:/test.html otherwise it fails silently

                Dim response = Await chromiumWebBrowser.WaitForInitialLoadAsync()

                If Not response.Success Then

                    Throw New Exception(String.Format("Page failed to load: {0} - {1}", response.ErrorCode, url))
                End If
                ' With WaitForPrint the page must set window.printReady to true. It is polled
                ' every half second, after an initial half-second wait, until 30 seconds after the
                ' start; if it never becomes true, an exception is thrown instead of printing.
                If WaitForPrint Then
                    Dim isPrinting = False
                    Await Task.Delay(500)
                    Dim twoMin As DateTime = DateTime.Now.AddSeconds(30)

                    Do Until isPrinting OrElse DateTime.Now >= twoMin
                        Await Task.Delay(500)

                        ' Check for global var or text inside some element
                        Dim rsp = Await chromiumWebBrowser.EvaluateScriptAsync("(function() { return String(window.printReady); })()")
                        Dim titleResponse = Await chromiumWebBrowser.EvaluateScriptAsync("document.title")
                        Dim bodyResponse = Await chromiumWebBrowser.EvaluateScriptAsync("document.body.innerHTML.substring(0, 1000)")

                        ' A failed script or a missing value leaves isPrinting unchanged, so
                        ' polling goes on.
                        If rsp.Success AndAlso rsp.Result IsNot Nothing Then
                            isPrinting = String.Equals(CStr(rsp.Result), "true", StringComparison.OrdinalIgnoreCase)
                        End If
                    Loop

                    If Not isPrinting Then
                        Dim res = Await chromiumWebBrowser.EvaluateScriptAsync("document.body.innerHTML")
                        Throw New Exception("Timed out waiting for page to finish rendering")
                    End If
                End If
                ' print to pdf
                Dim success = Await chromiumWebBrowser.PrintToPdfAsync(filename, New PdfPrintSettings With {.PrintBackground = True, .MarginType = CefPdfPrintMarginType.Default, .Landscape = False})

                If Not success Then

                    Throw New Exception("PrintToPdfAsync failed silently")
                End If
            End Using
        Catch ex As Exception
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Async plain read: no lock flag, no ReadandCache option and no cache write after a server
    ''' read. Cache files for names in _CacheFileList are still used when present. Item-id trimming
    ''' and registration follow createrecord.
    ''' </summary>
    Public Async Function ReadRecordAsync(recordName As String, fileName As String, itemid As String) As Task
        If itemid.IndexOf(Me.VM) > 0 Then
            itemid = (itemid.Split(CChar(VM)))(0)
        End If
        Dim Index As Integer


        With _filescontrol
            For Index = 1 To .DCount(1)
                Try
                    If _filescontrol.Extract(1, Index) = recordName Then
                        _filescontrol.Delete(1, Index)
                        _filescontrol.Delete(2, Index)
                        _filescontrol.Delete(3, Index)
                        Try

                            _records.Remove(recordName)
                        Catch
                        End Try
                        Exit For
                    End If
                Catch
                End Try
            Next

        End With

        Dim tmpData As New PrideRel.DynamicArray
        ' A cache hit registers the record and returns without contacting the server.
        If _CacheFileList.Contains(fileName.ToUpper) Then
            Dim path As String = String.Concat(fileName, "-", itemid)
            If File.Exists(String.Concat(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "\DmsNavigator\cache\", path, ".record")) Then
                tmpData.StringVal = File.ReadAllText(String.Concat(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "\DmsNavigator\cache\", path, ".record"))
                jrcsAddRecord(recordName, tmpData)

                Index = _filescontrol.DCount(1) + 1
                _filescontrol.Replace(1, Index, recordName)
                _filescontrol.Replace(2, Index, fileName)
                _filescontrol.Replace(3, Index, itemid)
                If Not NoEvents Then
                    RaiseEvent RefreshData(recordName)
                Else
                    _DirtyRecords.Add(recordName)
                End If
                Exit Function
            End If

        End If
' Each retry refills attributes 1 to 4 with the request fields over whatever the last reply left
' in tmpData.
Lockcheck:
        tmpData.Replace(1, fileName)
        tmpData.Replace(2, itemid)
        tmpData.Replace(3, "0")
        tmpData.Replace(4, Environment.MachineName)
        tmpData = Await CallProgAsync("WIN.READ.ITEM", tmpData)
        ' On the lock marker, Thread.Sleep blocks the current thread for a second before retrying,
        ' with no limit on tries.
        If tmpData.Extract(1) = "£$%^LOCK£$%^" Then
            System.Threading.Thread.Sleep(1000)
            GoTo Lockcheck

        Else

            jrcsAddRecord(recordName, tmpData)
        End If
        ' Registers the new read at the end of _filescontrol, matching the other read paths.
        Index = _filescontrol.DCount(1) + 1
        _filescontrol.Replace(1, Index, recordName)
        _filescontrol.Replace(2, Index, fileName)
        _filescontrol.Replace(3, Index, itemid)
        If Not NoEvents Then
            RaiseEvent RefreshData(recordName)
        Else
            _DirtyRecords.Add(recordName)
        End If
    End Function

#End Region

End Class
