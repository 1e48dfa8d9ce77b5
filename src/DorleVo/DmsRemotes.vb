' Reads and writes files, gets file sizes and runs server programs through a remote web service
' using HTTP POST. The public ReadFile, WriteFile, GetFileSize and CallProg methods call the
' matching Http* methods and retry when they fail. On a retry they advance SelectedWebServer in
' the current session settings, and GetServerAddress uses that setting to build the next URL.
' Every request body starts with the API key from HttpEncodeApiKey and the global session id,
' separated by "~", and the shared request and response fields are overwritten on every call.
' Repeated failures end in a Yes/No dialog, and any answer but Yes kills the process.
Imports System.IO
Imports PrideRel
Imports System.Net
Imports Extensions.[Global]

''' <summary>
''' Holds connection settings per instance, taken from clsDmsData, plus request state that every
''' Http* call reuses; Dispose only sets a flag.
''' </summary>
Public Class DmsRemotes
    Implements IDisposable

    Private _pwd As String = "YOUR_PASSWORD"
    ''' <summary>
    ''' Read in the constructor. HttpEncodeApiKey hex-encodes it into the API key, and HttpCallProg
    ''' sends it inside the report-check and report-page program names.
    ''' </summary>
    Private _serverName As String
    Private _isSecure As Boolean = True ' Load from config if necessary, but set in constructor now
    Private _logger As Navigator.Core.Common.Logging.ApplicationLogger
    ''' <summary>
    ''' Becomes True the first time LogText finds no log file, so later calls skip the File.Exists
    ''' check and write nothing for the rest of this instance's life.
    ''' </summary>
    Private _noLogging As Boolean = False

    ''' <summary>
    ''' HttpCallProg splits a report-marker reply on FIELD_SEP to get the payload it polls with.
    ''' </summary>
    Private Const FIELD_SEP As Char = "þ"c
    Private Const RECORD_SEP As Char = "ý"c
    Private Const TAB_SEP As Char = "ü"c

    ''' <summary>
    ''' Appends one line made of the short date, " - ", the short time, " : " and the message. It
    ''' never creates the log file and swallows any write error, so logging can't break a file
    ''' operation.
    ''' </summary>
    Public Sub LogText(ByVal err As String)
        If _noLogging = False Then
            Try
                If IO.File.Exists(clsDmsData.LogFile) Then
                    Using sw As StreamWriter = IO.File.AppendText(clsDmsData.LogFile)
                        sw.WriteLine(DateTime.Now.ToShortDateString & " - " & DateTime.Now.ToShortTimeString & " : " & err)
                    End Using
                Else
                    _noLogging = True
                End If
            Catch

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Any failure here is swallowed, leaving _serverName as Nothing and _isSecure at its True
    ''' default; HttpEncodeApiKey then fails on the Nothing name and keeps whatever _apiKey it
    ''' already had, which starts as Nothing.
    ''' </summary>
    Public Sub New()
        Try
            Dim dms As New clsDmsData
            _serverName = dms.ServerName

            _isSecure = dms.IsSecure

            _logger = New Navigator.Core.Common.Logging.ApplicationLogger(Navigator.Core.Common.Logging.ApplicationLogging.CreateLogger(Of DmsRemotes))
            _logger.LogEntry("Logger initialized", Navigator.Core.Common.Logging.ApplicationLogLevel.Debug)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Retries HttpReadFile with no limit, sleeping 500 ms between tries, and returns the bytes. It
    ''' returns Nothing when _isSecure is False or when the server sent an empty body.
    ''' </summary>
    Public Function ReadFile(ByVal fileName As String) As Byte()
        Dim fileBuf As Byte()

        If _isSecure Then
            Dim Attempts As Integer = 0
            While (True)
                Try
                    fileBuf = HttpReadFile(fileName)
                    LogText("DorleVo.DmsRemotes.ReadFile() FileName=" & fileName & " Secure=" & _isSecure.ToString)
                    Exit While
                Catch
                    Attempts = Attempts + 1
                    Threading.Thread.Sleep(500)
                    ' Attempts is never reset, so from the 11th failure on the dialog appears
                    ' after every failed try, not once every 11.
                    If Attempts > 10 Then
                        Dim frmErr As New frmDmsMessageBox("Unable to Connect to Navigator Database! Try Again", MsgBoxStyle.YesNo, "DMS Network Error")
                        frmErr.ShowDialog()
                        If frmErr.result <> MsgBoxResult.Yes Then
                            Process.GetCurrentProcess.Kill()
                            Application.Exit()
                        End If
                    End If

                    ' Moves to the next web server before the retry and wraps to 1. With
                    ' WebserverQty 3, a failure on server 3 makes it 4, which is reset to 1.
                    ' GetServerAddress reads this setting for the non-SSL host.
                    Global.Navigator.Core.Common.Session_Management.NavigatorSessionManager.GetCurrentSession.Settings.SelectedWebServer += 1

                    If Global.Navigator.Core.Common.Session_Management.NavigatorSessionManager.GetCurrentSession.Settings.SelectedWebServer > Global.Navigator.Core.Common.Session_Management.NavigatorSessionManager.GetCurrentSession.Settings.WebserverQty Then
                        Global.Navigator.Core.Common.Session_Management.NavigatorSessionManager.GetCurrentSession.Settings.SelectedWebServer = 1
                    End If
                End Try
            End While
        End If
        Return fileBuf
    End Function

    ''' <summary>
    ''' Uses the same unlimited retry, prompt and server rotation as ReadFile(fileName), but asks
    ''' only for the byte range given by offset and length.
    ''' </summary>
    Public Function ReadFile(ByVal fileName As String, ByVal offset As Integer, ByVal length As Integer) As Byte()
        Dim fileBuf As Byte()

        If _isSecure Then
            Dim Attempts As Integer = 0
            While (True)
                Try
                    fileBuf = HttpReadFile(fileName, offset, length)
                    LogText("DorleVo.DmsRemotes.ReadFile() FileName=" & fileName & " Secure=" & _isSecure.ToString)
                    Exit While
                Catch
                    Attempts = Attempts + 1
                    Threading.Thread.Sleep(500)
                    If Attempts > 10 Then
                        Dim frmErr As New frmDmsMessageBox("Unable to Connect to Navigator Database! Try Again", MsgBoxStyle.YesNo, "DMS Network Error")
                        frmErr.ShowDialog()
                        If frmErr.result <> MsgBoxResult.Yes Then
                            Process.GetCurrentProcess.Kill()
                            Application.Exit()
                        End If
                    End If

                    ' Advances to the next server and wraps past WebserverQty back to 1, as in the
                    ' other retry loops.
                    Global.Navigator.Core.Common.Session_Management.NavigatorSessionManager.GetCurrentSession.Settings.SelectedWebServer += 1

                    If Global.Navigator.Core.Common.Session_Management.NavigatorSessionManager.GetCurrentSession.Settings.SelectedWebServer > Global.Navigator.Core.Common.Session_Management.NavigatorSessionManager.GetCurrentSession.Settings.WebserverQty Then
                        Global.Navigator.Core.Common.Session_Management.NavigatorSessionManager.GetCurrentSession.Settings.SelectedWebServer = 1
                    End If
                End Try
            End While
        End If
        Return fileBuf
    End Function

    ''' <summary>
    ''' Returns the size parsed from HttpGetFileSize's reply text. It returns 0 when the loop ends
    ''' through the Catch without a success, or when an exception reaches the outer handler, which
    ''' logs it through clsDmsData.LogError.
    ''' </summary>
    Public Function GetFileSize(ByVal fileName As String) As Integer
        Dim fileSize As Integer
        Try
            If _isSecure Then
                ' Server numbers already tried in this call, so the 11000 branch never selects the
                ' same server twice.
                Dim retries As New List(Of Integer)
                While True
                    Try
                        Dim strFileSize As String = HttpGetFileSize(fileName)
                        fileSize = 0
                        ' CInt throws on non-numeric text; the Catch then sees an error number
                        ' outside the excluded ones and asks the user whether to try again.
                        fileSize = CInt(strFileSize)
                        LogText("DmsRemotes.GetFileSize() - Secure GetFileSize")
                        Exit While
                    Catch
                        ' Error numbers 91, 7 and 5 skip the prompt and reach Exit While, so the
                        ' method returns the size as it stood, which is 0 when the call threw.
                        ' Number 11000, which HttpGetFileSize raises on any transport failure,
                        ' switches servers. Any other number asks the user to retry or kill the
                        ' process.
                        If Err.Number <> 91 And Err.Number <> 7 And Err.Number <> 5 And Err.Number <> 11000 Then
                            If MsgBox("Error: Problem with connection to server (" + fileName + _
                                   ")" & vbCrLf & "Error=" & CStr(Err.Number) & " " & Err.Description & vbCr & "Try Again?", _
                               MsgBoxStyle.YesNo, "DMS Network Error") = MsgBoxResult.Yes Then
                                Continue While
                            Else
                                Process.GetCurrentProcess.Kill()
                                Application.Exit()
                            End If
                        ElseIf Err.Number = "11000" Then
                            Dim dms As New clsDmsData
                            Dim i As Integer = 1
                            Dim found As Boolean = False

                            ' Example with WebserverQty 3, starting on server 1: the first failure
                            ' records 1 and picks 2, the next picks 3, and the third records 3 and
                            ' finds no server left, so the message box shows and the method
                            ' returns 0.
                            retries.Add(Global.Navigator.Core.Common.Session_Management.NavigatorSessionManager.GetCurrentSession.Settings.SelectedWebServer)

                            While i <= Global.Navigator.Core.Common.Session_Management.NavigatorSessionManager.GetCurrentSession.Settings.WebserverQty
                                If Not retries.Contains(i) Then
                                    Global.Navigator.Core.Common.Session_Management.NavigatorSessionManager.GetCurrentSession.Settings.SelectedWebServer = i
                                    retries.Add(i)
                                    found = True
                                    Exit While
                                End If
                                i += 1
                            End While

                            If found Then
                                Continue While
                            Else
                                MsgBox("Unable to find operating web service, contact Navigator Helpdesk.", MsgBoxStyle.OkOnly, "Communications error")
                            End If
                        End If
                    End Try
                    ' Reached only after a Catch that did not Continue; the success path leaves
                    ' from inside the Try.
                    Exit While
                End While
            End If

        Catch ex As Exception
            clsDmsData.LogError("DmsServerCl_GetFileSize - Error: " + ex.Message)
            fileSize = 0
        End Try
        Return fileSize
    End Function

    ''' <summary>
    ''' Posts the bytes with the same unlimited retry, prompt after 10 failures and server rotation
    ''' as ReadFile. When _isSecure is False it writes nothing and only switches to the wait cursor.
    ''' </summary>
    Public Sub WriteFile(ByVal FileName As String, ByVal ByteArray As Byte())
        If _isSecure Then
            Dim Attempts As Integer = 0
            While (True)
                Try
                    HttpWriteFile(FileName, ByteArray)
                    LogText("DorleVo.DmsRemotes.ReadFile() FileName=" & FileName & " Secure=" & _isSecure.ToString)
                    Exit While
                Catch
                    Attempts = Attempts + 1
                    Threading.Thread.Sleep(500)
                    If Attempts > 10 Then
                        Dim frmErr As New frmDmsMessageBox("Unable to Connect to Navigator Database! Try Again", MsgBoxStyle.YesNo, "DMS Network Error")
                        frmErr.ShowDialog()
                        If frmErr.result <> MsgBoxResult.Yes Then
                            Process.GetCurrentProcess.Kill()
                            Application.Exit()
                        End If
                    End If

                    Global.Navigator.Core.Common.Session_Management.NavigatorSessionManager.GetCurrentSession.Settings.SelectedWebServer += 1

                    If Global.Navigator.Core.Common.Session_Management.NavigatorSessionManager.GetCurrentSession.Settings.SelectedWebServer > Global.Navigator.Core.Common.Session_Management.NavigatorSessionManager.GetCurrentSession.Settings.WebserverQty Then
                        Global.Navigator.Core.Common.Session_Management.NavigatorSessionManager.GetCurrentSession.Settings.SelectedWebServer = 1
                    End If
                End Try
            End While
        Else
            Cursor.Current = Cursors.WaitCursor
        End If
    End Sub

    ''' <summary>
    ''' Wraps HttpCallProg's reply text in a new DynamicArray, using the ReadFile-style retry and
    ''' server rotation. It returns Nothing when _isSecure is False.
    ''' </summary>
    Public Function CallProg(ByVal progName As String, ByVal parameter As DynamicArray, ByVal serverNameOverride As String) As DynamicArray
        Dim result As DynamicArray

        If _isSecure Then
            Dim Attempts As Integer = 0
            While (True)
                Try
                    Dim strResult As String = HttpCallProg(progName, parameter.StringVal)
                    result = New DynamicArray
                    result.StringVal = strResult
                    Exit While
                Catch
                    Attempts = Attempts + 1
                    Threading.Thread.Sleep(500)
                    If Attempts > 10 Then
                        Dim frmErr As New frmDmsMessageBox("Unable to Connect to Navigator Database! Try Again", MsgBoxStyle.YesNo, "DMS Network Error")
                        frmErr.ShowDialog()
                        If frmErr.result <> MsgBoxResult.Yes Then
                            Process.GetCurrentProcess.Kill()
                            Application.Exit()
                        End If
                    End If

                    Global.Navigator.Core.Common.Session_Management.NavigatorSessionManager.GetCurrentSession.Settings.SelectedWebServer += 1

                    If Global.Navigator.Core.Common.Session_Management.NavigatorSessionManager.GetCurrentSession.Settings.SelectedWebServer > Global.Navigator.Core.Common.Session_Management.NavigatorSessionManager.GetCurrentSession.Settings.WebserverQty Then
                        Global.Navigator.Core.Common.Session_Management.NavigatorSessionManager.GetCurrentSession.Settings.SelectedWebServer = 1
                    End If
                End Try
            End While
        End If
        Return result
    End Function

    ''' <summary>
    ''' Makes a single attempt with no server rotation. Any exception gives back a DynamicArray with
    ''' an empty StringVal, so the caller always receives an array.
    ''' </summary>
    Public Function CallProg(ByVal progName As String, ByVal parameter As DynamicArray) As DynamicArray
        Dim result As DynamicArray
        Try
            Dim strResult As String = HttpCallProg(progName, parameter.StringVal)
            result = New DynamicArray
            result.StringVal = strResult
        Catch ex As Exception
            result = New DynamicArray
            result.StringVal = ""
        End Try

        Return result
    End Function

    ' Process Protocol messages must alter the format of the inbound
    ' or outbound data so that marker characters aren't misconstrued
    ' as end of record or end of file
    Private Function EncodeOutbound(ByVal data As String) As String
        ' Example: data "a~b" goes out as "a", ChrW(7), "b", so the wire message keeps its four
        ' ~-separated fields. DecodeInbound maps only CR, LF and TAB back, not ChrW(7).
        Return data.Replace(ChrW(254), ChrW(13)).Replace(ChrW(253), ChrW(10)).Replace(ChrW(252), ChrW(9)).Replace("~", ChrW(7))
    End Function

    Private Function DecodeInbound(ByVal data As String) As String
        Return data.Replace(ChrW(13), ChrW(254)).Replace(ChrW(10), ChrW(253)).Replace(ChrW(9), ChrW(252))
    End Function

    ''' <summary>
    ''' Every reply HttpCallProg compares or returns passes through here, so it already has the
    ''' marker characters restored.
    ''' </summary>
    Private Function SendCall(url As Uri, wireData As String, Optional timeoutMs As Integer = 5000) As String
        Return DecodeInbound(DorleVo.HttpSession.SendCall(url, wireData, timeoutMs))
    End Function

    ''' <summary>
    ''' Sends key~session~program~encoded data to the CallProg endpoint and returns the decoded
    ''' reply. It returns Nothing when a report-marker reply has no payload field.
    ''' </summary>
    Public Function HttpCallProg(ByVal progName As String, ByVal data As String) As String

        Dim result As String = Nothing
        Dim uriAddress As Uri = GetServerAddress("CallProg")

        ' The program name becomes name:1:ms, where ms is milliseconds since midnight with no
        ' decimals; "X" sent at 00:00:01.5 gives "X:1:1500".
        progName &= ":1" ' RET Flag
        progName &= ":" & Now.TimeOfDay.TotalMilliseconds.ToString("F0")

        ' Rebuilds _apiKey from _serverName before it is copied into the wire data.
        HttpEncodeApiKey()
        Dim apiKey = _apiKey
        Dim sessionToken = DmsUser.GlobalSessionId

        Dim wireData = $"{apiKey}~{sessionToken}~{progName}~{EncodeOutbound(data)}"

        Dim maxRetryBaseline = 10
        Dim retryCount = 0

        Dim strResp As String = Nothing

        Dim TimeoutMs As Integer = 4500
        retryCount = 0
        ' A reply equal to the decoded request counts as a failure. The inner loop makes up to 10
        ' sends with timeouts of 5000, 5500 … 9500 ms and sleeps 500 ms after each. If all 10 come
        ' back as the request, FatalErrorDisplay asks the user and retryCount resets. The outer
        ' loop then starts another 10 sends from 5000 ms, and this repeats until a different reply
        ' arrives.
        Do
            TimeoutMs = 4500
            Do
                retryCount += 1

                TimeoutMs += 500
                strResp = SendCall(uriAddress, wireData, TimeoutMs)
                If strResp <> DecodeInbound(wireData) Then
                    Exit Do
                End If
                Threading.Thread.Sleep(500)
            Loop While retryCount < maxRetryBaseline
            If strResp = DecodeInbound(wireData) Then
                FatalErrorDisplay()
                retryCount = 0
            End If
        Loop While strResp = DecodeInbound(wireData)

        ' Report calls are special... "1" aka processing not yet complete
        ' Now we ping with the same payload, but WIN.CHECK.REPORT:1:servername etc.
        ' Then read the result of that call
        If strResp IsNot Nothing AndAlso strResp.StartsWith("%%%$$$PHANTOM$$$%%%") Then
            ' After the marker, the second FIELD_SEP field is the payload. It is sent again on
            ' every poll and on the page request.
            Dim arrParts = strResp.Split(FIELD_SEP)
            If arrParts.Length < 2 Then
                ' Returns Nothing here without closing the wait form.
                Return result
            End If
            Dim actualpayload As String = arrParts(1)
            Dim lastSleepLength = 750
            Dim actualprog As String
            Dim actualwire As String
            Dim pingProg As String
            Dim pingWire As String
            Dim pingResp As String
            ' Polls with no limit until a reply starts with "1". The sleeps run 750, 1250, 1750 ms
            ' and so on, and are capped at 15000 ms from the 30th poll onward.
            Do
                System.Threading.Thread.Sleep(lastSleepLength)
                lastSleepLength = Math.Min(lastSleepLength + 500, 15000)
                ' Each poll gets a fresh millisecond suffix, like the main call's program name.
                pingProg = $"WIN.CHECK.REPORT:1:{_serverName}:1:" & Now.TimeOfDay.TotalMilliseconds.ToString("F0")
                pingWire = $"{apiKey}~{sessionToken}~{pingProg}~{EncodeOutbound(actualpayload)}"
                pingResp = SendCall(uriAddress, pingWire, 5000) ' each ping itself gets up to 5 s
            Loop While pingResp Is Nothing OrElse Not pingResp.StartsWith("1")
            actualprog = $"WIN.REPORT.GETPAGE:1:{_serverName}"
            ' The page request sends the same payload with a CR and "1" appended.
            actualpayload = actualpayload & Chr(13) & "1"
            actualwire = $"{apiKey}~{sessionToken}~{actualprog}~{EncodeOutbound(actualpayload)}"
            strResp = SendCall(uriAddress, actualwire, 10000)
        End If

        ' Closes the network-error form if this instance is tracking one.
        PleaseWaitClear()
        result = strResp
        Return result
    End Function

    ''' <summary>
    ''' Set by PleaseWaitDisplay and cleared by PleaseWaitClear, so at most one form is tracked per
    ''' instance.
    ''' </summary>
    Private _frmError As frmNetworkError = Nothing

    ''' <summary>
    ''' Reuses a frmNetworkError that is already open, or creates one, and DoEvents lets it paint
    ''' before the caller blocks. Does nothing while a form is already tracked.
    ''' </summary>
    Private Sub PleaseWaitDisplay()
        If IsNothing(_frmError) Then
            For Each frm As Form In Application.OpenForms
                If TypeOf frm Is frmNetworkError Then
                    _frmError = CType(frm, frmNetworkError)
                End If
            Next

            If IsNothing(_frmError) Then
                _frmError = New frmNetworkError
            End If

            _frmError.Show()

            _frmError.BringToFront()
            Application.DoEvents()
        End If

    End Sub
    Private Sub PleaseWaitClear()
        If Not IsNothing(_frmError) Then
            _frmError.Close()
            _frmError = Nothing
        End If
    End Sub
    ''' <summary>
    ''' Shows at most one retry prompt at a time. If a frmDmsMessageBox is already open it returns
    ''' at once, and HttpCallProg's outer loop simply retries; any answer but Yes kills the process.
    ''' </summary>
    Private Sub FatalErrorDisplay()
        Dim frmErr As frmDmsMessageBox

        PleaseWaitClear()

        For Each frm As Form In Application.OpenForms
            If TypeOf frm Is frmDmsMessageBox Then
                Exit Sub
            End If
        Next

        frmErr = New frmDmsMessageBox("Unable to Connect to Navigator Database! Try Again", MsgBoxStyle.YesNo, "DMS Network Error")
        frmErr.ShowDialog()
        If frmErr.result <> MsgBoxResult.Yes Then
            Process.GetCurrentProcess.Kill()
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' Builds the service URL for a method name. Example: no staging, non-SSL transport,
    ''' SelectedWebServer 2 and method "ReadFile" give host services2 followed by the fixed service
    ''' path ending in "/ReadFile".
    ''' </summary>
    Private Function GetServerAddress(method As String) As System.Uri
        Dim serverUri As String = String.Empty
        Dim defaultAddress As String
        ' In the override branch, the part after the first "/" (the .svc path and the method) is
        ' resolved against the address from the settings.
        defaultAddress = String.Format(".remote-host.example/DmsNavigator.NavigatorWebService.svc/{0}", method)
        ' An address in the client's settings (My.Settings.DmsServerAddress) takes the place of the host built below.
        If My.Settings.DmsServerAddress <> "" Then Return New Uri(New Uri(My.Settings.DmsServerAddress), defaultAddress.Substring(defaultAddress.IndexOf("/"c) + 1))

        ' When Settings is Nothing, the ?. comparison gives Nothing rather than True, so the
        ' staging host is used.
        If Global.Navigator.Core.Common.Session_Management.NavigatorSessionManager.GetCurrentSession.Settings?.IsStaging = False Then
            ' SSL transport ignores SelectedWebServer and always uses the pool host.
            If Global.Navigator.Core.Common.Session_Management.NavigatorSessionManager.GetCurrentSession.Settings.Transport.Type = Global.Navigator.Core.Common.TransportType.SSL Then
                serverUri = "https://services-pool"
            Else
                serverUri = String.Format("https://services{0}", Global.Navigator.Core.Common.Session_Management.NavigatorSessionManager.GetCurrentSession.Settings.SelectedWebServer)
            End If
        Else
            serverUri = "https://staging-services"
        End If

        Return New Uri(String.Format("{0}{1}", serverUri, defaultAddress))
    End Function

    ''' <summary>
    ''' Posts key~session~fileName~ and returns the reply text. Any failure to post or to read is
    ''' raised as error 11000, the number GetFileSize switches servers on.
    ''' </summary>
    Public Function HttpGetFileSize(ByVal fileName As String) As String
        Dim httpResult As String

        ' --- Get the service Address
        Dim serverUri As Uri = GetServerAddress("GetFileSize")

        ' --- Build the api key
        HttpEncodeApiKey()

        ' --- Add api key, session and filename to the body
        _request = WebRequest.Create(serverUri)
        _request.Method = "POST"
        _request.ContentType = "text/text"
        Dim strContent As String = String.Concat(_apiKey, "~", DmsUser.GlobalSessionId, "~", fileName, "~")
        _byteData = System.Text.Encoding.UTF8.GetBytes(strContent.ToString)
        _request.ContentLength = _byteData.Length

        Try
            _poststream = _request.GetRequestStream
            _poststream.Write(_byteData, 0, _byteData.Length)
        Catch
            Err.Raise(11000, "Http web service error")
        Finally
            If _poststream IsNot Nothing Then _poststream.Close()
        End Try

        ' --- Get the result as a string value and return as a string
        Try
            _response = _request.GetResponse
            _reader = New StreamReader(_response.GetResponseStream)
            httpResult = _reader.ReadToEnd
            _response.Close()
            _request = Nothing
        Catch
            If _response IsNot Nothing Then _response.Close()
            Err.Raise(11000, "Http web service error")
            _request = Nothing
            httpResult = ""
        End Try

        Return httpResult
    End Function

    ''' <summary>
    ''' Posts key~session~fileName~offset~length, with the integers written as decimal text; offset
    ''' 0 and length 4096 give "~0~4096". Returns the body bytes, or Nothing for an empty body, and
    ''' raises 11000 on failure.
    ''' </summary>
    Public Function HttpReadFile(ByVal fileName As String, offset As Integer, length As Integer) As Byte()
        Dim httpResult As Byte()

        ' --- Get the service Address
        Dim serverUri As Uri = GetServerAddress("ReadFile")

        ' --- Build the api key
        HttpEncodeApiKey()

        ' --- Add api key, session and filename to the body
        _request = WebRequest.Create(serverUri)
        _request.Method = "POST"
        _request.ContentType = "application/octet-stream"
        Dim strContent As String = String.Concat(_apiKey, "~", DmsUser.GlobalSessionId, "~", fileName, "~", offset, "~", length)
        _byteData = System.Text.Encoding.UTF8.GetBytes(strContent.ToString)
        _request.ContentLength = _byteData.Length

        Try
            _poststream = _request.GetRequestStream
            _poststream.Write(_byteData, 0, _byteData.Length)
        Catch
            Err.Raise(11000, "Http web service error")
        Finally
            _poststream.Close()
        End Try

        ' --- Get the result and return as a byte array
        Try
            _response = _request.GetResponse
            Dim dstStream As MemoryStream = New MemoryStream()
            _response.GetResponseStream().CopyTo(dstStream)
            httpResult = dstStream.ToArray()
            ' An empty body becomes Nothing, which ReadFile passes on to its caller unchanged.
            If httpResult.Length = 0 Then
                httpResult = Nothing
            End If

            _response.Close()
            _request = Nothing
        Catch ex As Exception
            ' Closes the error response carried by a WebException before raising 11000.
            TryCast(ex, WebException)?.Response?.Close()
            _response.Close()
            Err.Raise(11000, "Http web service error")
            _request = Nothing
            httpResult = Nothing
        End Try

        Return httpResult
    End Function

    ''' <summary>
    ''' Same as the ranged overload, but without offset and length, so the body ends with a trailing
    ''' "~".
    ''' </summary>
    Public Function HttpReadFile(ByVal fileName As String) As Byte()
        Dim httpResult As Byte()

        ' --- Get the service Address
        Dim serverUri As Uri = GetServerAddress("ReadFile")

        ' --- Build the api key
        HttpEncodeApiKey()

        ' --- Add api key, session and filename to the body
        _request = WebRequest.Create(serverUri)
        _request.Method = "POST"
        _request.ContentType = "application/octet-stream"
        Dim strContent As String = String.Concat(_apiKey, "~", DmsUser.GlobalSessionId, "~", fileName, "~")
        _byteData = System.Text.Encoding.UTF8.GetBytes(strContent.ToString)
        _request.ContentLength = _byteData.Length

        Try
            _poststream = _request.GetRequestStream
            _poststream.Write(_byteData, 0, _byteData.Length)
        Catch
            Err.Raise(11000, "Http web service error")
        Finally
            _poststream.Close()
        End Try

        Try
            _response = _request.GetResponse
            Dim dstStream As MemoryStream = New MemoryStream()
            _response.GetResponseStream().CopyTo(dstStream)
            httpResult = dstStream.ToArray()
            If httpResult.Length = 0 Then
                httpResult = Nothing
            End If

            _response.Close()
            _request = Nothing
        Catch ex As Exception
            TryCast(ex, WebException)?.Response?.Close()
            _response.Close()
            Err.Raise(11000, "Http web service error")
            _request = Nothing
            httpResult = Nothing
        End Try

        Return httpResult
    End Function

    ''' <summary>
    ''' Posts the UTF-8 header key~session~fileName~ followed straight away by the raw file bytes in
    ''' a single body, and returns the reply text. Failures raise 11000.
    ''' </summary>
    Public Function HttpWriteFile(ByVal fileName As String, ByVal byteArray As Byte()) As String
        Dim httpResult As String

        ' --- Get the service Address
        Dim serverUri As Uri = GetServerAddress("WriteFile")

        ' --- Build the api key
        HttpEncodeApiKey()

        ' --- Add api key, session and filename to the body, followed by the file data
        _request = WebRequest.Create(serverUri)
        _request.Method = "POST"
        _request.ContentType = "text/text"
        Dim strContent As String = String.Concat(_apiKey, "~", DmsUser.GlobalSessionId, "~", fileName, "~")
        ' The header is UTF-8-encoded, as in the other requests.
        _byteData = System.Text.Encoding.UTF8.GetBytes(strContent.ToString)
        Dim byteOut = New Byte(byteArray.Length + _byteData.Length) {}
        ' The file bytes start at offset _byteData.Length, right after the header.
        Buffer.BlockCopy(_byteData, 0, byteOut, 0, _byteData.Length)
        Buffer.BlockCopy(byteArray, 0, byteOut, _byteData.Length, byteArray.Length)
        _request.ContentLength = byteOut.Length

        Try
            _poststream = _request.GetRequestStream
            _poststream.Write(byteOut, 0, byteOut.Length)
        Catch
            Err.Raise(11000, "Http web service error")
        Finally
            _poststream.Close()
        End Try

        ' --- Get the result as a string value and return as a string
        Try
            _response = _request.GetResponse
            _reader = New StreamReader(_response.GetResponseStream)
            httpResult = _reader.ReadToEnd
            _response.Close()
            _request = Nothing
        Catch
            _response.Close()
            Err.Raise(11000, "Http web service error")
            _request = Nothing
            httpResult = ""
        End Try

        Return httpResult
    End Function

    ''' <summary>
    ''' Shared by all the Http* methods: each call overwrites them, and _request is set back to
    ''' Nothing once a response has been handled.
    ''' </summary>
    Private _request As System.Net.HttpWebRequest = Nothing
    Private _response As System.Net.HttpWebResponse = Nothing
    Private _reader As System.IO.StreamReader
    Private _poststream As System.IO.Stream = Nothing
    Private _apiKey As String
    Private _byteData As Byte()

    ''' <summary>
    ''' Builds the key from a fixed prefix, "_", and the uppercase hex code of each server-name
    ''' character with no padding; server "AB" gives the suffix "4142". Errors are swallowed,
    ''' leaving the previous key in place.
    ''' </summary>
    Private Sub HttpEncodeApiKey()
        Try
            Dim serverLen As Integer = _serverName.Length
            Dim n As Integer = 0
            Dim apiKeyCode As String = String.Empty

            For n = 1 To serverLen
                Dim c As String = Hex(Asc(_serverName.Substring(n - 1, 1)))
                apiKeyCode = apiKeyCode + c
            Next

            _apiKey = String.Concat("YOUR_API_KEY_PREFIX", "_", apiKeyCode)
        Catch ex As Exception
        End Try
    End Sub

#Region " IDisposable Support "
    Private disposedValue As Boolean  ' To detect redundant calls
    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
        End If
        Me.disposedValue = True
    End Sub
#End Region

#Region " IDisposable Support "
    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(ByVal disposing As Boolean) above.
        Dispose(True)
    End Sub
#End Region

End Class
