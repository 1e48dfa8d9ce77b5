' Every call goes through one HttpClient built in the Operations constructor, which sets the base
' address, Basic credentials, a JSON Accept header and optional extra headers. Each call then
' sends only a relative path. Transactions and reports work in two steps: a POST returns a
' requestId, and later GET, DELETE and signature PUT calls put that id in their path. SendAsync
' always hands back a typed object, so a refused request shows up in StatusCode rather than as an
' exception. The plain classes at namespace level are the JSON shapes that Newtonsoft.Json reads
' and writes.
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports Newtonsoft.Json

' Client of the PaymentSense card-terminal web service (PAC), with the members DmsPaymentSense,
' CardPayment and frmPaymentSenseTransaction call. The service address is the base address kept
' in the PAYMENTSENSE.SETTINGS parameter record (a setting), so a run can point it anywhere.
Namespace Global.NavigatorPaymentSense

    ''' <summary>
    ''' Filled from each element of the reply's terminals array; Newtonsoft matches JSON keys to
    ''' these names without regard to case.
    ''' </summary>
    Public Class terminal
        Public Property Tpi As String
        Public Property Status As String
        Public Property Currency As String
        Public Property Capabilities As New List(Of String)
        Public Property Location As String
    End Class

    ''' <summary>
    ''' Serialized as written, so the JSON keys are exactly transactionType, amount and currency.
    ''' </summary>
    Public Class transactionRequest
        Public Property transactionType As String
        Public Property amount As Integer
        Public Property currency As String
    End Class

    Public Class signatureRequest
        Public Property accepted As Boolean
    End Class

    Public Class reportRequest
        Public Property reportType As String
    End Class

    ''' <summary>
    ''' StatusCode is the name of the HTTP status of the reply ("Created", "Unauthorized", ...).
    ''' </summary>
    Public Class requestLocationResponse
        Public Property StatusCode As String
        Public Property requestId As String
        Public Property location As String
    End Class

    ''' <summary>
    ''' Adds no members; it only gives PostReportAsync its own return type with the same shape.
    ''' </summary>
    Public Class requestLocationResponseReport
        Inherits requestLocationResponse
    End Class

    Public Class transactionResponse
        ''' <summary>
        ''' Whatever the service sends here is replaced by SendAsync after deserializing.
        ''' </summary>
        Public Property StatusCode As String
        Public Property requestId As String
        Public Property notifications As New List(Of String)
        Public Property transactionResult As String
        Public Property transactionType As String
        Public Property amountTotal As Integer
    End Class

    Public Class reportResponsePAC
        Public Property StatusCode As String
        Public Property requestId As String
        Public Property reportResult As String
    End Class

    Namespace ConnectPaymentSense

        Public Class Operations
            Implements IDisposable

            Private ReadOnly _client As HttpClient

            Public Sub New(ByVal baseAddress As String, ByVal apiKey As String, ByVal user As String, ByVal softwareHouseId As String, ByVal installerId As String, ByVal apiVersion As String)
                _client = New HttpClient()
                _client.BaseAddress = New Uri(baseAddress.TrimEnd("/"c) & "/")
                ' Credentials are "user:apiKey" as UTF-8 bytes in Base64, sent on every request.
                _client.DefaultRequestHeaders.Authorization = New AuthenticationHeaderValue("Basic", Convert.ToBase64String(Text.Encoding.UTF8.GetBytes(user & ":" & apiKey)))
                _client.DefaultRequestHeaders.Accept.Add(New MediaTypeWithQualityHeaderValue("application/json"))
                ' An empty setting, or Nothing (which VB compares equal to ""), leaves the header
                ' off; TryAddWithoutValidation skips header format checks.
                If softwareHouseId <> "" Then _client.DefaultRequestHeaders.TryAddWithoutValidation("Software-House-Id", softwareHouseId)
                If installerId <> "" Then _client.DefaultRequestHeaders.TryAddWithoutValidation("Installer-Id", installerId)
                If apiVersion <> "" Then _client.DefaultRequestHeaders.TryAddWithoutValidation("Api-Version", apiVersion)
            End Sub

            ''' <summary>
            ''' A refused or failed request gives an empty list.
            ''' </summary>
            Public Async Function GetTerminalListAsync() As Task(Of List(Of terminal))
                Using reply = Await _client.GetAsync("pac/terminals")
                    ' A non-success status gives an empty list; a network failure still throws
                    ' from GetAsync.
                    If Not reply.IsSuccessStatusCode Then Return New List(Of terminal)
                    Dim body = Await reply.Content.ReadAsStringAsync()
                    ' The body must be an object holding a terminals array, not a bare array.
                    Dim wrapped = JsonConvert.DeserializeObject(Of TerminalList)(body)
                    If wrapped IsNot Nothing AndAlso wrapped.terminals IsNot Nothing Then Return wrapped.terminals
                    Return New List(Of terminal)
                End Using
            End Function

            Public Function PostTransactionAsync(ByVal tpi As String, ByVal request As transactionRequest) As Task(Of requestLocationResponse)
                Return SendAsync(Of requestLocationResponse)(HttpMethod.Post, $"pac/terminals/{tpi}/transactions", request)
            End Function

            Public Function GetTransactionDataAsync(ByVal tpi As String, ByVal requestId As String) As Task(Of transactionResponse)
                Return SendAsync(Of transactionResponse)(HttpMethod.Get, $"pac/terminals/{tpi}/transactions/{requestId}", Nothing)
            End Function

            Public Function DeleteTransactionAsync(ByVal tpi As String, ByVal requestId As String) As Task(Of transactionResponse)
                Return SendAsync(Of transactionResponse)(HttpMethod.Delete, $"pac/terminals/{tpi}/transactions/{requestId}", Nothing)
            End Function

            Public Function PutSignatureAsync(ByVal tpi As String, ByVal requestId As String, ByVal request As signatureRequest) As Task(Of transactionResponse)
                Return SendAsync(Of transactionResponse)(HttpMethod.Put, $"pac/terminals/{tpi}/transactions/{requestId}/signature", request)
            End Function

            Public Function PostReportAsync(ByVal tpi As String, ByVal request As reportRequest) As Task(Of requestLocationResponseReport)
                Return SendAsync(Of requestLocationResponseReport)(HttpMethod.Post, $"pac/terminals/{tpi}/reports", request)
            End Function

            Public Function GetReportAsync(ByVal tpi As String, ByVal requestId As String) As Task(Of reportResponsePAC)
                Return SendAsync(Of reportResponsePAC)(HttpMethod.Get, $"pac/terminals/{tpi}/reports/{requestId}", Nothing)
            End Function

            ''' <summary>
            ''' The report as the service sends it (JSON text).
            ''' </summary>
            Public Async Function GetReportRawAsync(ByVal tpi As String, ByVal requestId As String) As Task(Of String)
                ' The status is not checked here, so the text of an error reply comes back in the
                ' same way as a report.
                Using reply = Await _client.GetAsync($"pac/terminals/{tpi}/reports/{requestId}")
                    Return Await reply.Content.ReadAsStringAsync()
                End Using
            End Function

            ''' <summary>
            ''' Sends body as JSON and reads the reply into T; StatusCode (where T has one) is set
            ''' to the name of the reply's HTTP status, also when the reply has no body.
            ''' </summary>
            Private Async Function SendAsync(Of T As New)(ByVal method As HttpMethod, ByVal path As String, ByVal body As Object) As Task(Of T)
                Using request As New HttpRequestMessage(method, path)
                    ' Requests without a body, such as GET and DELETE, carry no content or content
                    ' type.
                    If body IsNot Nothing Then request.Content = New StringContent(JsonConvert.SerializeObject(body), Text.Encoding.UTF8, "application/json")
                    Using reply = Await _client.SendAsync(request)
                        Dim text = Await reply.Content.ReadAsStringAsync()
                        ' The result stays Nothing for a non-success status, for an empty body, or
                        ' when the body is the JSON literal null.
                        Dim result As T = Nothing
                        If reply.IsSuccessStatusCode AndAlso text <> "" Then result = JsonConvert.DeserializeObject(Of T)(text)
                        ' Callers therefore never get Nothing. For example, a 401 reply with a
                        ' body gives an empty T whose StatusCode is "Unauthorized".
                        If result Is Nothing Then result = New T()
                        ' Looked up by name through reflection, so inherited properties such as
                        ' requestLocationResponseReport's are found. A type without the property
                        ' is returned unchanged.
                        Dim statusProperty = GetType(T).GetProperty("StatusCode")
                        ' HttpStatusCode.ToString gives the enum name, so 201 becomes "Created"
                        ' and 202 becomes "Accepted".
                        If statusProperty IsNot Nothing Then statusProperty.SetValue(result, reply.StatusCode.ToString())
                        Return result
                    End Using
                End Using
            End Function

            Public Sub Dispose() Implements IDisposable.Dispose
                ' Releases the single client; no call on this instance can be made afterwards.
                _client.Dispose()
            End Sub

            Private Class TerminalList
                Public Property terminals As List(Of terminal)
            End Class

        End Class

    End Namespace

End Namespace
