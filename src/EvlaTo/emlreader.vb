' Reads the whole stream as text, then Split separates the headers from the content, and the same
' Split is reused for every MIME part. The four header fields pass through DecodeWords. BodyOf
' chooses a part and recurses into nested multipart parts. Decode then applies the part's transfer
' encoding and charset, using QuotedPrintable, which DecodeWords also uses for its Q words.
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions

''' <summary>
''' Reads a saved e-mail message (.eml, RFC 822/MIME) from a stream into the header texts and the
''' body LoadEml copies into a DmsEmail. The body is the HTML part when the message has one,
''' otherwise the plain text part, decoded from base64 or quoted-printable.
''' </summary>
Public Class emlreader
    Public subject As String
    Public body As String
    Public [to] As String
    Public cc As String
    Public from As String

    Public Sub New(ByVal stream As Stream)
        Dim text As String
        ' The reader assumes UTF-8 unless a byte order mark says otherwise, and the last True
        ' leaves the caller's stream open after the Using block.
        Using sr As New StreamReader(stream, Encoding.UTF8, True, 4096, True)
            text = sr.ReadToEnd()
        End Using
        Dim headers As Dictionary(Of String, String) = Nothing
        ' Split fills headers through its ByRef argument, so headers is only valid after this
        ' call.
        Dim content As String = Split(text, headers)
        subject = DecodeWords(Header(headers, "subject"))
        [to] = DecodeWords(Header(headers, "to"))
        cc = DecodeWords(Header(headers, "cc"))
        from = DecodeWords(Header(headers, "from"))
        body = BodyOf(headers, content)
    End Sub

    ''' <summary>Headers (folded lines joined, names lower case) and the content after the first blank line.</summary>
    Private Shared Function Split(ByVal part As String, ByRef headers As Dictionary(Of String, String)) As String
        headers = New Dictionary(Of String, String)
        ' CRLF is turned into LF first, so messages with either line ending split into the same
        ' lines.
        Dim lines() As String = part.Replace(vbCrLf, vbLf).Split(CChar(vbLf))
        Dim i As Integer = 0
        Dim last As String = Nothing
        ' A line starting with a space or tab continues the previous header. A line whose first
        ' colon is at position 0, or that has no colon, is skipped. A repeated name keeps only its
        ' last value.
        While i < lines.Length AndAlso lines(i) <> ""
            Dim l As String = lines(i)
            If (l.StartsWith(" ") OrElse l.StartsWith(vbTab)) AndAlso last IsNot Nothing Then
                headers(last) &= " " & l.Trim()
            ElseIf l.IndexOf(":"c) > 0 Then
                last = l.Substring(0, l.IndexOf(":"c)).Trim().ToLower()
                headers(last) = l.Substring(l.IndexOf(":"c) + 1).Trim()
            End If
            i += 1
        End While
        ' For the lines {"Subject: a", "", "body"}, the loop stops at i = 1, so the join takes 1
        ' line from index 2 and gives "body". With no blank line, i equals the length and the
        ' count is 0, so the content is "".
        Return String.Join(vbCrLf, lines, Math.Min(i + 1, lines.Length), Math.Max(lines.Length - i - 1, 0))
    End Function

    Private Shared Function Header(ByVal headers As Dictionary(Of String, String), ByVal name As String) As String
        If headers.ContainsKey(name) Then Return headers(name)
        Return Nothing
    End Function

    Private Shared Function BodyOf(ByVal headers As Dictionary(Of String, String), ByVal content As String) As String
        Dim contentType As String = If(Header(headers, "content-type"), "text/plain")
        Dim m As Match = Regex.Match(contentType, "boundary=""?([^"";]+)""?", RegexOptions.IgnoreCase)
        If contentType.ToLower().StartsWith("multipart/") AndAlso m.Success Then
            Dim plain As String = Nothing
            ' The part after the closing "--boundary--" delimiter begins with "--" and is skipped
            ' below.
            For Each piece As String In content.Split(New String() {"--" & m.Groups(1).Value}, StringSplitOptions.None)
                If piece.StartsWith("--") OrElse piece.Trim() = "" Then Continue For
                Dim ph As Dictionary(Of String, String) = Nothing
                ' The line break left after the delimiter is trimmed, because a leading empty line
                ' would end Split's header loop at once and the part would get no headers.
                Dim pc As String = Split(piece.TrimStart(CChar(vbCr), CChar(vbLf)), ph)
                Dim pt As String = If(Header(ph, "content-type"), "text/plain").ToLower()
                ' The first HTML part is returned at once. The first plain part is only kept as a
                ' fallback. A nested multipart result is used only when it is non-empty.
                If pt.StartsWith("multipart/") Then
                    Dim inner As String = BodyOf(ph, pc)
                    If inner <> "" Then Return inner
                ElseIf pt.StartsWith("text/html") Then
                    Return Decode(ph, pc)
                ElseIf pt.StartsWith("text/plain") AndAlso plain Is Nothing Then
                    plain = Decode(ph, pc)
                End If
            Next
            Return If(plain, "")
        End If
        Return Decode(headers, content)
    End Function

    Private Shared Function Decode(ByVal headers As Dictionary(Of String, String), ByVal content As String) As String
        ' With no transfer encoding header, the content is returned unchanged.
        Dim enc As String = If(Header(headers, "content-transfer-encoding"), "").ToLower()
        Dim cs As Match = Regex.Match(If(Header(headers, "content-type"), ""), "charset=""?([^"";]+)""?", RegexOptions.IgnoreCase)
        Dim charset As Encoding = Encoding.UTF8
        Try
            ' An unknown charset name makes GetEncoding throw, and UTF-8 is then kept.
            If cs.Success Then charset = Encoding.GetEncoding(cs.Groups(1).Value)
        Catch
        End Try
        ' Whitespace is removed because base64 bodies are wrapped over many lines.
        If enc = "base64" Then Return charset.GetString(Convert.FromBase64String(Regex.Replace(content, "\s", "")))
        If enc = "quoted-printable" Then Return QuotedPrintable(content, charset)
        Return content
    End Function

    Private Shared Function QuotedPrintable(ByVal content As String, ByVal charset As Encoding) As String
        ' Soft line breaks, an "=" at the end of a line, join the two lines.
        Dim s As String = Regex.Replace(content, "=\r?\n", "")
        Dim bytes As New List(Of Byte)
        Dim i As Integer = 0
        While i < s.Length
            ' With UTF-8, "=C3=A9" adds the bytes C3 and A9, which decode together as "é". An "="
            ' without two hex digits after it is kept as a literal character.
            If s(i) = "="c AndAlso i + 2 < s.Length AndAlso Uri.IsHexDigit(s(i + 1)) AndAlso Uri.IsHexDigit(s(i + 2)) Then
                bytes.Add(Convert.ToByte(s.Substring(i + 1, 2), 16))
                i += 3
            Else
                bytes.AddRange(charset.GetBytes(s(i).ToString()))
                i += 1
            End If
        End While
        Return charset.GetString(bytes.ToArray())
    End Function

    ''' <summary>Decodes RFC 2047 encoded words (=?charset?B|Q?text?=) in a header.</summary>
    Private Shared Function DecodeWords(ByVal value As String) As String
        If value Is Nothing Then Return Nothing
        ' For "=?UTF-8?Q?Caf=C3=A9_au?=", the underscore becomes a space before the
        ' quoted-printable step, which gives "Café au".
        Return Regex.Replace(value, "=\?([^?]+)\?([BbQq])\?([^?]*)\?=", Function(w As Match)
                                                                          Dim charset As Encoding = Encoding.UTF8
                                                                          Try
                                                                              charset = Encoding.GetEncoding(w.Groups(1).Value)
                                                                          Catch
                                                                          End Try
                                                                          If w.Groups(2).Value.ToUpper() = "B" Then Return charset.GetString(Convert.FromBase64String(w.Groups(3).Value))
                                                                          Return QuotedPrintable(w.Groups(3).Value.Replace("_", " "), charset)
                                                                      End Function)
    End Function
End Class
