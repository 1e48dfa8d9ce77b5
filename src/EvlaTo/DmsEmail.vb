' Extends MailMessage with helpers that set the sender, add recipients and attach files from plain
' strings, and writes the message to a simple text file. Each helper catches its own exceptions,
' logs them through frmDmsBase.LogError and stores the message for getError, so callers never see
' an exception and must check getError afterwards. An empty address or path is skipped without
' recording any error.
Imports System.Text
Imports System.IO
Imports System.Net.Mail


Public Class DmsEmail
    Inherits System.Net.Mail.MailMessage

    ''' <summary>
    ''' Holds the message of the latest failure; nothing in this class clears it, so an old error
    ''' stays visible after later calls succeed.
    ''' </summary>
    Private _err As String

    Public ReadOnly Property getError As String
        Get
            Return _err
        End Get
    End Property
    ''' <summary>
    ''' A Nothing address fails on .Length and is caught the same way as a malformed one rejected by
    ''' MailAddress; either way nothing is added.
    ''' </summary>
    Public Sub AddCC(ByVal Name As String, ByVal EmailAddress As String)
        Try
            If EmailAddress.Length = 0 Then Exit Sub

            Dim MailAdd As New System.Net.Mail.MailAddress(EmailAddress, Name)
            Me.CC.Add(MailAdd)

        Catch ex As Exception
            frmDmsBase.LogError("DmsEmail_AddCC - Error: " + ex.Message)
            _err = ex.Message
        End Try
    End Sub
    Public Sub AddTo(ByVal Name As String, ByVal EmailAddress As String)
        Try
            If EmailAddress.Length = 0 Then Exit Sub

            Dim MailAdd As New System.Net.Mail.MailAddress(EmailAddress, Name)
            Me.To.Add(MailAdd)

        Catch ex As Exception
            frmDmsBase.LogError("DmsEmail_AddTo - Error: " + ex.Message)
            _err = ex.Message
        End Try
    End Sub
    ''' <summary>
    ''' From holds one address, so each call replaces the previous sender instead of adding another.
    ''' </summary>
    Public Sub AddFrom(ByVal Name As String, ByVal EmailAddress As String)
        Try
            If EmailAddress.Length = 0 Then Exit Sub

            Dim MailAdd As New System.Net.Mail.MailAddress(EmailAddress, Name)
            Me.From = MailAdd

        Catch ex As Exception
            frmDmsBase.LogError("DmsEmail_AddFrom - Error: " + ex.Message)
            _err = ex.Message
        End Try
    End Sub
    Public Sub AddBCC(ByVal Name As String, ByVal EmailAddress As String)
        Try
            If EmailAddress.Length = 0 Then Exit Sub

            Dim MailAdd As New System.Net.Mail.MailAddress(EmailAddress, Name)
            Me.Bcc.Add(MailAdd)

        Catch ex As Exception
            frmDmsBase.LogError("DmsEmail_AddBCC - Error: " + ex.Message)
            _err = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' The Attachment constructor opens the file immediately, so a missing or locked file is
    ''' reported here rather than at send time.
    ''' </summary>
    Public Sub AddFileAttachment(ByVal FilePath As String)
        Try

            If FilePath.Length = 0 Then Exit Sub

            Dim Attach As New System.Net.Mail.Attachment(FilePath)
            Me.Attachments.Add(Attach)

        Catch ex As Exception
            frmDmsBase.LogError("DmsEmail_AddFileAttachment - Error: " + ex.Message)
            _err = ex.Message
        End Try
    End Sub

    ''' <summary>
    ''' Writes one line per To, Cc and Bcc recipient in that order, then From, Subject, a blank line
    ''' and the body. With one To named Sales, no sender and subject Hi, the lines are To: "Sales"
    ''' &lt;address&gt;, From: and Subject: Hi. Any existing file is deleted first, so a failure
    ''' while writing leaves nothing at that path.
    ''' </summary>
    Public Sub SaveToFile(FilePath As String)
        Try
            Dim _builder As New Text.StringBuilder
            If IO.File.Exists(FilePath) Then IO.File.Delete(FilePath)

            For Each _add In Me.To
                If _builder.Length > 0 Then _builder.Append(Environment.NewLine)
                _builder.Append("To: """ + _add.DisplayName + """ <" + _add.Address + ">")
            Next

            For Each _add In CC
                If _builder.Length > 0 Then _builder.Append(Environment.NewLine)
                _builder.Append("Cc: """ + _add.DisplayName + """ <" + _add.Address + ">")
            Next

            For Each _add In Bcc
                If _builder.Length > 0 Then _builder.Append(Environment.NewLine)
                _builder.Append("Bcc: """ + _add.DisplayName + """ <" + _add.Address + ">")
            Next

            ' With no recipients the builder is still empty, so From becomes the first line. The
            ' check before Subject always adds a newline because the builder holds at least the
            ' From label by then.
            If _builder.Length > 0 Then _builder.Append(Environment.NewLine)
            _builder.Append("From: ")
            If From IsNot Nothing AndAlso Not From.Address = "" Then _builder.Append("""" + From.DisplayName + """ <" + From.Address + ">")
            If _builder.Length > 0 Then _builder.Append(Environment.NewLine)
            _builder.Append("Subject: " + Subject)
            _builder.Append(Environment.NewLine + Environment.NewLine)
            _builder.Append(Body)

            Using OutputFile As New StreamWriter(FilePath)
                OutputFile.Write(_builder.ToString())
            End Using

        Catch exp As Exception
            frmDmsBase.LogError("DmsEmail_SaveToFile - Error: " + exp.Message)
            _err = exp.Message
        End Try

    End Sub

End Class
