' Posts a string as UTF-8 plain text to a URL through one shared HttpClient and returns the
' response body as a string. The client is built once, with gzip/deflate decompression, no
' 100-continue handshake and no built-in timeout, so each call bounds its own request with a
' cancellation token instead. SendCall blocks on SendCallAsync for synchronous callers. On timeout
' or any exception inside the request, the input string is returned unchanged rather than an
' error.
Imports System.Threading
Imports System.Net.Http
Imports System.Net
Imports System.Text
Imports System.Net.Http.Headers

Public Module HttpSession

    ''' <summary>
    ''' Shared by every call so connections are reused.
    ''' </summary>
    Private ReadOnly _client As HttpClient = CreateClient()

    Private Function CreateClient() As HttpClient
        Dim handler As New HttpClientHandler() With {
            .AutomaticDecompression = DecompressionMethods.GZip Or DecompressionMethods.Deflate
        }
        ' Keep it infinite; we set our own token timeout below
        Dim client As New HttpClient(handler, disposeHandler:=True) With {
            .Timeout = Timeout.InfiniteTimeSpan
        }
        ' Sends the body at once instead of waiting for the server's 100-continue reply first.
        client.DefaultRequestHeaders.ExpectContinue = False
        Return client
    End Function
    ''' <summary>
    ''' The awaits inside use ConfigureAwait(False), so blocking here does not need the caller's
    ''' synchronisation context to resume them.
    ''' </summary>
    Public Function SendCall(url As Uri, wireData As String, Optional timeoutMs As Integer = 5000) As String
        ' Sync wrapper
        Return SendCallAsync(url, wireData, timeoutMs).GetAwaiter().GetResult()
    End Function
    Public Async Function SendCallAsync(url As Uri, wireData As String, Optional timeoutMs As Integer = 5000) As Task(Of String)
        Dim bytes = Encoding.UTF8.GetBytes(wireData)

        Using content As New ByteArrayContent(bytes)
            content.Headers.ContentType = New MediaTypeHeaderValue("text/plain")
            content.Headers.ContentType.CharSet = "utf-8"

            ' Cancels after timeoutMs, e.g. 5000 gives five seconds; -1 means no limit, and other
            ' negative values throw here, outside the Try, so they reach the caller.
            Using cts As New CancellationTokenSource(timeoutMs)
                Try
                    Using response As HttpResponseMessage = Await _client.PostAsync(url, content, cts.Token).ConfigureAwait(False)
                        ' The body is returned whatever the HTTP status code.
                        Return Await response.Content.ReadAsStringAsync().ConfigureAwait(False)
                    End Using
                Catch ex As OperationCanceledException
                    ' A timeout arrives as this exception; it and the later catches all hand back
                    ' the request text.
                    Return wireData
                Catch ex As HttpRequestException
                    Return wireData
                Catch ex As Exception
                    Return wireData
                End Try
            End Using
        End Using
    End Function

End Module
