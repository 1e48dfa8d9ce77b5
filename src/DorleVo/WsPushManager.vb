Imports System.Net.WebSockets
Imports System.Text
Imports System.Threading
Imports Newtonsoft.Json.Linq

''' <summary>
''' Lifecycle manager that maintains a background WebSocket connection.
''' Inbound messages are deserialised minimally (only <c>type</c>) and forwarded
''' to <see cref="MessageRouter"/>, where all registered handlers are invoked on
''' the captured UI thread.
''' </summary>
Public NotInheritable Class WsPushManager
    Implements IDisposable

#Region "Fields"

    Private ReadOnly _gate As New Object()
    Private ReadOnly _router As New MessageRouter()
    ''' <summary>
    ''' Every inbound message is posted through this context, so it must be set before the loop
    ''' starts.
    ''' </summary>
    Private _uiContext As SynchronizationContext
    Private _runCts As CancellationTokenSource
    Private _runTask As Task

#End Region

#Region "Public Methods"

    ''' <summary>
    ''' Sets the UI synchronisation context. Must be called once from the UI thread
    ''' (typically Form.Load or Form.Shown) before <see cref="Restart"/>.
    ''' </summary>
    Public Sub InitialiseUiContext(uiContext As SynchronizationContext)
        If uiContext Is Nothing Then Throw New ArgumentNullException(NameOf(uiContext))
        _uiContext = uiContext
    End Sub

    ''' <summary>
    ''' Subscribes a handler for a specific message <paramref name="messageType"/>.
    ''' The handler always executes on the UI thread.
    ''' Returns an <see cref="IDisposable"/> that auto-unsubscribes when disposed.
    ''' </summary>
    Public Function Subscribe(messageType As String, handler As Action(Of String)) As IDisposable
        Return _router.Subscribe(messageType, handler)
    End Function

    ''' <summary>
    ''' Stops any existing connection and starts a fresh background WebSocket.
    ''' Safe to call repeatedly (e.g. after token/title change).
    ''' </summary>
    ''' <param name="wsUri">Fully built WebSocket URI including auth query string.</param>
    Public Sub Restart(wsUri As Uri)
        If wsUri Is Nothing Then Throw New ArgumentNullException(NameOf(wsUri))
        If _uiContext Is Nothing Then Throw New InvalidOperationException("UI context not initialised. Call InitialiseUiContext() first on UI thread.")

        ' Stop waits up to two seconds for the previous loop before the new one is created.
        [Stop]()
        Start(wsUri)
    End Sub

    ''' <summary>
    ''' Cancels the running background connection and drains the task.
    ''' </summary>
    Public Sub [Stop]()
        Dim cts As CancellationTokenSource = Nothing
        Dim runTask As Task = Nothing

        ' Fields are swapped out under the lock so two concurrent Stop calls never cancel and
        ' dispose the same source twice.
        SyncLock _gate
            cts = _runCts
            runTask = _runTask
            _runCts = Nothing
            _runTask = Nothing
        End SyncLock

        If cts IsNot Nothing Then
            Try
                cts.Cancel()
            Catch
            End Try
            cts.Dispose()
        End If

        If runTask IsNot Nothing Then
            Try
                ' The wait is bounded; a loop still running after two seconds is no longer tracked
                ' and ends once it observes cancellation.
                runTask.Wait(TimeSpan.FromSeconds(2))
            Catch
            End Try
        End If
    End Sub

#End Region

#Region "Private Methods"

    ''' <summary>
    ''' Overwrites the fields without cancelling them, so the previous run must already be stopped.
    ''' </summary>
    Private Sub Start(wsUri As Uri)
        SyncLock _gate
            _runCts = New CancellationTokenSource()
            Dim token As CancellationToken = _runCts.Token

            ' Fire. the loop runs on the thread pool; we never touch the UI thread directly.
            _runTask = Task.Run(Function() RunAsync(wsUri, token))
        End SyncLock
    End Sub

    ''' <summary>
    ''' Lightweight peek at the <c>type</c> field in the JSON envelope.
    ''' The full payload deserialisation is done later by the subscribed handler.
    ''' </summary>
    Private Shared Function TryExtractType(rawJson As String) As String
        Try
            Dim obj = JObject.Parse(rawJson)
            Dim type = CStr(obj("type"))
            ' A blank or missing type counts as unroutable and the message is dropped.
            If String.IsNullOrWhiteSpace(type) Then Return Nothing
            Return type
        Catch
            ' Malformed JSON is dropped rather than tearing down the connection.
            Return Nothing
        End Try
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        [Stop]()
    End Sub

