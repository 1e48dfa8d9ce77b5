' Sends a batch of letters through the mailing web service held in _svc. SendLetter reads the
' account balance, shows a dialog for print and delivery options, prices the batch, runs four
' steps (create mailing, upload template, upload CSV, submit) and then writes history. MakePreview
' runs the same four steps for one letter, opens the proof PDF and cancels the mailing.
' GetDocMailSettings stores the dialog choices in the instance fields that CreateMailing,
' AddTemplateFromFile and CheckEstimateCost read, so it has to run before those calls. _svc and
' _docSettings are created only inside SendLetter and MakePreview, and CreateMailing puts the
' mailing GUID on the DocMailParameters object that the later steps need.
Option Strict Off
Option Explicit On
Imports DorleVo

Public Class DocMail
    ''' <summary>
    ''' Saves history records and reads template files from the server for AddTemplateFromFile.
    ''' </summary>
    Private _dms As New clsDmsData
    Private _docSettings As DocMailMimetoSettings
    Private _branchNumber As Integer
    Private _staffNumber As Integer
    Private _templateFile As String
    Private _campaignName As String
    Private _csvFile As New Text.StringBuilder
    ''' <summary>
    ''' Header row of 18 columns, placed in front of the uploaded CSV. PerformClick2Mail appends the
    ''' caller's rows directly after it with no separator, so those rows must begin with a line
    ''' break. MakePreview inserts one itself.
    ''' </summary>
    Private _csvHeads As String = "fullname,Title,Firstname,Surname,Address 1,Address 2,Address 3,Address 4,Address 5,VehicleReg,VehicleMake,VehicleModel,Felicitation,Salutation,RegDate,ServiceDate,MOTDate,StaffName"

    ''' <summary>
    ''' Holds the message from the last failing helper. MakePreview returns it when a step fails
    ''' without an exception of its own.
    ''' </summary>
    Private _lastErr As String

    'We must add url to the File - Add Web Reference
    Private _svc As com.cfhdocmail.DMWS
    Private _OrderRef As String
    ''' <summary>
    ''' Set from the OrderRef key in the CreateMailing reply.
    ''' </summary>
    Private Property OrderRef() As String
        Get
            Return _OrderRef
        End Get
        Set(ByVal Value As String)
            _OrderRef = Value
        End Set
    End Property


    ''' <summary>
    ''' Also serves as a cancel flag. GetDocMailSettings sets it to "Canceled" when the dialog is
    ''' cancelled, and both entry points test for that value.
    ''' </summary>
    Private docTyp As String = "A4Letter"
    Private isMono As Boolean = True
    Private isDuplx As Boolean = False
    Private delTyp As String
    Private courierSelf As Boolean
    Private despDate As Date
    Private despAsap As Boolean
    Private addrNameFmt As String = String.Empty
    Private addrNamePfx As String
    Private discCode As String
    Private addrFont As String = "Arial 10"
    Private addSelf As Boolean

    ''' <summary>
    ''' An empty campaignName makes SaveToHistory write nothing.
    ''' </summary>
    Public Sub New(branchNumber As Integer, staffNumber As Integer, Optional campaignName As String = "")
        _branchNumber = branchNumber
        _staffNumber = staffNumber
        _campaignName = campaignName
        _csvFile.Append(_csvHeads)
    End Sub


    ''' <summary>
    ''' Returns "Cancel" when stopped before sending, an empty string when all four steps succeed,
    ''' or otherwise the error text from the failing step. csvList holds only the data rows, and
    ''' idList supplies both the count and the ids for history.
    ''' </summary>
    Public Function SendLetter(templateFile As String, csvList As Text.StringBuilder, typeOfDoc As String, idList As List(Of String)) As String
        _docSettings = New DocMailMimetoSettings(_branchNumber)
        Dim totalCount As Integer = idList.Count

        _templateFile = templateFile


        ' First we check the balance
        ' Then we find whether we have enough balance to do the request
        ' Then we submit the files and we check date esstimates
        ' Then we do submit.

        _svc = New com.cfhdocmail.DMWS()
        Dim startingbalance As Double
        ' A failed balance read gives -1. That value is still shown in the dialog and is only
        ' rejected after the estimate.
        startingbalance = CheckAccountBalance()

        ' The 70-letter limit is checked before the dialog opens, so an oversized batch never
        ' reaches it.
        If totalCount > 70 Then
            Call clsDmsData.DmsMsgbox("Maximum nuber letters to send in one go is 70.", , "Canceled")
            Return "Cancel"
        End If

        ' Fills docTyp and the other option fields that the estimate and the mailing calls read.
        GetDocMailSettings(totalCount, startingbalance)
        If docTyp = "Canceled" Then
            Call clsDmsData.DmsMsgbox("Sending letters is canceled.", , "Canceled")
            Return "Cancel"
        End If

        ' Double check is there enough funds in account
        Dim estCost As Double = Math.Round(CheckEstimateCost(1) * totalCount, 2)

        ' The estimate prices one letter and multiplies by the count, rounded to pence. For
        ' example, 0.85 for one letter and 12 letters gives 10.20. A failed estimate returns -1,
        ' so with any letters the product is negative and is caught here, as is a failed balance
        ' read.
        If estCost < 0 Or startingbalance = -1 Then
            Call clsDmsData.DmsMsgbox("Error checking estimate cost. please call help desk for future assist.", , "Error")
            Return "Cancel"
        End If

        If estCost > startingbalance Then
            Call clsDmsData.DmsMsgbox("You need to top up account with funds. ", , "Not Enough Funds")
            Return "Cancel"
        End If

        Call clsDmsData.DmsMsgbox(String.Format("The cost of sending this letters will be: £{0}", estCost), , "Info")
        ' History is written only when this returns an empty string, meaning every step succeeded.
        Dim result As String = PerformClick2Mail(_templateFile, csvList, _csvHeads, typeOfDoc)
        If String.IsNullOrEmpty(result) Then
            SaveToHistory(idList, templateFile, _staffNumber)
            Return String.Empty
        Else
            Return result
        End If

    End Function

    ''' <summary>
    ''' Does nothing without a campaign name. Field 1 gets the ids as values, field 2 the template
    ''' file name, field 3 the staff number, and field 4 holds 0 and the campaign name. The record
    ''' is then passed to a server routine.
    ''' </summary>
    Private Sub SaveToHistory(idList As List(Of String), templateFile As String, staffNumber As Integer)

        If Not String.IsNullOrEmpty(_campaignName) Then
            _dms.CreateRecordOnly("DocMailHistory")

            ' Value positions start at 1, so ids at list indexes 0, 1, 2 go to positions 1, 2, 3.
            For i = 0 To idList.Count - 1
                _dms.set_data("DocMailHistory", 1, i + 1, 0, idList(i))
            Next

            _dms.set_data("DocMailHistory", 2, 0, 0, IO.Path.GetFileName(templateFile))
            _dms.set_data("DocMailHistory", 3, 0, 0, staffNumber)
            _dms.set_data("DocMailHistory", 4, 1, 0, 0)
            _dms.set_data("DocMailHistory", 4, 2, 0, _campaignName)

            ' The record returned by the server routine replaces the local copy.
            _dms.set_record("DocMailHistory", _dms.CallProg("WIN.DOCMAIL.WRITE.HISTORY", _dms.get_record("DocMailHistory")))
        End If

    End Sub

    ''' <summary>
    ''' Writes header plus rows to a temp CSV named from the lower-cased job type with slashes
    ''' removed; for example, "MOT/Service" becomes motservice.csv. It then runs the four steps and
    ''' stops at the first failure. The CSV is deleted only after all four succeed. Any exception is
    ''' returned as its full text.
    ''' </summary>
    Private Function PerformClick2Mail(ByVal templatePath As String, ByRef ctmList As Text.StringBuilder, ByVal csvHeadings As String, ByVal jobType As String) As String

        Try

            Dim sCombinedCsv As New Text.StringBuilder

            sCombinedCsv.Append(csvHeadings)
            sCombinedCsv.Append(ctmList)

            Dim docmailJobType = jobType.ToLower.Replace("/", String.Empty)
            Dim origFileName As String = String.Format("{0}.csv", docmailJobType)
            Dim fileOut As String = SaveCtmCsvFile(origFileName, sCombinedCsv.ToString())

            Dim docMailData As New DocMailParameters
            docMailData.TemplateFileName = IO.Path.GetFileName(templatePath)
            docMailData.DocfilePath = templatePath
            docMailData.DocumentType = jobType
            docMailData.MailingName = String.Format("{0} Reminder", jobType)
            docMailData.MailingDescription = String.Format("Navigator letters - {0} Reminder Letter", jobType)
            docMailData.TemplateName = origFileName
            docMailData.CsvOutName = fileOut

            Dim result As New DocmailResult

            ' Order matters: step 1 stores the MailGuid that steps 2 to 4 send to the service.
            For counter = 1 To 4
                result = SendDataToDocMail(docMailData, counter)
                If Not result.Success Then
                    Return result.ErrorMessage
                End If
            Next

            If IO.File.Exists(fileOut) Then
                IO.File.Delete(fileOut)
            End If

            Return String.Empty ' All ok

        Catch ex As Exception
            Return ex.ToString
        End Try
    End Function

    ''' <summary>
    ''' ErrorMessage is filled only when Success is False.
    ''' </summary>
    Public Class DocmailResult

        Public Success As Boolean
        Public ErrorMessage As String

    End Class

    ''' <summary>
    ''' Maps step numbers 1 to 4 to their service calls. An exception is shown in a message box and
    ''' becomes a failed result, which stops the caller's loop.
    ''' </summary>
    Private Function SendDataToDocMail(docMailData As DocMailParameters, callNumber As Integer) As DocmailResult
        Try
            Select Case callNumber
                Case 1
                    Return CreateMailing(docMailData)
                Case 2
                    Return AddTemplateFromFile(docMailData)
                Case 3
                    Return AddCsvFromFile(docMailData)
                Case 4
                    Return SubmitMailingList(docMailData)
                Case Else
                    Return New DocmailResult() With {.Success = False, .ErrorMessage = "There was an error in sending letters to DocMail!"}
            End Select
        Catch ex As Exception
            clsDmsData.DmsMsgbox(String.Format("Failed to send data to docmail: {0}", ex.Message))
            Return New DocmailResult() With {.Success = False, .ErrorMessage = ex.Message}
        End Try
    End Function

    ''' <summary>
    ''' The submit reply is not read. Success is decided only by polling the mailing status
    ''' afterwards.
    ''' </summary>
    Private Function SubmitMailingList(docMailData As DocMailParameters) As DocmailResult
        _svc.ProcessMailing(_docSettings.DocUser, _docSettings.DocPass, docMailData.MailGuid, "Navigator", True, False, 0, "", "Topup", True,
                            _docSettings.CtmEmailOnSuccess, _docSettings.CtmEmailOnError, "", "", "Text")
        Return MailingResult(docMailData)
    End Function

    ''' <summary>
    ''' Polls until the status is one of the four listed values, or the reply has no Status key. Any
    ''' other status keeps the loop going, with no time limit.
    ''' </summary>
    Private Function MailingResult(docMailData As DocMailParameters) As DocmailResult
        Const _errorInCreatingMailingList As String = "Error in processing"
        Const _mailingSubmitted As String = "Mailing submitted"
        Const _mailingProcessed As String = "Mailing processed"
        Const _partialProcessingComplete As String = "Partial processing complete"

        Dim result As New DocmailResult

        While True
            Dim msg = _svc.GetStatus(_docSettings.DocUser, _docSettings.DocPass, docMailData.MailGuid, "Text")
            ' A reply with no Status key is treated as an error block, and its Error message text
            ' is returned.
            Dim hsData As Hashtable = ResultHashTable(msg)
            Dim strStatus As String = CType(hsData("Status"), String)
            If Not hsData.Contains("Status") Then
                result.Success = False
                result.ErrorMessage = CType(hsData("Error message"), String)
                Return result
            End If

            ' "Error in processing" fails with the status text as the message. The three accepted
            ' statuses succeed.
            Select Case strStatus
                Case _errorInCreatingMailingList
                    result.Success = False
                    result.ErrorMessage = CType(hsData("Status"), String)
                    Return result

                Case _mailingSubmitted, _mailingProcessed, _partialProcessingComplete
                    result.Success = True
                    Return result
            End Select

            ' Waits one second between status polls.
            System.Threading.Thread.Sleep(1000)

        End While
    End Function

    ''' <summary>
    ''' Reads the CSV from local disk. A missing or empty file fails with a fixed message. A reply
    ''' containing a MailingListGUID key counts as success.
    ''' </summary>
    Private Function AddCsvFromFile(docMailData As DocMailParameters) As DocmailResult
        Dim result As New DocmailResult

        ' Add the CSV of data to the mailing

        Dim strCsvData() As Byte
        strCsvData = ReadDocTemplateFile(docMailData.CsvOutName, True)

        If strCsvData IsNot Nothing AndAlso strCsvData.Length > 0 Then
            Dim msg = _svc.AddMailingListFile(_docSettings.DocUser, _docSettings.DocPass, docMailData.MailGuid,
                                              IO.Path.GetFileName(docMailData.CsvOutName), strCsvData, "CSV", True, "", "", "", "", "Text")

            Dim hsData As Hashtable = ResultHashTable(msg)

            If hsData.Contains("MailingListGUID") Then
                result.Success = True
            Else
                result.Success = False
                result.ErrorMessage = CType(hsData("Error message"), String)
            End If

        Else
            result.Success = False
            result.ErrorMessage = "DocMail CSV file can't be found!"
        End If

        Return result
    End Function

    ''' <summary>
    ''' Reads the template through the server file reader rather than local disk, and sends the
    ''' docTyp and addrFont chosen in the dialog. Success is judged by a TemplateGUID key in the
    ''' reply.
    ''' </summary>
    Private Function AddTemplateFromFile(docMailData As DocMailParameters) As DocmailResult
        Dim result As New DocMail.DocmailResult

        ' Add the data file to the mailing
        Dim strTemplateData() As Byte
        strTemplateData = ReadDocTemplateFile(docMailData.DocfilePath, False)

        If strTemplateData IsNot Nothing AndAlso strTemplateData.Length > 0 Then
            Dim msg = _svc.AddTemplateFile(_docSettings.DocUser, _docSettings.DocPass, docMailData.MailGuid, docMailData.DocumentType,
                                         docMailData.TemplateFileName, strTemplateData, docTyp, True, addrFont, "Document", "", False, False,
                                         "", "", False, 1, 1, "", False, "Text")

            Dim hsData As Hashtable = ResultHashTable(msg)

            If hsData.Contains("TemplateGUID") Then
                result.Success = True
            Else
                result.Success = False
                result.ErrorMessage = CType(hsData("Error message"), String)
            End If

        Else
            result.Success = False
            result.ErrorMessage = "DocMail Template can't be found!"
        End If
        Return result
    End Function



    ''' <summary>
    ''' Sends every option chosen in the dialog. Any Error message key fails the step. Otherwise the
    ''' GUID parsed from MailingGUID is stored on docMailData for the later steps. A missing or
    ''' malformed GUID throws, and SendDataToDocMail catches it.
    ''' </summary>
    Public Function CreateMailing(docMailData As DocMailParameters) As DocMail.DocmailResult
        Dim result As New DocMail.DocmailResult

        ' Create the mailing
        Dim msg As String
        msg = _svc.CreateMailing(_docSettings.DocUser, _docSettings.DocPass, "Navigator", docTyp, docMailData.MailingName, docMailData.MailingDescription,
                               isMono, isDuplx, delTyp, courierSelf, despAsap, despDate, addrNamePfx, addrNameFmt, discCode, String.Empty, "Text")
        Dim hsData As Hashtable = ResultHashTable(msg)

        If hsData.Contains("Error message") Then
            result.Success = False
            result.ErrorMessage = CType(hsData("Error message"), String)
            Return result
        End If


        OrderRef = CType(hsData("OrderRef"), String)
        docMailData.MailGuid = New Guid(CType(hsData("MailingGUID"), String))
        result.Success = True

        Return result
    End Function


    ''' <summary>
    ''' Makes an extended call with the mailing GUID as its only property. Returns an empty string
    ''' when the reply contains "Success: True", otherwise the raw reply. Needs _svc and
    ''' _docSettings set up by an entry point.
    ''' </summary>
    Public Function GetProcessingError(mailGuid As Guid) As String
        Dim result As String = String.Empty

        Dim EP(0) As com.cfhdocmail.ExtendedProperty
        EP(0) = New com.cfhdocmail.ExtendedProperty
        EP(0).PropertyName = "MailingGUID"
        EP(0).PropertyValue = mailGuid

        result = _svc.ExtendedCall(_docSettings.DocUser, _docSettings.DocPass, "GetProcessingError", EP, "Text")

        If result.Contains("Success: True") Then
            Return String.Empty
        Else
            Return result
        End If
    End Function

    ''' <summary>
    ''' Writes into the temp documents folder, replacing any file of the same name, and returns the
    ''' full path.
    ''' </summary>
    Private Function SaveCtmCsvFile(ByVal csvName As String, ByVal csvString As String) As String

        Dim csvPath As String = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory, csvName)
        Dim objWriter As New System.IO.StreamWriter(csvPath)
        objWriter.Write(csvString.ToString())
        objWriter.Close()

        Return csvPath
    End Function

    ''' <summary>
    ''' count is passed to the service as the letter count. SendLetter asks for one and multiplies.
    ''' A reply without "Price inc VAT" returns -1 and keeps any error text in _lastErr.
    ''' </summary>
    Private Function CheckEstimateCost(count As Integer) As Double
        Dim msg As String = String.Empty
        msg = _svc.GetPriceEstimate(_docSettings.DocUser, _docSettings.DocPass, docTyp, isMono, isDuplx, delTyp, discCode, "C5", "", 1, count, count, 0, 0, 0, discCode)

        Dim hsData As Hashtable = ResultHashTable(msg)

        If hsData.Contains("Price inc VAT") Then
            Return Double.Parse(CType(hsData("Price inc VAT"), String))
        Else
            If hsData.Contains("Error message") Then _lastErr = CType(hsData("Error message"), String)
            Return -1
        End If
    End Function

    ''' <summary>
    ''' Any failure returns -1, including a reply without "Current balance", because Double.Parse
    ''' then throws.
    ''' </summary>
    Private Function CheckAccountBalance() As Double
        Dim msgBal As String
        Try
            msgBal = _svc.GetBalance(_docSettings.DocUser, _docSettings.DocPass, "Topup", "Text")
            CheckAccountBalance = Double.Parse(CType(ResultHashTable(msgBal)("Current balance"), String))
        Catch ex As Exception
            Return -1
        End Try
    End Function

    ''' <summary>
    ''' Writes one data row under the header to testDM.csv and takes the template from DocPath plus
    ''' the name listed for type. It shows the dialog for a single letter and runs all four steps,
    ''' which submits the mailing. It then saves and opens the proof and cancels the mailing.
    ''' </summary>
    Public Function MakePreview(justCsvData As String, type As String) As String

        Try
            Dim sCombinedCsv As New Text.StringBuilder

            sCombinedCsv.Append(_csvHeads)
            sCombinedCsv.Append(Environment.NewLine)
            sCombinedCsv.Append(justCsvData)
            Dim objWriter As New System.IO.StreamWriter(Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory, "testDM.csv"))
            objWriter.Write(sCombinedCsv)
            objWriter.Close()

            _docSettings = New DocMailMimetoSettings(_branchNumber)
            ' DocName gives an empty name when no catalogue entry matches type.
            Dim Docfile As String = _docSettings.DocPath & _docSettings.DocName(type)

            _svc = New com.cfhdocmail.DMWS()
            Dim startingbalance As Double
            startingbalance = CheckAccountBalance()

            GetDocMailSettings(1, startingbalance)
            If docTyp = "Canceled" Then
                Return "Cancel"
            End If

            Dim docMailData As New DocMailParameters
            docMailData.TemplateFileName = IO.Path.GetFileName(Docfile)
            docMailData.DocfilePath = Docfile
            docMailData.DocumentType = docTyp
            docMailData.MailingName = String.Format("{0} Reminder", type)
            docMailData.MailingDescription = String.Format("Navigator letters - {0} Reminder Letter", type)
            docMailData.TemplateName = Docfile
            docMailData.CsvOutName = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory, "testDM.csv")

            Dim results As New DocmailResult

            ' Runs the same ordered steps as PerformClick2Mail; a failure returns before the proof
            ' is fetched or the mailing cancelled.
            For counter = 1 To 4
                results = SendDataToDocMail(docMailData, counter)
                If Not results.Success Then
                    Return results.ErrorMessage
                End If
            Next

            If IO.File.Exists(docMailData.CsvOutName) Then
                IO.File.Delete(docMailData.CsvOutName)
            End If

            ' We check for proof
            Dim by() As Byte = GetProofFile(docMailData.MailGuid)
            ' When the proof call fails, by is Nothing. The mailing is then cancelled and the
            ' stored message is returned.
            If by IsNot Nothing AndAlso by.Length > 0 Then
                ' Fixed file name, so each preview overwrites the last. Process.Start opens it
                ' with the default handler for .pdf.
                Dim ctmProof As String = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory, "ctmproof.pdf")
                SaveFileFromByteArray(by, ctmProof)
                If (IO.File.Exists(ctmProof)) Then
                    Call Process.Start(ctmProof)
                End If
            Else
                CancelMailing(docMailData.MailGuid)
                If by Is Nothing Then Return _lastErr
                Return "Can't submit letter"
            End If

            ' Cancels the test mailing after the proof is shown. The reply is not checked.
            CancelMailing(docMailData.MailGuid)

            Return "Letters sent and canceled. Everything is OK."

        Catch ex As Exception
            Return _lastErr
        End Try

    End Function

    ''' <summary>
    ''' Returns the service reply, or Nothing with _lastErr set if the call throws.
    ''' </summary>
    Private Function CancelMailing(MailGuid As Guid) As String
        Try
            Dim msg As String = String.Empty

            Return _svc.CancelMailing(_docSettings.DocUser,
                     _docSettings.DocPass, MailGuid, "Text")

        Catch ex As Exception
            _lastErr = "Error canceling letter."
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' FileMode.Create replaces an existing file. Returns False with the exception message in
    ''' _lastErr.
    ''' </summary>
    Private Function SaveFileFromByteArray(FileData() As Byte, FilePath As String) As Boolean
        Try
            Using fsMg As New IO.FileStream(FilePath, System.IO.FileMode.Create)
                fsMg.Write(FileData, 0, FileData.Length)
            End Using
            Return True
        Catch ex As Exception
            _lastErr = ex.Message
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns Nothing when the call throws, which MakePreview treats as a failure and answers with
    ''' _lastErr.
    ''' </summary>
    Private Function GetProofFile(mailGuid As Guid) As Byte()
        Try
            Return _svc.GetProofFile(_docSettings.DocUser,
                       _docSettings.DocPass, mailGuid, "Text")
        Catch ex As Exception
            _lastErr = "Error geting proof file."
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' local True reads from disk, and a missing file returns Nothing with _lastErr set. Otherwise
    ''' it reads through the server file reader.
    ''' </summary>
    Private Function ReadDocTemplateFile(ByVal filePath As String, local As Boolean) As Byte()
        If local Then
            If System.IO.File.Exists(filePath) Then
                Dim fs As System.IO.FileStream = System.IO.File.OpenRead(filePath)
                Dim intLength As Integer = fs.Length
                Dim by(intLength - 1) As Byte
                fs.Read(by, 0, intLength)
                fs.Close()
                Return by
            Else
                _lastErr = "Error read local CSV file."
                Return Nothing
            End If
        Else
            Dim bytesDmsDocFile As Byte() = _dms.ReadFile(filePath)
            Try
                ' Or evaluates both sides, so a Nothing result throws when Length is read. The
                ' Catch below turns that into the same message.
                If IsNothing(bytesDmsDocFile) Or bytesDmsDocFile.Length = 0 Then
                    _lastErr = "Error read server doc template."
                    Return Nothing
                Else
                    Return bytesDmsDocFile
                End If

            Catch ex As Exception
                _lastErr = "Error read server doc template."
                Return Nothing
            End Try
        End If
    End Function

    ''' <summary>
    ''' Shows the options dialog modally with the letter count and balance. 1 gives "1 letter will
    ''' be send." and 5 gives "5 letters will be send." On cancel only docTyp changes, to
    ''' "Canceled". Otherwise every option is copied, "default" maps to A4Letter or to an empty
    ''' address format, and an empty font becomes "Arial 10".
    ''' </summary>
    Private Sub GetDocMailSettings(lettersCount As Integer, funds As Double)


        Dim Frm As JalriTo.DocMailProperties

        Frm = New JalriTo.DocMailProperties
        If lettersCount > 1 Then
            Frm.textforsend = $"{lettersCount} letters will be send."
        Else
            Frm.textforsend = $"{lettersCount} letter will be send."
        End If
        Frm.StartingBalance = funds
        Frm.ShowDialog()
        If Frm.isItCanceled Then
            docTyp = "Canceled"
            Exit Sub
        End If

        docTyp = Frm.DocumentType
        If docTyp = "default" Then docTyp = "A4Letter"
        isMono = Frm.IsMonoChrome
        isDuplx = Frm.IsDuplex
        delTyp = Frm.DeliveryType
        courierSelf = Frm.CourierToSelf
        despDate = Frm.DespatchDate
        despAsap = Frm.DespatchASAP
        addrNameFmt = Frm.AddressNameFormat
        If addrNameFmt = "default" Then addrNameFmt = ""
        addrNamePfx = Frm.AddressNamePrefix
        discCode = Frm.DiscountCode
        addrFont = Frm.AddressSectionFont
        If addrFont = "" Then addrFont = "Arial 10"
        addSelf = Frm.AddOurAddressToMailing

        ' Disposes the form only after every value has been copied out.
        Frm.Dispose()
        Frm = Nothing
    End Sub

    ''' <summary>
    ''' vbNewLine.ToCharArray splits on CR and LF separately, so each CRLF leaves an empty entry
    ''' that AddKey skips. For example, "Status: Mailing submitted" CRLF "OrderRef: 123" gives
    ''' Status and OrderRef keys.
    ''' </summary>
    Private Function ResultHashTable(ByVal resultData As String) As Hashtable
        Dim hsData As New Hashtable

        If Not String.IsNullOrEmpty(resultData) Then
            Dim lines() As String = resultData.Split(vbNewLine.ToCharArray)
            For Each sLine In lines
                hsData = AddKey(hsData, sLine)
            Next
        End If

        ResultHashTable = hsData
    End Function

    ''' <summary>
    ''' Splits a line at the first ": " into key and value. Once an Error message key exists, every
    ''' later non-empty line is appended to it after a line break, so a multi-line error stays
    ''' whole. A line without ": " or a repeated key throws to the caller.
    ''' </summary>
    Private Function AddKey(ByRef oHashTable As Hashtable, sLine As String) As Hashtable
        Dim bErrorKey As Boolean = oHashTable.Contains("Error message")
        Dim sKey As String
        Dim sValue As String
        Dim iPos As Integer

        If Not String.IsNullOrEmpty(sLine) Then

            If bErrorKey Then
                sKey = "Error message"
                oHashTable(sKey) = CType(oHashTable(sKey), String) & vbNewLine & sLine
            Else


                iPos = sLine.IndexOf(": ")
                sKey = sLine.Substring(0, iPos)
                sValue = sLine.Substring(iPos + 2, sLine.Length - iPos - 2)

                If sKey = "Error message" Then
                    bErrorKey = True
                End If

                oHashTable.Add(sKey, sValue)
            End If
        End If
        Return oHashTable
    End Function

End Class
