' Hosts a Chromium page inside a control and takes events back from that page through a local HTTP
' listener. On the first RefreshData from its clsDmsData, the control loads settings into record
' "r" through CallProg. It then binds an HttpListener on the first free localhost port from 1025
' upward and loads the page, putting the token, routine, server ID and that port in the query
' string. A background thread posts one accept after another. The callback checks the request's
' Origin against the stored allowed origin, parses the JSON body and raises one of three events
' chosen by its eventType. Setting Routing or Parameters clears the refreshed flag, so the next
' refresh reloads the settings, rebinds the listener and rebuilds the URL.
Imports System.Net
Imports System.Threading
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class DmsReact
    Implements IDmsControl

    ''' <summary>
    ''' These three events are raised on the thread that runs the listener callback, not the UI
    ''' thread, so handlers that touch controls must marshal back to the UI thread themselves.
    ''' </summary>
    Public Event ButtonPressed As EventHandler
    Public Event RowSelected As EventHandler
    Public Event RowHighlighted As EventHandler
    Public _UrlSuffix As String
    Public Property UrlSuffix As String
        Get
            Return _UrlSuffix
        End Get
        Set(value As String)
            _UrlSuffix = value
        End Set
    End Property
    ''' <summary>
    ''' Holds the bound port as text and stays empty until some port binds; RefreshForm loads no
    ''' page while it is empty.
    ''' </summary>
    Private Realport As String = ""

    Public listenerThread As Thread
    Public listener As HttpListener

    ''' <summary>
    ''' The getter creates a clsDmsData on first read, including after Nothing was assigned, so
    ''' reads never return Nothing.
    ''' </summary>
    Property DmsDataControl() As clsDmsData Implements IDmsControl.DmsDataControl
        Get
            If (IsNothing(_dms)) Then
                _dms = New clsDmsData
            End If
            Return _dms
        End Get
        Set(value As clsDmsData)
            _dms = value
        End Set
    End Property
    Private _token As String
    Public ReadOnly Property Token As String
        Get
            ' A Nothing or empty cached token counts as unset, so it is re-read from persistent
            ' settings on each access until it holds a value.
            If _token = "" Then
                Dim settings As New PersistentSettings()
                _token = settings.Settings.Token
            End If
            Return _token
        End Get
    End Property

    Private _routine As String
    Public Property Routine As String
        Get
            Return _routine
        End Get
        Set(value As String)
            _routine = value
        End Set
    End Property
    Private _mode As String = "PROD"
    Public Property Mode As String
        Get
            Return _mode
        End Get
        Set(value As String)
            _mode = value
        End Set
    End Property
    Private _user As String
    Public Property User As String
        Get
            Return _user
        End Get
        Set(value As String)
            _user = value
        End Set
    End Property
    Private _recordName As String
    Public Property RecordName As String
        Get
            Return _recordName
        End Get
        Set(value As String)
            _recordName = value
        End Set
    End Property
    Private _url As String
    ''' <summary>
    ''' Declared WithEvents so that _dms_RefreshData fires, and assigning a new instance through
    ''' DmsDataControl moves that handler to the new object.
    ''' </summary>
    Private WithEvents _dms As clsDmsData

    Private debug As Boolean = False

    ''' <summary>
    ''' Closes any previous listener and aborts its thread before binding again; Start throws when
    ''' the port is already taken, and RefreshForm relies on that exception to move to the next
    ''' port.
    ''' </summary>
    Private Sub startListener(port As Object)
        If listener IsNot Nothing Then
            listener.Close()
        End If
        If listenerThread IsNot Nothing Then
            listenerThread.Abort()
        End If
        listener = New HttpListener()
        listener.Prefixes.Add("http://localhost:" & port & "/")
        listener.Start()

        ' Start the listener thread
        listenerThread = New Thread(AddressOf HandleRequests)
        listenerThread.Start()
    End Sub

    ''' <summary>
    ''' Keeps the last body that passed the origin check; it is written from the listener's callback
    ''' thread.
    ''' </summary>
    Dim responsed As String
    ' Handle incoming requests
    Private Sub HandleRequests()
        ' Each pass posts one accept and blocks until a request has been received; closing the
        ' listener completes the pending accept and ends the loop once IsListening turns false.
        While listener.IsListening

            listener.BeginGetContext(AddressOf ListenerCallBack, listener).AsyncWaitHandle.WaitOne()

        End While
    End Sub

    Private Sub ListenerCallBack(ar As IAsyncResult)


        ' An exception anywhere in this block, including bad JSON or a throwing host handler, ends
        ' the block early; the Catch below logs it and answers with 500.
        Dim context As HttpListenerContext = Nothing
        Try
            Dim listener As HttpListener = CType(ar.AsyncState, HttpListener)
            context = listener.EndGetContext(ar)
            Dim request As HttpListenerRequest = context.Request
            Dim reader As New IO.StreamReader(request.InputStream, request.ContentEncoding)


            Dim bodyString As String = reader.ReadToEnd()
            ' Field 3 of record "r", filled by saveRecord, is both the origin to match and the
            ' value sent back in Access-Control-Allow-Origin.
            Dim allowedOrigin As String = _dms.data("r", 3)
            Dim originAccepted As Boolean = IsAllowedOrigin(request.Headers("Origin"), allowedOrigin)
            ' An empty body, as in a CORS preflight, raises no event but still gets the CORS
            ' headers and a 204 when its origin passes, while a rejected origin gets 403 and no
            ' event.
            If bodyString <> "" AndAlso originAccepted Then

                responsed = bodyString
                ' Handlers run synchronously here, before any response is written, so the page's
                ' request stays open until every handler returns.
                EventHandler(bodyString)
            End If

            Dim response As HttpListenerResponse = context.Response
            response.AddHeader("Access-Control-Allow-Origin", allowedOrigin)
            response.AddHeader("Access-Control-Allow-Methods", "POST")
            response.AddHeader("Access-Control-Allow-Headers", "Content-Type")

            If originAccepted Then
                response.StatusCode = 204
            Else
                response.StatusCode = 403
            End If
            response.KeepAlive = False
            ' The declared length of zero matches the zero-byte write below, so the body is empty.
            response.ContentLength64 = 0

            ' Send the response
            Dim emptyString As String = ""
            Dim emptyBuffer As Byte() = System.Text.Encoding.UTF8.GetBytes(emptyString)
            response.OutputStream.Write(emptyBuffer, 0, emptyBuffer.Length)
            response.Close()

        Catch ex As Exception
            ' With no context the listener was closed, which is no error of a request.
            If context IsNot Nothing Then
                clsDmsData.LogError("DmsReact_ListenerCallBack - Error: " & ex.Message)
                Try
                    context.Response.StatusCode = 500
                    context.Response.Close()
                Catch
                    context.Response.Abort()
                End Try
            End If
        End Try

    End Sub

    Private Function IsAllowedOrigin(requestOrigin As String, allowedOrigin As String) As Boolean
        If allowedOrigin = "*" Then Return True
        If String.IsNullOrEmpty(requestOrigin) OrElse String.IsNullOrEmpty(allowedOrigin) Then Return False
        Return String.Equals(requestOrigin.TrimEnd("/"c), allowedOrigin.TrimEnd("/"c), StringComparison.OrdinalIgnoreCase)
    End Function

    Protected Overridable Sub on_buttonPress(e As EventArgs)
        RaiseEvent ButtonPressed(Me, e)
    End Sub
    Protected Overridable Sub On_RowSelected(e As EventArgs)
        RaiseEvent RowSelected(Me, e)
    End Sub

    Protected Overridable Sub On_RowHighlighted(e As EventArgs)
        RaiseEvent RowHighlighted(Me, e)
    End Sub

    ''' <summary>
    ''' A body with no "eventType" key, or with a non-string eventType, throws and ends as a 500
    ''' through the callback's Catch; an unknown eventType string is ignored without raising
    ''' anything.
    ''' </summary>
    Private Sub EventHandler(data As String)
        Dim DicData As Dictionary(Of String, Object) = JsonStringToDictionary(data)
        Dim e As New JsonEventArgs(DicData)


        Select Case DirectCast(DicData("eventType"), String)

            Case "Button"
                on_buttonPress(e)
                Return
            Case "Row_Selected"
                On_RowSelected(e)
                Return
            Case "Row_Highlighted"
                On_RowHighlighted(e)
                Return
        End Select
    End Sub


    ''' <summary>
    ''' Example: (1, 6) calls Next(1, 7), which returns 1 to 6 inclusive.
    ''' </summary>
    Function GenerateRandomNumber(ByVal minValue As Integer, ByVal maxValue As Integer) As Integer
        Dim random As New Random()
        Return random.Next(minValue, maxValue + 1) ' Add 1 to make it inclusive of maxValue
    End Function

    ''' <summary>
    ''' Replaces record "r" with the result of GET.REACT.SETTINGS for the record named by
    ''' RecordName. Field 1 is the base URL, field 2 is the server ID and field 3 is the allowed
    ''' origin that the listener callback reads.
    ''' </summary>
    Private Sub saveRecord()
        If Not IsNothing(DmsDataControl) Then
            DmsDataControl.CreateRecordOnly("r")
            DmsDataControl.record("r") = DmsDataControl.CallProg("GET.REACT.SETTINGS", _dms.record(RecordName))
            _url = DmsDataControl.data("r", 1)

            _serverID = DmsDataControl.data("r", 2)
        End If
    End Sub
    Dim _serverID As String
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
    End Sub

    Private Sub DmsReact4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Stops the accept thread and closes the listener so that the port is released with the
    ''' control.
    ''' </summary>
    Private Sub DmsReact_Disposed(sender As Object, e As EventArgs) Handles MyBase.Disposed
        If listenerThread IsNot Nothing Then
            listenerThread.Abort()
        End If
        If listener IsNot Nothing Then
            listener.Close()
        End If
    End Sub

    Private Sub ChromiumWebBrowser1_IsBrowserInitializedChanged(sender As Object, e As EventArgs) Handles ChromiumWebBrowser1.IsBrowserInitializedChanged
    End Sub

    ''' <summary>
    ''' The top-level JSON must be an object; JObject.Parse throws on invalid JSON or on a top-level
    ''' array.
    ''' </summary>
    Public Function JsonStringToDictionary(ByVal jsonString As String) As Dictionary(Of String, Object)
        Dim jsonObject As JObject = JObject.Parse(jsonString)
        Return JsonObjectToDictionary(jsonObject)
    End Function

    ''' <summary>
    ''' Nested objects become dictionaries and arrays become List(Of Object) down to three array
    ''' levels, with anything deeper left to ToObject(Of Object). Scalars come through ToObject(Of
    ''' Object), so {"row":5} stores a Long 5 and {"x":1.5} stores a Double, not Integer or Decimal.
    ''' </summary>
    Private Function JsonObjectToDictionary(ByVal jsonObject As JObject) As Dictionary(Of String, Object)
        Dim resultDictionary As New Dictionary(Of String, Object)()

        For Each item As KeyValuePair(Of String, JToken) In jsonObject
            Dim key As String = item.Key
            Dim value As JToken = item.Value

            Dim convertedValue As Object = Nothing

            Select Case value.Type
                Case JTokenType.Object
                    convertedValue = JsonObjectToDictionary(CType(value, JObject))
                Case JTokenType.Array
                    Dim jsonArray As JArray = CType(value, JArray)
                    Dim convertedArray As New List(Of Object)()
                    For Each arrayItem As JToken In jsonArray
                        If arrayItem.Type = JTokenType.Object Then
                            convertedArray.Add(JsonObjectToDictionary(CType(arrayItem, JObject)))
                        Else
                            If arrayItem.Type = JTokenType.Array Then
                                Dim innerArray As New List(Of Object)()
                                For Each innerItem As JToken In arrayItem
                                    If innerItem.Type = JTokenType.Object Then
                                        innerArray.Add(JsonObjectToDictionary(CType(innerItem, JObject)))
                                    Else
                                        If innerItem.Type = JTokenType.Array Then
                                            Dim newarray As New List(Of Object)()
                                            For Each newitem As JToken In innerItem
                                                If newitem.Type = JTokenType.Object Then
                                                    newarray.Add(JsonObjectToDictionary(CType(newitem, JObject)))
                                                Else
                                                    newarray.Add(newitem.ToObject(Of Object)())
                                                End If

                                            Next
                                            innerArray.Add(newarray)
                                        Else
                                            innerArray.Add(innerItem.ToObject(Of Object)())
                                        End If
                                    End If

                                Next
                                convertedArray.Add(innerArray)
                            Else
                                convertedArray.Add(arrayItem.ToObject(Of Object)())
                            End If
                        End If
                    Next
                    convertedValue = convertedArray
                Case Else
                    convertedValue = value.ToObject(Of Object)()
            End Select

            resultDictionary.Add(key, convertedValue)
        Next

        Return resultDictionary
    End Function

    ''' <summary>
    ''' Guards RefreshForm so that the settings call, port scan and page load run once until Routing
    ''' or Parameters clears it.
    ''' </summary>
    Dim refreshed As Boolean = False
    Private Sub _dms_RefreshData() Handles _dms.RefreshData
        RefreshForm()

    End Sub
    Public Sub RefreshForm()
        If Not refreshed Then
            refreshed = True

            saveRecord()
            Dim port As Integer = 1025

            port = 1025
            ' Every port from 1025 to 64000 is tried in turn, and a failed bind is swallowed. If
            ' none binds, Realport stays empty and no page is loaded.
            While port <= 64000
                Try
                    startListener(port.ToString())
                    Realport = port.ToString
                    Exit While
                Catch ex As Exception

                End Try
                port += 1
            End While

            If Realport <> "" Then
                If Routing <> "" Then
                    _url = _url & "/" & Routing
                End If
                Dim prams As String = "?token=" & Token & "&routine=" & Routine & "&serverID=" & _serverID & "&port=" & Realport
                _url = _url & prams
                ' Parameters is appended after an "&", so it should be given as "a=1&b=2" with no
                ' leading "?" or "&".
                If Parameters <> "" Then
                    _url = _url & "&" & Parameters
                End If
                ChromiumWebBrowser1.LoadUrl(_url)

            End If
        End If

    End Sub
    Private _Routing As String
    Public Property Routing As String
        Get
            Return _Routing
        End Get
        Set(value As String)
            _Routing = value
            ' Clearing the flag does not reload anything by itself; the new routing takes effect
            ' on the next RefreshData or an explicit RefreshForm call.
            refreshed = False
        End Set
    End Property
    Private _Parameters As String
    Public Property Parameters As String
        Get
            Return _Parameters
        End Get
        Set(value As String)
            _Parameters = value
            ' Like Routing, a new value applies only after the next refresh rebuilds the URL.
            refreshed = False
        End Set
    End Property


End Class

Public Class ButtonData
    Public Property Name As String
    Public Property Age As Integer
End Class
