' Places an outbound phone call through an HTTP API configured in the "Cti" record read from
' PARAMETERS key CTI.SETUP. MakePhoneCall reads the API key, URL, method, header name and
' header/body templates from fixed fields. It then normalises the dialled number and picks the row
' that matches this machine name or the signed-in staff number. Finally it fills the templates
' through ExpandTokens and sends one GET or POST. Setup just shows frmPhoneSetup modally.
Imports DorleVo
Imports DmsObjects
Imports System.IO
Imports System.Net
Imports System.Text

Public Class NavigatorPhone
    Public Sub Setup()
        Dim nav As New frmPhoneSetup
        nav.ShowDialog()
    End Sub

    Public Sub MakePhoneCall(toNumber As String)
        Dim dms As clsDmsData = New clsDmsData
        Dim Usr As New User(False)
        dms.createrecord("Cti", "PARAMETERS", "CTI.SETUP", clsDmsData.ReadAction.executeReader)
        Dim DeviceType As String = System.Environment.MachineName
        Dim SignInUser As String = Usr.StaffNo
        Dim ApiKey As String = dms.get_data("Cti", 5, 0, 0)
        Dim Url As String = dms.get_data("Cti", 6, 0, 0)
        Dim requestType As String = dms.get_data("Cti", 7, 0, 0)
        Dim headers As String = dms.get_data("Cti", 8, 0, 0)
        Dim urlParam As String = dms.get_data("Cti", 9, 0, 0)
        Dim bodyParam As String = dms.get_data("Cti", 10, 0, 0)

        Dim extension As String = ""
        Dim Dexpansion As String = ""

        ' Spaces are removed and a leading 0 becomes 44, so "0123 456" turns into "44123456";
        ' numbers not starting with 0 are kept as they are.
        toNumber = toNumber.Replace(" ", "")
        If toNumber.StartsWith("0") Then
            toNumber = "44" & toNumber.Remove(0, 1)
        End If

        ' Every row is checked and a later match overwrites an earlier one, so the last row whose
        ' field 2 equals the machine name or whose field 3 equals the staff number wins. With no
        ' rows or no match, Dexpansion stays empty and no request is sent.
        For count As Integer = 1 To dms.get_Dcount("Cti", 1, 0)
            If dms.get_data("Cti", 2, count, 0) = DeviceType Or dms.get_data("Cti", 3, count, 0) = SignInUser Then
                Dexpansion = dms.get_data("Cti", 1, count, 0)
                extension = dms.get_data("Cti", 4, count, 0)
            End If
        Next
        If Dexpansion <> "" Then

            ' The local extension (field 4) is passed into the {{fromNumber}} slot, and Dexpansion
            ' (field 1) fills {{extension}}.
            Dim urlWithTokens As String = ExpandTokens(Url, ApiKey, extension, toNumber, Dexpansion)
            Dim headerExpanded As String = ExpandTokens(urlParam, ApiKey, extension, toNumber, Dexpansion)
            Dim bodyExpanded As String = ExpandTokens(bodyParam, ApiKey, extension, toNumber, Dexpansion)

            ' A missing method becomes an empty string and so raises the ArgumentException below.
            Dim methodName As String = (If(requestType, "")).Trim().ToUpperInvariant()
            If methodName <> "GET" AndAlso methodName <> "POST" Then
                Throw New ArgumentException("requestType must be GET or POST.")
            End If

            ' --- Create http web request ---
            Dim request = DirectCast(WebRequest.Create(urlWithTokens), HttpWebRequest)
            request.Method = methodName
            request.Accept = "application/json"
            request.ContentType = "application/json"

            ' --- Custom header ---
            If Not String.IsNullOrWhiteSpace(headers) Then
                ' headers holds only the header name; its value is the expanded field 9 template.
                request.Headers(headers.Trim()) = headerExpanded
            End If

            ' --- Write body for only post ---
            If methodName = "POST" Then
                ' ContentLength must be set before the request stream is opened.
                Dim payloadBytes As Byte() = Encoding.UTF8.GetBytes(If(bodyExpanded, ""))
                request.ContentLength = payloadBytes.Length
                Using reqStream = request.GetRequestStream()
                    reqStream.Write(payloadBytes, 0, payloadBytes.Length)
                End Using
            End If

            ' --- Get response ---
            Try
                ' The success response is opened and disposed without its body being used. An HTTP
                ' error response is read to the end and dropped, so a WebException does not reach
                ' the caller.
                Using resp = DirectCast(request.GetResponse(), HttpWebResponse)
                    Using reader = New StreamReader(resp.GetResponseStream(), Encoding.UTF8)
                    End Using
                End Using
            Catch ex As WebException
                If ex.Response IsNot Nothing Then
                    Using resp = DirectCast(ex.Response, HttpWebResponse)
                        Using reader = New StreamReader(resp.GetResponseStream(), Encoding.UTF8)
                            reader.ReadToEnd()
                        End Using
                    End Using
                End If
            End Try
        End If
    End Sub

    Private Function ExpandTokens(input As String, ApiKey As String, fromNumber As String, toNumber As String, extension As String) As String
        If input Is Nothing Then Return Nothing
        Return input.Replace("{{ApiKey}}", If(ApiKey, "")).Replace("{{fromNumber}}", If(fromNumber, "")).Replace("{{toNumber}}", If(toNumber, "")).Replace("{{extension}}", If(extension, ""))
    End Function

End Class
