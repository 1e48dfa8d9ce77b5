' Produces one piece of output per entry of a list of records: it merges and prints Word letters
' through Word automation, sends templated emails and SMS messages, and lets users edit the letter
' and email templates. Each batch method loads its list into the clsDmsData record "LetterList"
' and steps the shared field row through it. The recipient properties all read the entry at the
' current row, so they only give meaningful values while a batch loop is running. Word is started
' once per batch and given the chosen printer, then reused for every letter and shut down by
' CloseWord. PrintLetters, SendSms and a successful SendEmails dispose dms and set it to Nothing,
' so each instance serves a single batch.
#Region "   Imports   "

Imports System.IO
Imports Microsoft.Office.Interop
Imports DevExpress.Office.Utils
Imports DevExpress.Utils
Imports DevExpress.XtraRichEdit
Imports DorleVo
Imports PrideRel
Imports WordApp = Microsoft.Office.Interop.Word.Application
Imports WordDocument = Microsoft.Office.Interop.Word.Document
Imports System.Web.HttpUtility
Imports Extensions
#End Region

Partial Public Class WordMerge : Implements IDisposable
#Region " Class Variables "

    Dim FileOpen_Renamed As Boolean
    Dim dataFileName As String
    ''' <summary>
    ''' Word automation instance created by StartWordServer and shared by the printing, label and
    ''' closing routines; it is Nothing whenever no session is open.
    ''' </summary>
    Dim objWord As Microsoft.Office.Interop.Word.Application
    Dim da As OleDb.OleDbDataAdapter
    Dim ds As DataSet
    ''' <summary>
    ''' Current 1-based position in LetterList. The batch For loops use this field as their loop
    ''' variable, so every recipient property read during PrintLetter, SendEmail or SendSms sees the
    ''' entry being processed.
    ''' </summary>
    Dim row As Integer = 0
    ''' <summary>
    ''' Stays True until StartWordServer succeeds. PrintLabels sets it back to True after quitting
    ''' Word, so the next print starts a new session.
    ''' </summary>
    Dim FirstPrint As Boolean = True
    ''' <summary>
    ''' Applied to Word's ActivePrinter by changeprinter. It is taken from the persistent settings
    ''' in New, or assigned through setPrinter.
    ''' </summary>
    Dim PrinterName As String
    Dim FilePath As String
    ''' <summary>
    ''' Record store behind all list data and server program calls. The batch methods dispose it and
    ''' set it to Nothing, after which members that read it have no store to use.
    ''' </summary>
    Dim dms As New clsDmsData
    Dim _diag As DorleVo.DmsDiagnostics
    Dim _unSupportedMsg As Boolean = False
    Public ByMIMETO As Boolean = False
    Public MIMETOIds As ArrayList
    Private _disposed As Boolean = False
    Private MailMan As EmailManager
    Private _Email As DmsEmail
    ''' <summary>
    ''' Holds position 7 of each entry whose SMS call returned without an error. SendSms clears it
    ''' at the start of every batch.
    ''' </summary>
    Public smsList As New List(Of String)
    Private _DocClosed As Boolean = False

    ''' <summary>
    ''' Reads the invoice printer from the persistent settings. It then asks the server program
    ''' GET.LETTERS.PATH for the letters folder and stores the answer in record LETTERSPATH, which
    ''' EditLetter reads later. Any failure is only shown in the diagnostics window, so the object
    ''' can still be created with PrinterName or LETTERSPATH left unset.
    ''' </summary>
    Public Sub New()
        Diagnostics("Initialising printer...")
        Try
            Dim settings As New PersistentSettings
            PrinterName = settings.Settings.InvoicePrinter
            Diagnostics("Printer set: " & PrinterName)
            MIMETOIds = New ArrayList
            ' The empty record tmp1 is created only so it can be passed as the argument to
            ' GET.LETTERS.PATH.
            dms.CreateRecordOnly("tmp1")
            dms.record("LETTERSPATH") = dms.CallProg("GET.LETTERS.PATH", dms.record("tmp1"))
        Catch ex As Exception
            Diagnostics("Error - " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Errors during disposal are logged instead of thrown, so callers disposing in a Finally block
    ''' never see an exception from here.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            Dispose(True)
            GC.SuppressFinalize(Me)
        Catch ex As Exception
            frmDmsBase.LogError("WordMerge_Dispose - Error: " & ex.Message)
        End Try
    End Sub

    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Guard so that a second Dispose call does nothing.
            If (_disposed) Then Return
            If (disposing) Then
                If Not IsNothing(dms) Then
                    dms.Dispose()
                    dms = Nothing
                    ' MIMETOIds is released only together with dms. Once PrintLetters or a send has
                    ' cleared dms, the ids are kept.
                    MIMETOIds.Clear()
                    MIMETOIds = Nothing
                End If
            End If
            _disposed = True
        Catch ex As Exception
            frmDmsBase.LogError("WordMerge_Dispose - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Releases dms without setting _disposed and without touching MIMETOIds, so a later Dispose
    ''' still runs its own cleanup.
    ''' </summary>
    Public Sub EnsureDisposed()
        Try
            If Not IsNothing(dms) Then
                dms.Dispose()
                dms = Nothing
            End If
        Catch ex As Exception
            frmDmsBase.LogError("WordMerge_EnsureDisposed - Error: " & ex.Message)
        End Try
    End Sub
#End Region

#Region " Diagnostic Support "

    ''' <summary>
    ''' Provide a dialogue for debugging messages.
    ''' </summary>
    ''' <remarks>If you set this value, then error messages that occur during
    '''          the internal processing of the WordMerge class will be printed
    '''          in the requested diagnostics window.</remarks>
    Public Property DiagnosticWindow() As DmsDiagnostics
        Get
            Return _diag
        End Get
        Set(ByVal value As DmsDiagnostics)
            _diag = value
        End Set
    End Property


    ''' <summary>
    ''' Output diagnosical messages.
    ''' </summary>
    Private Sub Diagnostics(ByVal Msg As String)
        ' Does nothing when no window has been assigned. Show is called before every message, so a
        ' window the user has hidden appears again.
        Try
            If Not _diag Is Nothing Then
                _diag.Show()
                _diag.ShowMsg(Msg)
            End If
        Catch ex As Exception
            frmDmsBase.LogError("WordMerge_Diagnostics - Error: " & ex.Message)
        End Try
    End Sub

#End Region

#Region " Public Members "

    ''' <summary>
    ''' Print letters using a list written in the DynamicArray format of Pick/Dms.
    ''' One letter is merged and printed for each entry in the list.
    ''' </summary>
    Public Sub PrintLetters(ByVal LetterList As DynamicArray)
        Try
            Diagnostics("Begin WordMerge.PrintLetters()...")
            ' Word is started once, before the loop. On failure Err.Raise throws into the Catch
            ' below, so the Exit Sub is never reached, but the Finally block still runs.
            If FirstPrint Then
                If StartWordServer() Then
                    dms.pleasewaitclear()
                    Diagnostics("Unable to start MS Word!")
                    Err.Raise("-10000", "Cannot Start Word!")
                    Exit Sub
                End If
            End If
            dms.CreateRecordOnly("LetterList")
            dms.record("LetterList") = letterlist
            ' The loop variable is the shared field row, so PrintLetter and the properties it
            ' reads follow the loop. For example, a three-entry list calls PrintLetter with row
            ' set to 1, 2 and then 3.
            For row = 1 To dms.Dcount("LetterList")

                Diagnostics("Printing Letter No " & row)
                ' The status code PrintLetter returns is ignored, so a failed letter does not stop
                ' the rest of the batch.
                PrintLetter()
            Next
            ' CloseWord is reached only when the loop finishes without throwing.
            CloseWord()
        Catch ex As Exception
            Diagnostics("Error in WordMerge.PrintLetters(): " & ex.Message)
        Finally
            dms.pleasewaitclear()
            dms.Dispose()
            dms = Nothing
        End Try


    End Sub

    ''' <summary>
    ''' Reads record SMS.PRICE from file DMS.TEXT again on every access; nothing is cached.
    ''' </summary>
    Public ReadOnly Property SMSPrice() As String

        Get
            dms.createrecord("smsprice", "DMS.TEXT", "SMS.PRICE", clsDmsData.ReadAction.PromptNo)
            Return dms.data("smsprice")
        End Get
    End Property

    ''' <summary>
    ''' Loads the branch's SMTP parameter record, using position 1 as the host and positions 2 and 3
    ''' as the credentials. It also loads the staff record, which SendEmail uses for the sender,
    ''' then sends one email for each entry in the list.
    ''' </summary>
    Public Sub SendEmails(ByVal EmailList As DynamicArray)
        Try
            MailMan = New EmailManager
            dms.createrecord("SmtpServer", "PARAMETERS", "SMTP.SERVER." & [Global].DmsUser.BranchNo, clsDmsData.ReadAction.PromptNo)
            dms.createrecord("Staff", "STAFF", [Global].DmsUser.StaffNo, clsDmsData.ReadAction.PromptNo)
            MailMan.Host = dms.data("SmtpServer")
            MailMan.SetCidentials(dms.data("SmtpServer", 2), dms.data("SmtpServer", 3))
            dms.pleasewaitclear()
            dms.CreateRecordOnly("LetterList")
            dms.record("LetterList") = emailList
            For row = 1 To dms.Dcount("LetterList")
                ' SendEmail catches its own errors, so one failed entry does not end the loop.
                SendEmail()
            Next
            ' On this path dms is disposed only after the loop completes; if an earlier step
            ' throws, the Catch only logs and dms is kept.
            dms.pleasewaitclear()
            dms.Dispose()
            dms = Nothing
        Catch ex As Exception
            frmDmsBase.LogError("WordMerge_SendEmails - Error: " & ex.Message)
        End Try
    End Sub

#Region "SMS.SERVER.START"

    Public ReadOnly Property SmsMessage() As String
        Get
            Try
                ' Reads the same position (14) that EmailName reads, returning "default.doc" if
                ' the read throws.
                Return dms.data("LetterList", row, 14)
            Catch ex As Exception
                Return "default.doc"
            End Try
        End Get
    End Property



    ''' <summary>
    ''' Loads the SMTP, staff, mail setup and branch SMS name records. It then passes each entry
    ''' that has a mobile number to SendIndividualSms and shows progress on a DevExpress splash
    ''' form.
    ''' </summary>
    Public Sub SendSms(ByVal EmailList As DynamicArray)
        Try

            dms.createrecord("SmtpServer", "PARAMETERS", "SMTP.SERVER." & [Global].DmsUser.BranchNo, clsDmsData.ReadAction.PromptNo)
            dms.createrecord("Staff", "STAFF", [Global].DmsUser.StaffNo, clsDmsData.ReadAction.PromptNo)

            dms.createrecord("SmsSetup", "PARAMETERS", "MAIL.SETUP", clsDmsData.ReadAction.PromptNo)

            dms.createrecord("SmsName", "PARAMETERS", "SMS.NAME." & [Global].DmsUser.BranchNo, clsDmsData.ReadAction.PromptNo)

            dms.pleasewaitclear()
            dms.CreateRecordOnly("LetterList")
            dms.CreateRecordOnly("tmpLetterList")

            dms.record("LetterList") = emailList
            Dim count As Integer = dms.Dcount("LetterList")

            smsList.Clear()
            ' The splash form's maximum is the entry count, and each pass of the loop sets its
            ' progress to row.
            DevExpress.XtraSplashScreen.SplashScreenManager.ShowForm(GetType(DmsProgressControl), True, True)
            DevExpress.XtraSplashScreen.SplashScreenManager.Default.SendCommand(DmsProgressControl.SplashScreenCommand.SetMax, count)
            For row = 1 To count
                ' Copies the current entry into position 1 of tmpLetterList, so SendIndividualSms
                ' reads the values of this entry at index 1.
                dms.data("tmpLetterList", 1) = dms.data("LetterList", row)
                DevExpress.XtraSplashScreen.SplashScreenManager.Default.SendCommand(DmsProgressControl.SplashScreenCommand.SetProgress, row)
                ' Entries with an empty mobile number are skipped and never added to smsList.
                If MobileNo <> "" Then
                    If SendIndividualSms(dms.record("tmpLetterList")) Then
                        smsList.Add(dms.data("LetterList", row, 7))
                    End If
                End If

            Next
            DevExpress.XtraSplashScreen.SplashScreenManager.CloseForm(False)
            dms.Dispose()
            dms = Nothing
            ' The completion message is shown whether or not individual entries were skipped or
            ' failed.
            clsDmsData.DmsMsgbox("Sending the SMS is done.", vbOKOnly, "SMS Sending")
        Catch ex As Exception
            ' Closes the splash form on failure, so it does not stay on screen after the error.
            DevExpress.XtraSplashScreen.SplashScreenManager.CloseForm(False)
            frmDmsBase.LogError("WordMerge_SendSms - Error: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Returns the number of SMS messages still available. If the MAIL.SETUP record is empty or its
    ''' position 4 is "1", it returns 99999999 without asking the service. Any failure, including a
    ''' timeout or a non-numeric value, returns 0.
    ''' </summary>
    Public Function CheckSmsBalance() As Double
        Try
            dms.createrecord("Setup", "PARAMETERS", "MAIL.SETUP", clsDmsData.ReadAction.PromptNo)
            If dms.data("Setup") = "" Or dms.data("Setup", 4) = "1" Then
                Return 99999999
            End If

            Dim available As Double

            ' Positions 2 and 3 of the setup record are sent as the user name and password query
            ' values. The request times out after 30000 milliseconds, that is 30 seconds.
            Dim bal As Net.WebRequest = Net.WebRequest.Create("https://secure.itagg.com/smsg/plat_wallet.mes?usr=" & dms.data("Setup", 2) & "&pwd=" & dms.data("Setup", 3))
            bal.Timeout = 30000
            Dim result() As String
            Using response As Net.WebResponse = bal.GetResponse, restext As IO.StreamReader = New IO.StreamReader(response.GetResponseStream)
                ' The reply is split on ";" into name=value pairs. For example,
                ' "a=1;smsavailableincloan=250" yields 250.
                result = restext.ReadToEnd.Split(";")
            End Using
            For index = 0 To result.Length - 1
                If result(index).Split("=")(0) = "smsavailableincloan" Then
                    ' The string value is converted implicitly to Double. If the key never
                    ' appears, available keeps its default of 0.
                    available = result(index).Split("=")(1)
                    Exit For
                End If
            Next

            Return available
        Catch
            Return 0
        End Try
    End Function


    ''' <summary>
    ''' Builds argument record tmp and calls the server program SEND.SMS with it. The positions are:
    ''' 1 the mobile number, 2 the message, 3 the branch, 4 position 6 of the passed entry, 5 the
    ''' staff number and 6 zero.
    ''' </summary>
    Private Function SendIndividualSms(ByVal tmpLettersList As DynamicArray) As Boolean

        Try

            Dim mobileNumber As String = MobileNo
            ' MobileNo has already turned a leading 0 into +44, so "07700" arrives as "+447700"
            ' and passes through unchanged. Only a number that still starts with 0 gets the prefix
            ' 44, without a plus sign.
            If mobileNumber.Substring(0, 1) = "0" Then
                mobileNumber = "44" & mobileNumber.Remove(0, 1)
            End If

            ' The clsDmsData.SVM separators in the stored message are replaced with carriage
            ' returns, so the parts of the message are sent as separate lines.
            Dim message As String = SmsMessage.Replace(clsDmsData.SVM, vbCr)
            dms.createrecord("SmsSetup", "PARAMETERS", "MAIL.SETUP", clsDmsData.ReadAction.PromptNo)
            dms.createrecord("SmsName", "PARAMETERS", "SMS.NAME." & [Global].DmsUser.BranchNo, clsDmsData.ReadAction.PromptNo)
            Dim smsname As String
            If dms.data("SmsName") <> "" Then
                smsname = dms.data("SmsName")
            Else
                smsname = dms.data("Staff")
            End If
            Try
                smsname = smsname.Substring(0, 11)
            Catch
            End Try
            smsname = UrlEncode(smsname)
            dms.CreateRecordOnly("tmp")
            dms.CreateRecordOnly("tmpLettersList")
            dms.record("tmpLettersList") = tmpLettersList
            dms.data("tmp", 1) = mobileNumber
            dms.data("tmp", 2) = message
            dms.data("tmp", 3) = [Global].DmsUser.BranchNo
            dms.data("tmp", 4) = dms.data("tmpLettersList", 1, 6)
            dms.data("tmp", 5) = [Global].DmsUser.StaffNo
            dms.data("tmp", 6) = 0
            dms.CallProg("SEND.SMS", dms.record("tmp"))
            ' True means only that CallProg returned without throwing.
            Return True
        Catch ex As Exception
            frmDmsBase.LogError("WordMerge_SendIndividualSms - Error: " & ex.Message)
            Return False
        End Try
    End Function
#End Region


    ''' <summary>
    ''' Handles one entry: it loads the template, sets the sender from the Staff record, fills in
    ''' the placeholders, adds the recipient from name and EmailAddress, and sends. If OpenEmail
    ''' returns Nothing, the first call on _Email throws, the error is logged and this entry is
    ''' skipped.
    ''' </summary>
    Private Sub SendEmail()
        Try
            _Email = OpenEmail()
            _Email.AddFrom(dms.data("Staff"), dms.data("Staff", 4, 3))
            populateEmail()
            ' The progress text uses row and count(), for example "Sending Email 2 of 5".
            dms.PleaseWait("Sending Email " & row & " of " & count())
            _Email.AddTo(name, EmailAddress)
            MailMan.SendEmail(_Email)
            dms.PleaseWaitClear()
        Catch ex As Exception
            frmDmsBase.LogError("WordMerge_SendEmail - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps a local copy of the template in the temporary image folder, named after the file. It
    ''' downloads the template from dms only when that copy does not exist yet, so an existing local
    ''' copy is reused even if the server file has since changed. Returns Nothing if the download
    ''' fails, returns no bytes or cannot be written.
    ''' </summary>
    Private Function OpenEmail() As DmsEmail
        Dim emlPath As String = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempImageDirectory, Path.GetFileName(EmailName))
        Dim Imgfile As String = EmailName
        Try
            If Not File.Exists(emlPath) Then
                Dim objecthinstance() As Byte
                Dim fs As FileStream = Nothing

                'read the file sent via dms into a byte stream
                Try
                    objecthinstance = dms.ReadFile(Imgfile)
                Catch
                    Return Nothing
                End Try
                If objecthinstance Is Nothing OrElse objecthinstance.Length = 0 Then
                    Return Nothing
                End If

                Try
                    fs = File.Create(emlPath)
                    fs.Write(objecthinstance, 0, objecthinstance.Length)
                Catch ex As Exception
                    frmDmsBase.LogError("WordMerge_OpenEmail - Error: " & ex.Message)
                    If Not IsNothing(fs) Then
                        fs.Close()
                        fs = Nothing
                    End If
                    ' Deletes a partly written file so that the next call tries the download again
                    ' instead of loading a broken copy.
                    File.Delete(emlPath)
                Finally
                    If Not IsNothing(fs) Then
                        fs.Close()
                    End If
                End Try
                If Not File.Exists(emlPath) Then
                    Return Nothing
                End If
            End If

        Catch ex As Exception
            frmDmsBase.LogError("WordMerge_OpenEmail - Error: " & ex.Message)
        End Try

        ' Also reached after an error caught by the outer block; in that case the error has been
        ' logged and loading is still attempted.
        Return MailMan.LoadEml(emlPath)


    End Function

    ''' <summary>
    ''' Replaces the placeholders {Reg}, {Make}, {Model} and {Name} with positions 10, 8, 9 and 1 of
    ''' the current entry. Both html and text start from the same body and get the same
    ''' replacements. A failure partway through keeps the replacements already made.
    ''' </summary>
    Private Sub populateEmail()
        'replace relevant fields
        Dim html As String = _Email.Body
        Dim text As String = _Email.Body
        Try
            html = TextReplace(html, "{Reg}", dms.data("LetterList", row, 10))
            text = TextReplace(text, "{Reg}", dms.data("LetterList", row, 10))

            html = TextReplace(html, "{Make}", dms.data("LetterList", row, 8))
            text = TextReplace(text, "{Make}", dms.data("LetterList", row, 8))

            html = TextReplace(html, "{Model}", dms.data("LetterList", row, 9))
            text = TextReplace(text, "{Model}", dms.data("LetterList", row, 9))

            html = TextReplace(html, "{Model}", dms.data("LetterList", row, 9))
            text = TextReplace(text, "{Model}", dms.data("LetterList", row, 9))

            html = TextReplace(html, "{Name}", dms.data("LetterList", row, 1))
            text = TextReplace(text, "{Name}", dms.data("LetterList", row, 1))
        Catch ex As Exception
            frmDmsBase.LogError("WordMerge_populateEmail - Error: " & ex.Message)
        End Try
        _Email.Body = html
        ' The text copy overwrites the html copy whenever it is not empty.
        If text <> "" Then
            _Email.Body = text
        End If
    End Sub

    ''' <summary>
    ''' Regex.Replace treats the placeholder as a pattern and the new value as a replacement string.
    ''' If the call throws, the error is logged and the original text is returned unchanged.
    ''' </summary>
    Private Function TextReplace(OriginalText As String, TextToReplace As String, NewText As String) As String
        Dim TempText As String
        Try
            TempText = System.Text.RegularExpressions.Regex.Replace(OriginalText, TextToReplace, NewText)
        Catch ex As Exception
            frmDmsBase.LogError("WordMerge_TextReplace - Error: " & ex.Message)
            Return OriginalText
        End Try
        Return TempText
    End Function

    ''' <summary>
    ''' Move the record pointer to the next letter.
    ''' </summary>
    ''' <returns>TRUE while there are more letters remaining.</returns>
    Public Function NextRecord() As Boolean
        ' Advances row first and then compares it with the count dms.Dcount reports for LetterList
        ' with argument 14. When they are equal it returns False; for example, if that count is 3,
        ' moving from row 2 to row 3 returns False.
        row += 1
        Try
            If row = dms.Dcount("LetterList", 14) Then Return False

            Return True
        Catch ex As Exception
            frmDmsBase.LogError("WordMerge_NextRecord - Error: " & ex.Message)
            Return False
        End Try
    End Function


    ''' <summary>
    ''' Return the name of the recipient.
    ''' </summary>
    Public ReadOnly Property name() As String
        Get
            Try
                ' If position 1 cannot be read, the property returns a single space instead of an
                ' empty string.
                Return dms.data("LetterList", row, 1)
            Catch ex As Exception
                frmDmsBase.LogError("WordMerge_name - Error: " & ex.Message)
                Return " "
            End Try
        End Get
    End Property

    Public ReadOnly Property EmailAddress() As String
        Get
            ' Position 32 is read with no fallback, so a failed read throws to the caller.
            Return dms.data("LetterList", row, 32)
        End Get
    End Property
    Public ReadOnly Property lettername() As String
        Get
            Try
                ' Position 15 holds the letter template name; if the read throws, the property
                ' returns "default.doc".
                Return dms.data("LetterList", row, 15)
            Catch ex As Exception
                Return "default.doc"
            End Try
        End Get
    End Property

    Public ReadOnly Property EmailName() As String
        Get
            Try
                ' Position 14 holds the email template path, which OpenEmail reads from dms. If
                ' the read throws, the property returns "default.eml".
                Return dms.data("LetterList", row, 14)
            Catch ex As Exception
                Return "default.eml"
            End Try
        End Get
    End Property

    Public ReadOnly Property MobileNo() As String
        Get
            ' Position 31 holds the mobile number. A leading 0 becomes +44, so "07700900123" is
            ' returned as "+447700900123"; an empty value stays empty, which makes SendSms skip
            ' the entry.
            Dim nummer As String = dms.data("LetterList", row, 31)
            If nummer.StartsWith("0") Then
                nummer = "+44" & nummer.Remove(0, 1)
            End If
            Return nummer
        End Get
    End Property
    ''' <summary>
    ''' Set the name of the printer for which letters will be produced.
    ''' </summary>
    Public WriteOnly Property setPrinter() As String
        Set(ByVal value As String)
            ' Once Word has started, only the field is updated. Before that, objWord is normally
            ' Nothing, so changeprinter reports an error, and the printer is applied later when
            ' StartWordServer calls changeprinter.
            PrinterName = value
            If FirstPrint Then changeprinter()
            Diagnostics("Property setPrinter(" & value & ")")
        End Set
    End Property

    ''' <summary>
    ''' Resets the letter list to print from the start.
    ''' </summary>
    Sub movefirst()
        ' Setting row to 0 makes the next NextRecord call move to the first entry.
        row = 0
    End Sub


    ''' <summary>
    ''' Runs the stages for one letter in order: open the document, fill it in, print it. Each
    ''' helper returns True on failure. The return value is 0 on success, 1 if Word could not start,
    ''' 2 if the document could not be opened, 3 if the merge failed and 4 if printing failed.
    ''' </summary>
    Private Function PrintLetter() As Short

        Dim errr As Boolean
        Diagnostics("Enter PrintLetter()...")

        PrintLetter = 0
        dms.pleasewaitclear()
        dms.pleasewait("Letter to " & name)
        If FirstPrint = True Then
            Diagnostics("First Print...")
            Try
                Errr = StartWordServer()
                If Errr Then
                    dms.pleasewaitclear()
                    Diagnostics("Unable to start word automation server!")
                    PrintLetter = 1
                    Exit Function
                End If
            Catch exc As Exception
                Diagnostics("Error - " & exc.Message)
                PrintLetter = 1
                Exit Function
            End Try
        End If
        Try
            ' If the opening step throws, the error is only reported, and Errr keeps the value it
            ' had before this step.
            Errr = openletter()
        Catch exc As Exception
            Diagnostics("Error - " & exc.Message)
        End Try
        If Errr Then
            dms.pleasewaitclear()
            Diagnostics("Unable to open Word Document!")
            PrintLetter = 2
            Exit Function
        End If

        Try
            Errr = populateletter()
        Catch exc As Exception
            Diagnostics("Error - " & exc.Message)
        End Try
        If Errr = True Then
            dms.pleasewaitclear()
            Diagnostics("Unable to perform Word Merge!")
            PrintLetter = 3
            Exit Function
        End If

        Try
            Errr = printdoc()
        Catch exc As Exception
            Diagnostics("Error - " & exc.Message)
        End Try
        If Errr Then
            dms.pleasewaitclear()
            Diagnostics("Unable to print Word Document!")
            PrintLetter = 4
            Exit Function
        End If
        ' Only letters that got this far, fully printed, add their attribute 54 value to MIMETOIds.
        Me.MIMETOIds.Add(dms.data("LetterList", row, 54))
        dms.pleasewaitclear()
    End Function

    ''' <summary>
    ''' For each document variable named "Field" followed by a number n, sets the value to position
    ''' n+1 of the current entry plus a space. For example, "Field3" takes position 4. Returns False
    ''' on success and True when any step throws, for example when the part after "Field" is not a
    ''' number.
    ''' </summary>
    Private Function populateletter() As Boolean

        Diagnostics("Enter WordMerge.populateletter()")

        Try
            Diagnostics("Document Field Count: " & objWord.ActiveDocument.Variables.Count)
        Catch
        End Try

        Try

            For Each var As Word.Variable In objWord.ActiveDocument.Variables

                If Mid(var.Name, 1, 5) = "Field" Then
                    Dim x As Short = CShort(Mid(var.Name, 6, 999))
                    var.Value = dms.data("LetterList", row, x + 1) & " "
                    Diagnostics("Field: {" & var.Name & "} " & var.Value)
                End If
            Next

            Try
                ' Updating every field makes fields that display the variables show the new
                ' values. Errors from individual updates are ignored.
                For Each field As Word.Field In objWord.ActiveDocument.Fields
                    field.Update()
                Next
            Catch

            End Try
            Return False

        Catch scx As Exception
            Diagnostics("Error - " & scx.Message)
            Return True
        End Try

    End Function

    ''' <summary>
    ''' Prints the whole document, one copy, with Background set to False, so PrintOut returns only
    ''' when Word has finished handling the print job. If the first call throws, it retries with
    ''' literal arguments. Returns True only if both attempts fail.
    ''' </summary>
    Private Function printdoc() As Boolean

        Dim errr As Boolean = False
        Dim printback As Object = True
        Dim printbd As Object = False
        Dim obj As Object = System.Reflection.Missing.Value
        Dim obj2 As Object = Word.WdPrintOutRange.wdPrintAllDocument
        Dim obj3 As Object = 1

        Diagnostics("Attempting to print document...")
        Try
            objWord.ActiveDocument.PrintOut(printbd, obj, obj2, obj, obj, System.Reflection.Missing.Value, obj, obj3, obj, obj, obj, obj, obj, obj, obj, obj, obj)
            errr = 0
        Catch exx As Exception
            Try
                objWord.ActiveDocument.PrintOut(False, System.Reflection.Missing.Value, Word.WdPrintOutRange.wdPrintAllDocument, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, 1, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value)
                errr = 0
            Catch exx2 As Exception
                Diagnostics("Fatal Error in Word Automation - " & exx.Message)
                errr = 1
            End Try
        End Try
        Diagnostics("Document [" & objWord.ActiveDocument.Name & "] Printed!")

        Return errr
    End Function

    ''' <summary>
    ''' Returns False on success and True on failure, the same convention as the other stage
    ''' helpers. It creates a hidden Word instance, turns off Word alerts and applies PrinterName,
    ''' then clears FirstPrint so later letters reuse this session.
    ''' </summary>
    Private Function StartWordServer() As Boolean

        dms.pleasewait("Starting Microsoft Word Session")
        If Not _diag Is Nothing Then _diag.ShowMsg("Begin WordMerge.StartWordServer...")
        StartWordServer = False

        Try
            objWord = New Microsoft.Office.Interop.Word.Application
            objWord.Visible = False
            Try
                ' A failure to turn off alerts is ignored; Word is still used with its default
                ' alert level.
                objWord.DisplayAlerts = Microsoft.Office.Interop.Word.WdAlertLevel.wdAlertsNone 'disabled macro warnings
            Catch
            End Try
        Catch exc As Exception
            If Not _diag Is Nothing Then _diag.ShowMsg("Error in WordMerge.StartWordServer: " & exc.Message)
            If Not IsNothing(objWord) Then objWord.DisplayAlerts = Microsoft.Office.Interop.Word.WdAlertLevel.wdAlertsAll
            Return True 'error
        End Try

        changeprinter()
        Me.FirstPrint = False

        Diagnostics("Exit StartWordServer()")
        Return False 'success
    End Function

    Private Sub changeprinter()
        Try
            ' If the printer name is rejected, the error is reported and Word keeps its current
            ' active printer.
            objWord.ActivePrinter = PrinterName
        Catch exc As Exception
            Diagnostics("Error in changeprinter() - " & exc.Message)
        End Try
    End Sub


    Public Function count() As Integer
        Try
            ' Returns 0 when dms is Nothing or the list record cannot be read.
            Return dms.Dcount("LetterList")
        Catch
            Return 0
        End Try
    End Function


    ''' <summary>
    ''' Close the open word session and all documents.
    ''' </summary>
    Private Sub CloseWord()

        ' Closes every open document without saving and then quits Word. Each step retries once
        ' with literal arguments. Setting objWord to Nothing afterwards lets IsNothing checks in
        ' other methods see that no session is open.
        If Not IsNothing(objWord) Then
            Diagnostics("Closing Word...")
            Try
                dms.pleasewaitclear()
            Catch
            End Try

            Try
                dms.pleasewait("Shutting Down Microsoft Word Session")
            Catch
            End Try

            Dim Quit As Object = Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges
            Dim Saveas As Object = Microsoft.Office.Interop.Word.WdOriginalFormat.wdWordDocument
            Dim routeOption As Object = System.Reflection.Missing.Value

            Try

                For Each doc As Microsoft.Office.Interop.Word.Document In objWord.Documents
                    Try
                        Diagnostics("Closing document - " & doc.Name)
                        doc.Close(Quit, Saveas, routeOption)
                    Catch
                        doc.Close(Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges, System.Reflection.Missing.Value, System.Reflection.Missing.Value)
                    End Try
                Next
            Catch ex As Exception
                Diagnostics("Error in WordMerge.CloseWord(): " & ex.Message)
            Finally

                Diagnostics("Sending Quit() command to Word...")
                If Not IsNothing(objWord) Then
                    Try
                        objWord.Quit(Quit, Saveas, routeOption)
                    Catch exw As Exception
                        objWord.Quit(Microsoft.Office.Interop.Word.WdSaveOptions.wdDoNotSaveChanges, System.Reflection.Missing.Value, System.Reflection.Missing.Value)
                    End Try
                End If

            End Try
            objWord = Nothing
            Try
                dms.pleasewaitclear()
            Catch
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Print MS Word format mailing labels through a mail merge that is sent
    ''' directly to the printer.
    ''' </summary>
    Public Function PrintLabels(filename As String) As Object

        Dim app As Microsoft.Office.Interop.Word.Application = Nothing
        Dim docx As Microsoft.Office.Interop.Word.Document = Nothing
        Dim selx As Microsoft.Office.Interop.Word.Selection
        Dim Completed As Boolean = True

        Try
            ' Start Word and open a new document.
            If IsNothing(objWord) Then
                StartWordServer()
            End If
            app = objWord
            docx = app.Documents.Add
            docx.MailMerge.MainDocumentType = Microsoft.Office.Interop.Word.WdMailMergeMainDocType.wdMailingLabels
            docx.MailMerge.OpenDataSource(filename)

            Dim currentField As Object

            selx = app.Selection
            SendKeys.Send("{,}{ENTER}{TAB}{TAB}{ENTER}")
            currentField = docx.Fields.Add(selx.Range, Microsoft.Office.Interop.Word.WdFieldType.wdFieldMergeField, """Name""")

            selx = app.Selection
            selx.TypeParagraph()
            currentField = docx.Fields.Add(selx.Range, Microsoft.Office.Interop.Word.WdFieldType.wdFieldMergeField, """Address1""")

            selx.TypeParagraph()
            currentField = docx.Fields.Add(selx.Range, Microsoft.Office.Interop.Word.WdFieldType.wdFieldMergeField, """Address2""")

            selx.TypeParagraph()
            currentField = docx.Fields.Add(selx.Range, Microsoft.Office.Interop.Word.WdFieldType.wdFieldMergeField, """Address3""")

            selx.TypeParagraph()
            currentField = docx.Fields.Add(selx.Range, Microsoft.Office.Interop.Word.WdFieldType.wdFieldMergeField, """Address4""")

            selx.TypeParagraph()
            currentField = docx.Fields.Add(selx.Range, Microsoft.Office.Interop.Word.WdFieldType.wdFieldMergeField, """Address5""")

            ' WordBasic's MailMergePropagateLabel copies the first label's content to all the
            ' other labels on the sheet.
            app.WordBasic.MailMergePropagateLabel()


            With docx.MailMerge
                .Destination = Microsoft.Office.Interop.Word.WdMailMergeDestination.wdSendToPrinter
                .SuppressBlankLines = True
                With .DataSource
                    .FirstRecord = 1
                    .LastRecord = -16
                End With
                ' Passing False means the merge runs without pausing when it finds errors.
                .Execute(False)
            End With

        Catch
            Completed = False
            clsDmsData.DmsMsgbox(Err.Description, MsgBoxStyle.Exclamation, "Label Printing")
        End Try

        ' Closing errors are ignored, including the case where docx was never created because an
        ' earlier step failed.
        Try
            docx.Close(False)
            app.Quit()
        Catch

        End Try

        selx = Nothing
        docx = Nothing
        app = Nothing
        ' Clearing objWord and setting FirstPrint back to True means the next print starts a fresh
        ' Word session instead of using the one that was just quit.
        objWord = Nothing
        FirstPrint = True

        If Completed = True Then
            Call clsDmsData.DmsMsgbox("Labels completed ok", MsgBoxStyle.OkOnly, "Label Print")
        Else
            frmDmsBase.LogError("WordMerge_PrintLabels - Error")
        End If
        Return Nothing
    End Function

    Friend Function IsWordRunning() As Boolean
        Try
            ' GetActiveObject succeeds only when a running Word instance is registered; the
            ' returned object itself is not used.
            Dim obj As Object = System.Runtime.InteropServices.Marshal.GetActiveObject("Word.Application")
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
#End Region

#Region "Edit Letter/Email/SMS"

    ''' <summary>
    ''' Copies a letter from the server letters folder into the temporary forms folder and opens it
    ''' with the default program for its file type. After that program exits, it writes the file
    ''' back to the server. Returns the file name, or Nothing if the write-back fails.
    ''' </summary>
    Public Function EditLetter(filename As String, Optional camp As Boolean = False) As String
        Dim LocalDir As String = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempFormsDirectory, filename)
        Dim ExeDir As String = System.Windows.Forms.Application.StartupPath
        ' For a normal letter the folder is value 1 of LETTERSPATH plus "\". For a campaign letter
        ' it is value 2, used as it is, with no separator added.
        Dim LetterDir As String = dms.data("LETTERSPATH") & "\"
        If camp Then
            LetterDir = dms.data("LETTERSPATH", 2)
        End If
        Dim downloaded As Boolean = False
        Try
            Dim objecthinstance() As Byte
            objecthinstance = dms.ReadFile(LetterDir & filename)
            Try
                File.Delete(LocalDir)
            Catch ex As Exception
                Diagnostics("There is no letter file on local drive." & ex.Message)
            End Try
            Dim fs As FileStream = File.Create(LocalDir)
            fs.Write(objecthinstance, 0, objecthinstance.Length)
            fs.Close()
            ' The letter counts as downloaded only if it contains at least one byte; otherwise the
            ' bundled Dms Mailmerge.dot template is copied in its place.
            downloaded = objecthinstance.Length > 0
        Catch ex As Exception
            Diagnostics("Error copying from server in EditLetter(): " & ex.Message)
        End Try
        Try
            If Not downloaded Then File.Copy(ExeDir & "\Dms Mailmerge.dot", LocalDir, True)
        Catch ex As Exception
            Dim exx As String = "Error copying files " & ExeDir & "\Dms Mailmerge.dot to " & LocalDir & ": " & ex.Message

            Diagnostics(exx)
        End Try
        Try
            ' Blocks until the started process exits and then pauses one second before reading the
            ' file back. If Process.Start returns Nothing, WaitForExit throws, the error is
            ' reported and the upload goes ahead straight away.
            Dim letteredit As Process = Process.Start(LocalDir)
            letteredit.WaitForExit()
            Threading.Thread.Sleep(1000)
        Catch ex As Exception
            Diagnostics("Error in waiting for Word: " & ex.Message)
        End Try

        Try
            Dim filesource As FileStream
            filesource = File.Open(LocalDir, FileMode.Open)

            ' The array's upper bound is Length-1, so the buffer holds exactly Length bytes.
            Dim filedata(CInt((filesource.Length() - 1))) As Byte
            filesource.Read(filedata, 0, filesource.Length)
            filesource.Close()

            dms.WriteFile(LetterDir & filename, filedata)
        Catch ex As Exception
            Diagnostics("Error in Letter Write: " & ex.Message)
            clsDmsData.DmsMsgbox("Error 3: Letter not created")
            Return Nothing
        End Try

        Return filename
    End Function

    ''' <summary>
    ''' Downloads the email template from the server letters folder into the temporary forms folder,
    ''' shows frmEditEmail as a modal dialog for it, and then writes the local file back to the
    ''' server. Errors while downloading or deleting the old local copy are not caught here and go
    ''' to the caller.
    ''' </summary>
    Friend Function EditEmail(filename As String) As String
        Dim LocalDir As String = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempFormsDirectory, filename)
        Dim ServerDir As String = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.ServerLettersDirectory, filename)
        Dim ExeDir As String = System.Windows.Forms.Application.StartupPath
        Dim objecthinstance() As Byte
        objecthinstance = dms.ReadFile(ServerDir)
        File.Delete(LocalDir)

        Dim fs As FileStream = File.Create(LocalDir)
        fs.Write(objecthinstance, 0, objecthinstance.Length)
        fs.Close()
        Try
            Dim emailedit As New frmEditEmail(filename)
            emailedit.ShowDialog()
        Catch ex As Exception

            ' Shows the inner exception's message when there is one, and otherwise the exception's
            ' own message.
            clsDmsData.DmsMsgbox("error = " & If(ex.InnerException, ex).Message, vbOKOnly, Nothing)
        End Try

        Try
            Dim filesource As FileStream
            filesource = File.Open(LocalDir, FileMode.Open)

            Dim filedata(CInt((filesource.Length() - 1))) As Byte
            filesource.Read(filedata, 0, filesource.Length)
            filesource.Close()

            dms.WriteFile(ServerDir, filedata)
        Catch
            clsDmsData.DmsMsgbox("Error 3: Letter not created")
            Return Nothing
        End Try

        Return filename
    End Function

#End Region


#Region " Friend Members "

    Private Sub DocumentClosed()
        _DocClosed = True
    End Sub


#End Region

End Class