#End Region

#Region "Background Loop"

    Private Async Function RunAsync(wsUri As Uri, ct As CancellationToken) As Task
        ' Reconnect delays in seconds: 2, 4, 8, 16, then 30 for every further attempt.
        Dim backoff = 2
        While Not ct.IsCancellationRequested
            Dim ws As ClientWebSocket = Nothing
            Try
                ws = New ClientWebSocket()
                Await ws.ConnectAsync(wsUri, ct).ConfigureAwait(False)

                ' Connected: reset the reconnect delay.
                backoff = 2

                ' ---- Receive loop ----
                Await ReceiveLoopAsync(ws, ct).ConfigureAwait(False)

            Catch ex As OperationCanceledException
                ' Cancellation is the only way out of the loop; every other failure falls through
                ' to a delayed reconnect.
                Exit While
            Catch
                ' Swallow - reconnect
            Finally
                If ws IsNot Nothing Then
                    Try
                        ' Abort before Dispose so a socket left open by a fault or cancellation is
                        ' torn down without a close handshake.
                        ws.Abort()
                    Catch
                    End Try
                    ws.Dispose()
                End If
            End Try

            If ct.IsCancellationRequested Then Exit While

            ' Wait before reconnect (cap at 30s)
            Try
                Await Task.Delay(TimeSpan.FromSeconds(backoff), ct).ConfigureAwait(False)
            Catch ex As OperationCanceledException
                Exit While
            End Try

            ' Doubling after the delay means the first retry after any drop waits 2 seconds.
            backoff = Math.Min(backoff * 2, 30)
        End While
    End Function

    Private Async Function ReceiveLoopAsync(ws As ClientWebSocket, ct As CancellationToken) As Task
        ' Messages longer than 16384 bytes arrive over several reads and are joined in sb until
        ' EndOfMessage.
        Dim buffer = New Byte(16383) {}
        Dim sb = New StringBuilder()
        Dim utf8Decoder = Encoding.UTF8.GetDecoder()
        Dim chars = New Char(Encoding.UTF8.GetMaxCharCount(buffer.Length)) {}

        While Not ct.IsCancellationRequested AndAlso ws.State = WebSocketState.Open
            ' Reset per message so fragments of one message never leak into the next.
            sb.Length = 0
            Dim result As WebSocketReceiveResult
            Do
                result = Await ws.ReceiveAsync(New ArraySegment(Of Byte)(buffer), ct).ConfigureAwait(False)
                If result.MessageType = WebSocketMessageType.Close Then
                    ' Leaves the outer receive loop, not just this Do loop; RunAsync then
                    ' reconnects after the backoff delay.
                    Exit While
                End If
                ' Binary frames are skipped without appending, and reading continues.
                If result.MessageType <> WebSocketMessageType.Text Then Continue Do

                Dim charCount = utf8Decoder.GetChars(buffer, 0, result.Count, chars, 0, result.EndOfMessage)
                sb.Append(chars, 0, charCount)
                If result.EndOfMessage Then Exit Do
            Loop

            Dim raw = sb.ToString()
            Dim type As String = TryExtractType(raw)
            ' Messages without a usable type are discarded here and never reach the router.
            If String.IsNullOrWhiteSpace(type) Then Continue While

            ' Post is asynchronous: the receive loop continues without waiting for handlers to
            ' run.
            _uiContext.Post(Sub(state)
                                ' The router handles dispatch on the UI thread.
                                _router.Publish(type, raw)
                            End Sub, Nothing)
        End While
    End Function

#End Region

End Class
