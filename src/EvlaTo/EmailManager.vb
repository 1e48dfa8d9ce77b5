' Wraps SmtpClient to configure SSL, port and credentials, to send DmsEmail messages, and to
' rebuild a DmsEmail from a saved message file. Failures are caught, logged through
' frmDmsBase.LogError and kept for LastErrorText. SendEmail returns False and LoadEml returns
' Nothing instead of throwing. Settings must be applied before SendEmail, which uses the inherited
' synchronous Send.
Imports System.Net.Mail

Public Class EmailManager
    Inherits Global.System.Net.Mail.SmtpClient

    Private _err As String = String.Empty

    ' Splits a header's recipients at the commas outside quotes, so a quoted name may hold one.
    Private Shared ReadOnly RecipientSeparator As New System.Text.RegularExpressions.Regex(",(?=(?:[^""]*""[^""]*"")*[^""]*$)")

    Public Function SendEmail(Email As DmsEmail) As Boolean
        ' Cleared first so that LastErrorText is empty after a successful send.
        _err = String.Empty
        Try
            Me.Send(Email)
            Return True
        Catch ex As Exception
            frmDmsBase.LogError("DmsEmail_SendEmail - Error: " + ex.Message)
            _err = ex.Message
            Return False
        End Try
    End Function
    Public Sub SetSSL(Setting As String)
        ' Only the exact string "1" enables SSL; "true", " 1" and Nothing all turn it off.
        If Not Setting = "1" Then
            Me.EnableSsl = False
        Else
            Me.EnableSsl = True
        End If
    End Sub

    Public Sub setPort()
        ' 25 unless the settings name another port; replaces any port set earlier.
        Me.Port = My.Settings.SmtpPort
    End Sub
    Public Sub SetCidentials(Username As String, Password As String)
        _err = String.Empty
        Try
            Me.Credentials = New System.Net.NetworkCredential(Username, Password)
        Catch ex As Exception
            frmDmsBase.LogError("DmsEmail_SetCidentials - Error: " + ex.Message)
            _err = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' LoadEml sets this on failure but never clears it, so after a successful load it can still
    ''' show an earlier error.
    ''' </summary>
    Public Function LastErrorText() As String
        Return _err
    End Function
    Public Function LoadEml(filepath As String) As DmsEmail
        Try
            Dim _reader As emlreader
            ' The file is opened for ReadWrite, so a read-only file fails here and LoadEml returns
            ' Nothing.
            Using _stream = IO.File.Open(filepath, IO.FileMode.Open, IO.FileAccess.ReadWrite)
                ' The stream is closed at End Using, before the reader's fields are used below.
                _reader = New emlreader(_stream)
            End Using

            Dim _email = New DmsEmail
            _email.Subject = _reader.subject
            _email.Body = _reader.body

            If Not IsNothing(_reader.cc) Then
                ' Each entry is split at '<'. A part containing a quote becomes the name with its
                ' quotes removed, and a part containing '>' becomes the address. For example, '
                ' "Sales, EU" <addr>' stays one entry because of the separator and yields the name
                ' 'Sales, EU ', keeping its trailing space, and the address 'addr'. An empty
                ' header gives one empty entry, which AddCC skips.
                For Each _add In RecipientSeparator.Split(_reader.cc)
                    Dim _name As String = String.Empty
                    Dim _address As String = String.Empty

                    For Each _part In _add.TrimStart(CChar(" ")).Split(CChar("<"))
                        If _part.Contains("""") Then
                            _part = _part.Replace("""", "")
                            _name = _part
                        End If

                        If _part.Contains(">") Then
                            _part = _part.Replace(">", "")
                            _address = _part
                        End If

                    Next

                    ' An entry without a "<...>" part is a bare address.
                    If _address = String.Empty Then _address = _add.Trim()
                    ' A bad address is recorded in the message's getError, not in this manager's
                    ' error, and does not stop the load.
                    _email.AddCC(_name, _address)

                Next
            End If

            If Not IsNothing(_reader.to) Then
                For Each _add In RecipientSeparator.Split(_reader.to)
                    Dim _name As String = String.Empty
                    Dim _address As String = String.Empty

                    For Each _part In _add.TrimStart(CChar(" ")).Split(CChar("<"))
                        If _part.Contains("""") Then
                            _part = _part.Replace("""", "")
                            _name = _part
                        End If

                        If _part.Contains(">") Then
                            _part = _part.Replace(">", "")
                            _address = _part
                        End If

                    Next

                    If _address = String.Empty Then _address = _add.Trim()
                    _email.AddTo(_name, _address)

                Next
            End If

            If Not IsNothing(_reader.from) Then
                For Each _add In RecipientSeparator.Split(_reader.from)
                    Dim _name As String = String.Empty
                    Dim _address As String = String.Empty

                    For Each _part In _add.TrimStart(CChar(" ")).Split(CChar("<"))
                        If _part.Contains("""") Then
                            _part = _part.Replace("""", "")
                            _name = _part
                        End If

                        If _part.Contains(">") Then
                            _part = _part.Replace(">", "")
                            _address = _part
                        End If

                    Next

                    If _address = String.Empty Then _address = _add.Trim()
                    ' AddFrom replaces the sender, so when the header has several entries the last
                    ' valid one is kept.
                    _email.AddFrom(_name, _address)

                Next
            End If

            ' Bcc and attachments are never filled here; only subject, body, Cc, To and From are
            ' restored.
            Return _email

        Catch ex As Exception
            frmDmsBase.LogError("DmsEmail_LoadEml - Error: " + ex.Message)
            _err = ex.Message
            Return Nothing
        End Try

    End Function
End Class
