Imports EvlaTo
Imports DevExpress.XtraEditors
Imports DmsObjects

''' <summary>
''' Campaign Click-To-Mail screen: staff pick a template and options, check the balance and an
''' estimate, and submit. Letters that are not sent move from ctmList to manList.
''' </summary>
Public Class frmNewMarketingClickToMail
    Inherits TalvoTia.frmDmsBase
    Public Sub New()
        MyBase.New()

        'This call is required by the designer.
        InitializeComponent()


        'Add any initialization after the InitializeComponent() call.
        
    End Sub

#Region "Shared Declarations"
    Public ListId As String
    Public CustomerId As String
    Private _ctm As ClickToMailV2
    Dim r As String = String.Empty
    ''' <summary>
    ''' Used by ShowProof for asynchronous proof processing.
    ''' </summary>
    Private WithEvents _dmsDocMailClass As EvlaTo.Mailing
    Dim _templatesOnServer() As String  '<- list of available Clk-2-Mail templates
    Private _dmailPars As EvlaTo.DocMailParameters = Nothing
    Dim _csvData() As String
    Private _lastEstimation As EvlaTo.Mailing.Estimation
    Dim _proofName As String
    Dim _lastMsg As String
    Dim _defaultImage As System.Drawing.Image
    Dim _errorTitle As String = "Navigator Click2Mail"
    Private _defaultPngFile As String = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempFormsDirectory, "defaultDoc.png")
#End Region

    Private Sub frmNewMarketingClickToMail_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            ' Init must run first because PopulateTemplates reads the templates from the _ctm it
            ' creates.
            Init()
            PopulateTemplates()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingClickToMail.frmNewMarketingClickToMail_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub ShowProof(FileName As String)
        Try
            Dim dmsInstance As New EvlaTo.Mailing   '<- standalone mailing instance used to read the mail shot data

            'find the template that we want to use
            '- the templates are listed in the same order as the available templates on the server
            Dim tempate As New EvlaTo.Template(_templatesOnServer(lvwTemplates.SelectedIndices(0)), True)

            '- a populated document options instance passes the appropriate info to the template instance:
            Dim tempoptions As New EvlaTo.SavedDocumentOptions(tempate.Filename)

            tempoptions.ReadFromServer()  '<- just to make sure that we have a complete reference to all options information saved in the database

            Dim delType As Short = 0
            Dim myUser As New User(False)

            '- and the delivery option
            If Not chkStd.Checked Then
                ' Any state other than Standard being checked gives 1, including neither box being
                ' checked.
                delType = 1
            End If

            '- define the mailing options that we want to use
            Dim mlopts As New MailingOptions
            mlopts.ServiceMode = 0
            mlopts.AddressNameFormat = 0
            mlopts.AddressNamePrefix = ""
            mlopts.DeliverToMe = False
            mlopts.DeliveryType = delType
            mlopts.DespatchASAP = False
            mlopts.DiscountCode = ""
            mlopts.MinEnvelopeSize = 0
            mlopts.PaymentMethod = 0

            '- copy the saved document options onto the template and the print settings onto the mailing options
            With tempate
                .AddressFont = tempoptions.FontCode
                .AddressFontSize = tempoptions.FontSize
                .docFormat = tempoptions.DocFormat
                .EncryptionPassword = tempoptions.EncryptionPassword
                .Format = tempoptions.TemplateFormat
                .IncludeAddressPanel = True
                .IsColour = tempoptions.isColour
                .IsDuplex = tempoptions.isDuplex
                .ProtectionPassword = tempoptions.ProtectionPassword
                mlopts.Duplex = .IsDuplex
                mlopts.Monochrome = Not .IsColour
                mlopts.DocumentFormat = .docFormat
                mlopts.FontCode = .FontCodeNo(.AddressFont)
                mlopts.FontSize = .AddressFontSize
            End With

            'read all customer linked context data - which includes addresses for mailing purposes
            Dim mString() As String = dmsInstance.RunMailShotData(CustomerId, "", True, myUser.StaffNo, TalvoTia.frmDmsBase.dmsuser.StaffName, tempate.Name)

            'simplest form of the csv container file - the first line has the column descriptors
            'and each following one is of course populated with actual values
            Dim csvFile As String = "NavigatorDocmailSampleMailList.csv"
            Dim tmpFile As String = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory, csvFile)
            Dim csvStream As New System.IO.StreamWriter(New System.IO.FileStream(tmpFile, System.IO.FileMode.OpenOrCreate, System.IO.FileAccess.Write))

            '- in proof mode there is only one CSV line, so the sample line is written out directly
            csvStream.Write(BuildSampleCsvFile(mString(0).Split(DorleVo.clsDmsData.VM), myUser))

            csvStream.Flush()
            csvStream.Close()
            csvStream = Nothing

            'the processed mailing list container file
            Dim mailFile As New EvlaTo.MailingList(tmpFile, EvlaTo.DocMailParameters.MailingListFormats.csv, False)

            'this tells the reader that we are using headers in our CSV container file
            mailFile.HasHeaders = True

            ' The job name carries the staff name so submissions can be told apart.
            Dim jobName As String = "Navigator.Mailshot_" & TalvoTia.frmDmsBase.dmsuser.StaffName
            Dim description As String = "DocMail submission listID=" & ListId

            With _dmsDocMailClass
                If .CreateNew(mlopts, jobName, description) Then
                    If .AddTemplate(tempate, 1) Then
                        If .AddMailingList(mailFile) = True Then
                            ' Set before the asynchronous processing starts, so the name is in
                            ' place whatever point the background work reaches.
                            _proofName = FileName
                            '- everything is set up so now we're ready to send it all off to the MIMETO 
                            .ProcessMailAsync(FileName, False, True, 0, False) '<- this lets the evlaTo.Mailing class process the mailing in the background
                        End If
                    End If
                End If
            End With

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingClickToMail.ShowProof - Error: " & ex.Message)
        Finally
            ' Runs on every path, so the wait screen never stays up after an error.
            dms.PleaseWaitClear()  '<- don't block (gray out) the form
        End Try

    End Sub


    'builds a single-line sample CSV (header line plus one value line) from the customer's mail shot data
    Private Function BuildSampleCsvFile(incoming() As String, User As User) As String
        Try
            Dim csvHead As String = "Address1,Address2,Address3,Address4,Address5,Fullname,FirstName,Surname"
            Dim csvMid As String = "VehicleReg,VehicleMake,VehicleModel"
            Dim csvTail As String = "BranchName,StaffTitle,StaffName,StaffJobTitle,StaffTelephone,StaffEmail"

            ' Values must follow the header's column order: Address1-5, Fullname, FirstName,
            ' Surname, VehicleReg, VehicleMake and VehicleModel, taken from the record positions
            ' used here.
            Dim csvValue As String = incoming(1) & "," & incoming(2) & "," & incoming(3) & "," & incoming(4) & "," & incoming(5) & "," & incoming(0) & "," & incoming(51) & "," & incoming(52) & "," & incoming(7) & "," & incoming(8) & "," & incoming(9)
            ' The ",,," pairs leave BranchName, StaffTitle, StaffJobTitle and StaffTelephone
            ' empty. The result is 11 + 6 = 17 values, matching the 8 + 3 + 6 = 17 headings.
            csvValue = csvValue & ",,," & User.StaffName & ",,," & User.Email

            Return (csvHead & "," & csvMid & "," & csvTail & vbCrLf & csvValue)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingClickToMail.BiuldSampleCsvFile() - Error: " & ex.Message)
            ' On failure the exception text is returned and would be written into the CSV as its
            ' content.
            Return ex.Message
        End Try
    End Function

    Private Sub Init()
        Try
            dms.PleaseWait("Retrieving settings")

            '- width set to 320 to avoid horiszontal scrollbar
            lvwTemplates.Columns(0).Width = 320
            _ctm = New ClickToMailV2(dmsuser.BranchNo)

            ' An empty setting falls back to the support address, so the field is never left
            ' blank.
            If _ctm.EmailOnError = "" Then
                txtEmailOnError.Text = "support@mailhelp.example"
            Else
                txtEmailOnError.Text = _ctm.EmailOnError
            End If

            If _ctm.EmailOnSuccess = "" Then
                txtEmailOnSuccess.Text = "support@mailhelp.example"
            Else
                txtEmailOnSuccess.Text = _ctm.EmailOnSuccess
            End If

            lblMaxSpend.Text = _ctm.MaxSpend
            ' This is a call to the service, and a failure here is logged by the Catch like the
            ' rest of Init.
            lblBalance.Text = _ctm.GetAccountBalance.ToString()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingClickToMail.Init() - Error: " & ex.Message)
        Finally
            dms.PleaseWaitClear()
        End Try
    End Sub

    Private Sub RunClickToMail()

        Try
            If GetSelectedTemplate() <> "" Then

                If _ctm.TestMode Then
                    WriteDiagnostics("Running Click-To-Mail in TEST mode!") '- or an off-line environmet where CTM calls are not working
                Else
                    WriteDiagnostics("Running Click-To-Mail in LIVE mode!")
                End If

                ' The value read once here is the one quoted in the warning.
                Dim lsBalance As Double = _ctm.GetAccountBalance()
                'If the account balance drops below the minimum specified in the DmsConfig 'MaxSpend' variable then warn the user
                If _ctm.GetAccountBalance() <= _ctm.MaxSpend And _ctm.MaxSpend > 0 Then
                    Dim maxspendMessage As String = "The Click-To-Mail account balance of " & lsBalance.ToString("0.00") & " is currently below the maximum spend value of " & _ctm.MaxSpend.ToString() & ". You may cancel the print process or topup online and hit 'OK' to continue"
                    If DorleVo.clsDmsData.DmsMsgbox(maxspendMessage, MsgBoxStyle.Information + MsgBoxStyle.OkCancel, "Click-To-Mail Account - Balance Check") = MsgBoxResult.Cancel Then
                        ' Cancel stops before anything is created on the service.
                        Exit Sub
                    End If

                    'Refresh the CTM balance as the user has elected to continue in spite of the MaxSpend value:
                    Try
                        ' Re-read because the user may have topped up before pressing OK. If the
                        ' read fails, the earlier balance is kept.
                        lsBalance = _ctm.GetAccountBalance()
                    Catch ex As CTMException
                        WriteDiagnostics("Error refreshing CTM Account Balance: " & ex.NavigatorMessage & " - " & ex.Message)
                    Catch ex As Exception
                        WriteDiagnostics("General Error refreshing CTM Account Balance: " & ex.Message)
                    End Try
                End If

                ' This heading list is the same text the View Fields button shows at 990, so the
                ' two must be changed together.
                Dim maxspendMessageDetail As String = "fullname,Title,Firstname,Surname,Address 1,Address 2,Address 3,Address 4,Address 5,VehicleReg,VehicleMake,VehicleModel,Felicitation,Salutation,RegDate,ServiceDate,MOTDate,StaffName,BranchName,StaffTitle,StaffName,StaffJobTitle,StaffTelephone,StaffEmail"

                ' ctmList is filled from outside this form. An empty list ends the run without any
                ' message.
                If Not IsNothing(_ctm) And ctmList.Count > 0 Then

                    Dim svrDir As String = _ctm.ServerDirectory

                    If _ctm.ServerDirectory = "" Then
                        ' A trailing backslash is needed because localFile is built by plain
                        ' concatenation.
                        svrDir = Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory & "\"
                    End If
                    Dim locDir As String = Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory

                    PerformClick2Mail(_ctm, ctmList, maxspendMessageDetail, "Campaign", svrDir, _ctm.MaxSpend, manList, lsBalance, _ctm.EmailOnSuccess, _ctm.EmailOnError, "")
                End If
            Else
                DorleVo.clsDmsData.DmsMsgbox("Please select a template", MsgBoxStyle.Exclamation, "Missing Template")
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingClickToMail.RunClickToMail() - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Create a CSV file within the Temporary Search/list/docmail directory
    ''' </summary>
    ''' <param name="CsvName">the name without extension and full directory reference requested for the CSV file</param>
    ''' <param name="CsvString">the entire body of the CSV file as a string</param>
    ''' <returns>the fully qualified equivalent of CsvName</returns>
    ''' <remarks></remarks>
    Private Function SaveCtmCsvFile(CsvName As String, CsvString As String) As String
        Try
            Dim fullname As String = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory, CsvName)
            Dim _objOuputFile As New System.IO.StreamWriter(fullname)
            _objOuputFile.Write(CsvString.ToString())
            _objOuputFile.Close()
            Return fullname
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingClickToMail.SaveCtmCsvFile() - Error: " & ex.Message)
            ' Returns the exception text on failure. The File.Exists check at 824 is what tells
            ' the two cases apart.
            Return ex.Message
        End Try
    End Function

    Private Function PerformClick2Mail(Ctm As ClickToMailV2, ByRef CtmList As ArrayList, CsvHeadings As String, _
                                       JobType As String, ServerDir As String, MaxPrice As Double, ByRef ManualList As ArrayList,
                                       AccountBalance As Double, EmailOnSuccess As String, EmailOnError As String, PreviousOptions As String) As String
        Try
            Dim retVal As String = String.Empty

            If Not IsNothing(Ctm) And CtmList.Count > 0 Then
                Dim templateFile As String = GetSelectedTemplate()
                ' The options dialog only appears if neither Options nor Estimate has already set
                ' optsFormatter. retVal stays empty when it does not appear.
                If IsNothing(optsFormatter) Then
                    Dim optsForm As New frmDocMailProperties
                    optsForm.WindowText = "Click-2-Mail Document Options for Campaign"        '<- this now accommodates highlighting the fact that the options form can be used for document properties, templates or individual mailings
                    optsForm.Values = PreviousOptions                                       '<- this is the previously saved string value that returns all settings
                    optsForm.ShowDialog()
                    optsFormatter = New ClickToMailOptionsSelector(optsForm)
                    retVal = optsForm.Values                                                '<- if is saved back to the string variable associated with the document/template in the level directly above landing
                    optsForm.Dispose()
                    optsForm = Nothing
                End If

                WriteDiagnostics("Building Mailing List CSV...")
                Dim sb As New System.Text.StringBuilder
                sb.AppendLine(CsvHeadings)
                ' MakeCsvData writes campaign.csv itself. SaveCtmCsvFile then overwrites that same
                ' file with the builder's contents, so both must keep using the same name.
                sb.Append(System.IO.File.ReadAllText(MakeCsvData(templateFile)))
                Dim CsvName As String = "campaign.csv"
                Dim CsvPath As String = SaveCtmCsvFile(CsvName, sb.ToString)

                Dim mailingGuid As System.Guid = Ctm.CreateMailing(optsFormatter.DocumentType, "Campaign", "Campaign Letter", optsFormatter.IsMonoChrome, optsFormatter.IsDuplex, optsFormatter.DeliveryType, _
                              optsFormatter.CourierToSelf, optsFormatter.DespatchASAP, optsFormatter.DespatchDate, optsFormatter.AddressNamePrefix, optsFormatter.AddressNameFormat, optsFormatter.DiscountCode, "")

                If Not IsNothing(Ctm.Order) Then
                    ' Only an order whose GUID matches the mailing just created is reported. This
                    ' keeps an earlier order held by Ctm from being announced as this one.
                    If Ctm.Order.GUID.ToString = mailingGuid.ToString Then
                        Dim lastOrder As ClickToMailV2.MailingOrderDetails = Ctm.Order
                        Ctm.GetStatus(mailingGuid)
                        DorleVo.clsDmsData.DmsMsgbox("The MIMETO system has successfully created the ClickToMail mailing pack, order reference: " & lastOrder.RefNumber & ". Please note this number for any billing enquiries.", MsgBoxStyle.Information, "ClickToMail - Campaign")
                        WriteDiagnostics("Campaign Order Ref = " & lastOrder.RefNumber)
                    End If
                End If
                WriteDiagnostics("Campaign Mailing GUID = " & mailingGuid.ToString)

                ' An empty Guid prints as all zeros, so a leading "000" is taken to mean the
                ' service did not create the mailing.
                If Not IsNothing(mailingGuid) And Not mailingGuid.ToString.StartsWith("000") Then
                    'Add the template to the mailing (using whatever options we defined when creating the mailing
                    '                                such as monochrome or colour, duplex or non duplex printing)
                    'Depending on the machine, network performance, remoteness and bandwidth the transfer can take up to a minute
                    Dim localFile As String = ServerDir & "" & templateFile
                    ' If AddTemplate throws, docGuid stays Guid.Empty and the template-failure
                    ' branch below is taken.
                    Dim docGuid As System.Guid
                    Try
                        docGuid = Ctm.AddTemplate(mailingGuid, "Campaign", templateFile, localFile, optsFormatter.DocumentType, _
                                                  True, optsFormatter.AddressSectionFont, "Document", "", False, False, "", "", False, 1, 1, "", False)
                        Dim ResultStatus As String = Ctm.GetStatus(mailingGuid)

                        WriteDiagnostics("Campaign CTM Status = " & ResultStatus)
                        WriteDiagnostics("Campaign Template GUID = " & docGuid.ToString)
                    Catch ex As CTMException
                        WriteDiagnostics("Error Uploading Template: " & ex.NavigatorMessage & " - " & ex.Message)
                    Catch ex As Exception
                        WriteDiagnostics("Error Uploading Template: " & ex.Message)
                    End Try

                    If Not IsNothing(docGuid) And Not docGuid.ToString.StartsWith("000") Then
                        'Upload the mailing list to the MIMETO servers - again this can take a while to process, depending 
                        'on the size of the mailing list and behaviour of other connected users on the local network.
                        Dim mailListGuid As System.Guid = Ctm.AddMailingList(mailingGuid, CsvName, CsvPath, "CSV", True, _
                                                                             "", "", "", "")
                        Dim ResultStatus As String = Ctm.GetStatus(mailingGuid)
                        WriteDiagnostics("Campaign Mail List GUID = " & mailListGuid.ToString)
                        If Not IsNothing(mailListGuid) And Not mailListGuid.ToString.StartsWith("000") Then

                            If optsFormatter.AddOurAddressToMailing Then
                                Ctm.AddSelfToMailing(mailingGuid)
                            End If
                            'Obtain a final cost estimate - again the price may vary depending on the available router, network and
                            'other operations taking place against the MIMETO management server.
                            Dim estimatedCost As Double = Ctm.GetPriceEstimate(optsFormatter.DocumentType, optsFormatter.IsMonoChrome, optsFormatter.IsDuplex, optsFormatter.DeliveryType, "C5", "", 1, CtmList.Count, CtmList.Count, 0, 0, 0, optsFormatter.DiscountCode)

                            ' A negative estimate is how a failed request is reported here. It is
                            ' logged, and the mailing is then not submitted.
                            If estimatedCost < 0 Then
                                WriteDiagnostics("Error getting estimate: " & Ctm.LastErrorMessage)
                                mailListGuid = Nothing
                            End If

                            ' A MaxPrice of 0 disables the cap. For example, with a cap of 100.00
                            ' and an estimate of 120.00, answering Yes moves every letter to the
                            ' print queue.
                            If estimatedCost > MaxPrice And MaxPrice > 0 Then
                                If DorleVo.clsDmsData.DmsMsgbox("The estimated Click-To-Mail cost of " & estimatedCost.ToString("0.00") & _
                                             " exceeds the current maximum spend of " & MaxPrice.ToString("0.00") & _
                                             " would you like to place the campaign letters onto the print queue?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, _
                                             "Click-To-Mail Estimate") = MsgBoxResult.Yes Then
                                    'Cancel the process
                                    For Each Item As String In CtmList
                                        ManualList.Add(Item)
                                    Next
                                    CtmList.Clear()
                                    ' Assigning Nothing to a Guid gives Guid.Empty, whose text
                                    ' starts with "000", so the submit step below is skipped.
                                    ' CtmList is already empty by then, so the "unable to upload"
                                    ' prompt does not appear a second time.
                                    mailListGuid = Nothing
                                End If
                            ElseIf estimatedCost >= AccountBalance Then
                                If DorleVo.clsDmsData.DmsMsgbox("The estimated Click-To-Mail cost of " & estimatedCost.ToString("0.00") & _
                                 " exceeds the current account balance of " & AccountBalance.ToString("0.00") & _
                                 ". You may click 'Cancel' to move the campaign letters onto the print queue or topup online before clicking 'OK'", MsgBoxStyle.OkCancel + MsgBoxStyle.Critical + MsgBoxStyle.Question, _
                                 "Click-To-Mail Estimate") = MsgBoxResult.Cancel Then
                                    'Cancel the process
                                    For Each Item As String In CtmList
                                        ManualList.Add(Item)
                                    Next
                                    CtmList.Clear()
                                    ' As above, the emptied Guid skips submission, and the cleared
                                    ' list suppresses the second prompt.
                                    mailListGuid = Nothing
                                End If
                            End If
                        End If

                        'submit the actual order - depending on whether this application is being used in Live or Test mode
                        'you need to decide whether you are processing a real job and therefore using real funds or are simply
                        'testing the facilities and compatibility of letters and mailing lists in readiness for submission to the MIMETO
                        'system in order to get the completed product to the required end user.

                        If Not IsNothing(mailListGuid) And Not mailListGuid.ToString.StartsWith("000") Then
                            dms.PleaseWait("Submitting campaign Data to Click-To-Mail...")
                            ' MaxPrice is passed to the service again as part of the submission.
                            Dim resultSubmit As String = Ctm.SubmitMailing(mailingGuid, True, False, MaxPrice, "", "Topup", _
                                                        True, EmailOnSuccess, EmailOnError, "", "")
                            dms.PleaseWaitClear()
                            If resultSubmit.ToUpper.IndexOf("ERROR") >= 0 Then
                                If DorleVo.clsDmsData.DmsMsgbox("Click-To-Mail campaign submission has failed with the message of " & Ctm.LastErrorMessage & ", would you like to move the campaign letters to the print queue", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Click-To-Mail Error") = MsgBoxResult.Yes Then
                                    'Cancel the process
                                    For Each Item As String In CtmList
                                        ' Moving a letter means copying it to ManualList and then
                                        ' clearing CtmList. Both lists are passed ByRef, so the
                                        ' caller sees the change.
                                        ManualList.Add(Item)
                                    Next
                                    CtmList.Clear()
                                End If
                            Else
                                For Each Item As String In CtmList
                                    Dim reference As String = Item.Split(DorleVo.clsDmsData.VM)(53)
                                Next
                            End If

                        Else
                            ' The Count guard skips the question once the letters have already
                            ' been moved.
                            If CtmList.Count > 0 AndAlso DorleVo.clsDmsData.DmsMsgbox("Unable to upload mailing list file to Click-To-Mail, would you like to move the campaign letters to the print queue", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Click-To-Mail Error") = MsgBoxResult.Yes Then
                                'Cancel the process
                                For Each Item As String In CtmList
                                    ManualList.Add(Item)
                                Next
                                CtmList.Clear()
                            End If
                        End If
                    Else
                        If CtmList.Count > 0 AndAlso DorleVo.clsDmsData.DmsMsgbox("Unable to upload template file to Click-To-Mail, would you like to move the campaign letters to the print queue", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Click-To-Mail Error") = MsgBoxResult.Yes Then
                            'Cancel the process
                            For Each Item As String In CtmList
                                ManualList.Add(Item)
                            Next
                            CtmList.Clear()
                        End If
                    End If
                Else
                    ' Here every letter moves to the print queue without asking the user.
                    If CtmList.Count > 0 Then
                        WriteDiagnostics("Unable to Create Mailing: " & Ctm.LastErrorMessage)
                        WriteDiagnostics("Transfering all campaign letters to printer queue...")
                        For Each Item As String In CtmList
                            ManualList.Add(Item)
                        Next
                        CtmList.Clear()
                    End If
                End If
                ' This runs after every outcome of the mailing steps, so the local list file is
                ' removed whether or not the submission went through.
                If System.IO.File.Exists(CsvPath) Then
                    WriteDiagnostics("Deleting local mailinglist file: " & CsvPath)
                    System.IO.File.Delete(CsvPath)
                End If
                optsFormatter.Trash()
                optsFormatter = Nothing
            End If
            ' Returns the options string only when the dialog was shown in this call. On an
            ' exception it returns the exception text instead.
            Return retVal
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingClickToMail.PerformClick2Mail() - Error: " & ex.Message)
            Return ex.Message
        End Try
    End Function

    Private Function GetSelectedTemplate() As String
        Dim SelectedTemplate As String = String.Empty
        Try
            ' With nothing selected, SelectedItems(0) throws and an empty string is returned.
            ' Callers treat "" as "no template chosen".
            SelectedTemplate = lvwTemplates.SelectedItems(0).Text
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingClickToMail.GetSelectedTemplate() - Error: " & ex.Message)
        End Try
        Return SelectedTemplate
    End Function

    Private Function MakeCsvData(TemplateName As String) As String
        Try
            Dim retdata() As String = RunMailShotData("", ListId, False, dmsuser.StaffNo, dmsuser.StaffName, TemplateName)
            Dim tmpFile As String = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory, "campaign.csv")
            ' The StreamWriter overwrites campaign.csv, so each call replaces the previous list.
            Using csvStream As New System.IO.StreamWriter(tmpFile)
                ' If RunMailShotData returned Nothing, this throws and the exception text is returned
                ' in place of a path.
                For ptr As Integer = 0 To retdata.GetLength(0) - 1
                    csvStream.Write(retdata(ptr).ToString())
                    csvStream.WriteLine()
                Next
                csvStream.Close()
            End Using
            ' Callers treat the return value as a file path. On failure it is the exception
            ' message instead.
            Return tmpFile
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingClickToMail.MakeCsvData() - Error: " & ex.Message)
            Return ex.Message
        End Try
    End Function

    Private Sub PopulateTemplates()
        lvwTemplates.Items.Clear()
        If Not IsNothing(_ctm) Then
            Try
                For Each template As String In _ctm.ExistingTemplates
                    lvwTemplates.Items.Add(template)
                Next
            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmNewMarketingClickToMail.PopulateTemplates() - Error: " & ex.Message)
            End Try
        End If

    End Sub

    Private Sub btnCtmOpts_Click(sender As System.Object, e As System.EventArgs) Handles btnCtmOpts.Click
        Try
            ShowCtmOptions()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingClickToMail.btnCtmOpts_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub ShowCtmOptions()
        Try
            Dim retVal As String = String.Empty
            Dim optsForm As New frmDocMailProperties
            optsForm.WindowText = "Click-2-Mail Document Options for Campaign Number " & ListId        '<- this now accommodates highlighting the fact that the options form can be used for document properties, templates or individual mailings
            ' retVal is always empty here, so the dialog opens without the previous choices.
            optsForm.Values = retVal                         '<- this is the previously saved string value that returns all settings
            optsForm.ShowDialog()
            optsFormatter = New ClickToMailOptionsSelector(optsForm)
            ' The chosen options string is kept in r.
            r = optsForm.Values                                                '<- if is saved back to the string variable associated with the document/template in the level directly above landing
            optsForm.Dispose()
            optsForm = Nothing
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingClickToMail.ShowCtmOptions() - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns one element per record, split on AM, with each record's values separated by VM.
    ''' Returns Nothing if the call fails.
    ''' </summary>
    Public Function RunMailShotData(CustomerID As String, MailShotID As String, AsProof As Boolean, StaffNo As String, StaffName As String, TemplateName As String) As String()

        Dim ProgName As String = "WIN.MAILSHOT.SEND.DOCMAIL"
        Dim l() As String = Nothing
        Try
            'CustomerID,MailShotID="",StaffNo,ProcessCsv="1",strDocument
            dms.CreateRecordOnly("msPars")
            dms.set_data("msPars", 1, 0, 0, MailShotID)               '<- not occurence specific
            dms.set_data("msPars", 2, 0, 0, TemplateName)            '<- not occurence specific
            dms.set_data("msPars", 3, 0, 0, StaffNo)                 '<- not occurence specific
            dms.set_data("msPars", 4, 0, 0, StaffName)               '<- not occurence specific personal access StaffName for senior control staff
            dms.set_data("msPars", 5, 0, 0, CustomerID)
            ' Field 6 is the ProcessCsv flag listed in the comment above, and it is always "1".
            dms.set_data("msPars", 6, 0, 0, "1")
            ' The result record is reused if it already exists, and the set_record call replaces
            ' its contents.
            If Not dms.RecordExists("msResult") Then dms.CreateRecordOnly("msResult")
            dms.set_record("msResult", dms.CallProg(ProgName, dms.get_record("msPars")))
            l = dms.get_record("msResult").StringVal.Split(DorleVo.clsDmsData.AM)                  '<- multi-valued actions
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingClickToMail.RunMailShotData() - Error: " & ex.Message)
        End Try
        Return l
    End Function

    Private Sub btnSubmit_Click(sender As System.Object, e As System.EventArgs) Handles btnSubmit.Click
        Try
            RunClickToMail()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingClickToMail.btnSubmit_Click() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnShowProof_Click(sender As System.Object, e As System.EventArgs) Handles btnShowProof.Click
        Try
            Dim lsGuid As System.Guid
            ' A new mailing is created on each click just to get a proof. If optsFormatter has not
            ' yet been set by Options or Estimate, this throws and the Catch shows the error.
            lsGuid = _ctm.CreateMailing(optsFormatter.DocumentType, "Campaign", "Campaign Letter", optsFormatter.IsMonoChrome, optsFormatter.IsDuplex, optsFormatter.DeliveryType, _
                          optsFormatter.CourierToSelf, optsFormatter.DespatchASAP, optsFormatter.DespatchDate, optsFormatter.AddressNamePrefix, optsFormatter.AddressNameFormat, optsFormatter.DiscountCode, "")


            Dim proofLoc As String = Navigator.Core.Common.Helpers.FolderHelper.CombinedPath(Navigator.Core.Common.Helpers.FolderHelper.TempDocsDirectory, "tmp.txt")
            ' FileMode.Create truncates any earlier proof before the new bytes are written.
            Using proofStream As New System.IO.FileStream(proofLoc, System.IO.FileMode.Create)
                Dim proofBuffer As Byte() = _ctm.GetProofFile(lsGuid)
                proofStream.Write(proofBuffer, 0, proofBuffer.Length)
                proofStream.Close()
            End Using


            ' Opens the file with whatever program the shell associates with its extension.
            System.Diagnostics.Process.Start(proofLoc)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingClickToMail.btnShowProof_Click() - Error: " & ex.Message)
            DorleVo.clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, _errorTitle)
        End Try
    End Sub

    Private Sub btnEstimate_Click(sender As System.Object, e As System.EventArgs) Handles btnEstimate.Click
        Try
            dms.PleaseWait("Requesting price estimate")
            If Not IsNothing(optsFormatter) Then
                lblEstimate.Text = _ctm.GetPriceEstimate(optsFormatter.DocumentType, optsFormatter.IsMonoChrome, optsFormatter.IsDuplex, optsFormatter.DeliveryType, "C5", "", 1, ctmList.Count, ctmList.Count, 0, 0, 0, optsFormatter.DiscountCode).ToString("0.00")
            Else
                ' ShowCtmOptions sets optsFormatter, so the estimate below can read the chosen
                ' options.
                ShowCtmOptions()
                lblEstimate.Text = _ctm.GetPriceEstimate(optsFormatter.DocumentType, optsFormatter.IsMonoChrome, optsFormatter.IsDuplex, optsFormatter.DeliveryType, "C5", "", 1, ctmList.Count, ctmList.Count, 0, 0, 0, optsFormatter.DiscountCode).ToString("0.00")

            End If

            ' Wrapped so that a failure clearing the wait screen cannot skip the balance
            ' comparison.
            Try
                dms.PleaseWaitClear()
            Catch ex As Exception
            End Try
            ' Double.Parse throws on non-numeric label text, and the outer Catch then shows the
            ' message. Submit and Show Proof are enabled only when the balance is strictly greater
            ' than the estimate. For example, a balance of 25.00 and an estimate of 12.40 enables
            ' them.
            If Double.Parse(lblBalance.Text) > Double.Parse(lblEstimate.Text) Then
                ' An estimate of "0.00" leaves the button states as they were.
                If lblEstimate.Text <> "0.00" Then
                    lblBalance.ForeColor = Color.DarkBlue
                    btnSubmit.Enabled = True
                    btnShowProof.Enabled = True
                End If
            Else
                lblBalance.ForeColor = Color.Red
                btnSubmit.Enabled = False
                DorleVo.clsDmsData.DmsMsgbox("Insufficient balance, please top up.", MsgBoxStyle.Critical, "Insufficient Balance")
            End If


        Catch ex As Exception
            Try
                dms.PleaseWaitClear()
            Catch
            End Try
            DorleVo.clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, _errorTitle)
            WriteDiagnostics("JalriTo.frmNewMarketingClickToMail.btnEstiamte_Click() - Error: " & ex.Message)

        End Try
    End Sub

    Private Sub DmsButton2_Click(sender As System.Object, e As System.EventArgs) Handles DmsButton2.Click
        Try
            DorleVo.clsDmsData.DmsMsgbox("fullname,Title,Firstname,Surname,Address 1,Address 2,Address 3,Address 4,Address 5,VehicleReg,VehicleMake,VehicleModel,Felicitation,Salutation,RegDate,ServiceDate,MOTDate,StaffName,BranchName,StaffTitle,StaffName,StaffJobTitle,StaffTelephone,StaffEmail", MsgBoxStyle.Information, "Letter Fields")
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingClickToMail.View Fields() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnViewMailingList_Click(sender As System.Object, e As System.EventArgs) Handles btnViewMailingList.Click
        Try
            Dim templateFile = GetSelectedTemplate()
            System.Diagnostics.Process.Start(MakeCsvData(templateFile))
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingClickToMail.btnViewMailing_Click() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub lvwTemplates_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lvwTemplates.SelectedIndexChanged
        Try
            ' Selecting a template enables only these three buttons. Submit and Show Proof wait
            ' for a successful estimate.
            btnEstimate.Enabled = True
            btnViewMailingList.Enabled = True
            btnCtmOpts.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingClickToMail.lvwTemplates_SelectedIndexChanged() - Error: " & ex.Message)
        End Try
    End Sub

    Public Shared Sub Main()

    End Sub

    Private Sub btnNewTemplate_Click(sender As System.Object, e As System.EventArgs) Handles btnNewTemplate.Click
        Try
            Dim thdFileUpload As New System.Threading.Thread(AddressOf ThreadProc)
            ' OpenFileDialog needs a single-threaded apartment, which a new thread does not have
            ' by default.
            thdFileUpload.SetApartmentState(Threading.ApartmentState.STA)
            thdFileUpload.Start()
            ' Join blocks the form until the dialog closes, so the refresh in Finally sees the
            ' uploaded file.
            thdFileUpload.Join()
            Try
                thdFileUpload.Abort()
            Catch

            End Try

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingClickToMail.btnNewTemplate_Click() - Error: " & ex.Message)
        Finally
            ' A fresh instance is built before PopulateTemplates lists the templates again. This
            ' happens even when the upload failed or was cancelled.
            _ctm = New ClickToMailV2(dmsuser.BranchNo)
            PopulateTemplates()
        End Try
    End Sub

    Public Sub ThreadProc()
        Try
            Using ofd As New OpenFileDialog()
                ' On Cancel, the Using block still disposes the dialog.
                If ofd.ShowDialog() <> DialogResult.OK Then Exit Sub
                Dim file_selected As New System.IO.FileInfo(ofd.FileName)
                Using file_data_strm As System.IO.FileStream = file_selected.OpenRead()
                    Dim numBytes As Long = file_data_strm.Length
                    ' Zero-byte files are not uploaded.
                    If numBytes > 0 Then
                        ' A VB array bound is the upper index, so this allocates exactly numBytes
                        ' bytes.
                        Dim this_file_data As Byte() = New Byte(numBytes - 1) {}
                        file_data_strm.Read(this_file_data, 0, (CType(numBytes, Integer)))
                        ' The upload keeps the picked file's own name under the docmail folder.
                        Dim dest_file As String = System.IO.Path.Combine(Navigator.Core.Common.Helpers.FolderHelper.ServerLettersDirectory, "docmail\" & ofd.SafeFileName)
                        dms.WriteFile(dest_file, this_file_data)
                    End If
                End Using
            End Using

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingClickToMail.ThreadProc() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub OpenFileDialog1_FileOk(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk


    End Sub


#Region "Wider Scope Variables"
    ''' <summary>
    ''' Items are VM-delimited letter records. ctmList holds letters bound for Click-To-Mail and
    ''' manList those moved to the print queue.
    ''' </summary>
    Public ctmList As New System.Collections.ArrayList
    Public manList As New System.Collections.ArrayList
    Dim optsFormatter As ClickToMailOptionsSelector
#End Region

    Private Sub chk1st_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chk1st.CheckedChanged
        Try
            If chk1st.Checked Then
                ' Unchecking chkStd fires its handler, which does nothing when unchecked, so the
                ' two handlers never loop. Both boxes can still end up unchecked.
                chkStd.Checked = False
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingClickToMail.chk1st_CheckedChanged() - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub chkStd_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkStd.CheckedChanged
        Try
            If chkStd.Checked Then
                chk1st.Checked = False
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingClickToMail.chk1st_CheckedChanged() - Error: " & ex.Message)
        End Try
    End Sub


#Region "Helper Classes"

    ' <-- Classes created to help this interface/cleanup all the code-behind as necessary
    Public Class ClickToMailOptionsSelector
        ''' <summary>
        ''' The selector reads the options from this form each time a property is used.
        ''' </summary>
        Private _optsForm As frmDocMailProperties

        Public Sub New(OptionsForm As frmDocMailProperties)
            _optsForm = OptionsForm
        End Sub

        ''' <summary>
        ''' The selected format of the document being sent to the printer
        ''' </summary>
        Public ReadOnly Property DocumentType As String
            Get
                Dim documentBase As String = _optsForm.DocumentType
                ' "default" maps to A4Letter. This getter has no Try, so an exception from the
                ' form reaches the caller.
                If documentBase = "default" Then
                    documentBase = "A4Letter"
                End If
                Return documentBase
            End Get
        End Property

        ''' <summary>
        ''' Whether to print the document in Black and White/Monochrome
        ''' </summary>
        Public ReadOnly Property IsMonoChrome As Boolean
            Get
                Dim retvalue As Boolean = False
                ' Like most getters here, this returns the default when the form throws.
                Try
                    retvalue = _optsForm.IsMonoChrome
                Catch
                End Try
                Return retvalue
            End Get
        End Property

        ''' <summary>
        ''' Collects the option to print the document as a Duplex (2-Sided page)
        ''' </summary>
        Public ReadOnly Property IsDuplex As Boolean
            Get
                Dim returnValue As Boolean = False
                Try
                    returnValue = _optsForm.IsDuplex
                Catch
                End Try
                Return returnValue
            End Get
        End Property

        ''' <summary>
        ''' The type of delivery required for this document e.g. First or Second Class
        ''' </summary>
        Public ReadOnly Property DeliveryType As String
            Get
                Dim returnValue As String = String.Empty
                Try
                    returnValue = _optsForm.DeliveryType
                Catch
                End Try
                Return returnValue
            End Get
        End Property

        ''' <summary>
        ''' Whether to courier the document to the creators address the template for which was created
        ''' </summary>
        Public ReadOnly Property CourierToSelf As Boolean
            Get
                Dim returnValue As Boolean = False
                Try
                    returnValue = _optsForm.CourierToSelf
                Catch
                End Try
                Return returnValue
            End Get
        End Property

        ''' <summary>
        ''' The date the document should be sent out to Click-To-Mail for printing
        ''' </summary>
        Public ReadOnly Property DespatchDate As Date
            Get
                ' No Try here either, so errors from the form propagate.
                Return _optsForm.DespatchDate
            End Get
        End Property

        ''' <summary>
        ''' Whether to print the document for sending now or hold back for a scheduled date
        ''' </summary>
        Public ReadOnly Property DespatchASAP As Boolean
            Get
                Dim returnValue As Boolean = False
                Try
                    returnValue = _optsForm.DespatchASAP
                Catch
                End Try
                Return returnValue
            End Get
        End Property

        ''' <summary>
        ''' Determines how the Address is addressed (with First name or Full Name)
        ''' </summary>
        Public ReadOnly Property AddressNameFormat As String
            Get
                Dim returnValue As String = String.Empty
                Try
                    returnValue = _optsForm.AddressNameFormat
                    ' "default" is sent as an empty string.
                    If returnValue = "default" Then
                        returnValue = "" 'Default value - the same as using Full Name option
                    End If
                Catch
                End Try
                Return returnValue
            End Get
        End Property

        ''' <summary>
        ''' Any text to be placed before the Name of the recipient
        ''' </summary>
        Public ReadOnly Property AddressNamePrefix As String
            Get
                Dim returnValue As String = String.Empty
                Try
                    returnValue = _optsForm.AddressNamePrefix
                Catch
                End Try
                Return returnValue
            End Get
        End Property


        ''' <summary>
        ''' The Discount code to be applied to the ClickToMail order
        ''' </summary>
        Public ReadOnly Property DiscountCode As String
            Get
                Dim returnValue As String = String.Empty
                Try
                    returnValue = _optsForm.DiscountCode
                Catch
                End Try
                Return returnValue
            End Get
        End Property

        ''' <summary>
        ''' The font specified and sizing information for the address section
        ''' </summary>
        Public ReadOnly Property AddressSectionFont As String
            Get
                Dim returnValue As String = String.Empty
                Try
                    returnValue = _optsForm.AddressSectionFont
                    ' An empty font falls back to Arial 10.
                    If returnValue = "" Then
                        returnValue = "Arial 10" 'Default font for use
                    End If
                Catch
                End Try
                Return returnValue
            End Get
        End Property

        ''' <summary>
        ''' Add our own address to the mailing
        ''' </summary>
        Public ReadOnly Property AddOurAddressToMailing As Boolean
            Get
                Dim returnValue As Boolean = False
                Try
                    returnValue = _optsForm.AddOurAddressToMailing
                Catch
                End Try
                Return returnValue
            End Get
        End Property

        ''' <summary>
        ''' Safe to call twice, because the form reference is cleared after Dispose.
        ''' </summary>
        Public Sub Trash()
            If Not IsNothing(_optsForm) Then
                _optsForm.Dispose()
                _optsForm = Nothing
            End If
        End Sub

    End Class

#End Region

End Class
