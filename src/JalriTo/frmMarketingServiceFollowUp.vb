' Shows the branch's service follow-ups in two grids, today's list and a secondary list, and lets
' staff export, print, merge letters and write their ticks back to the server. Most actions fill
' the shared named record "tmp", pass it to a server program through dms.CallProg or a grid's
' PopulateCallAsync, and then reload both grids through PopulateData. Printing letters first saves
' today's list, then fetches letter rows into the "Letters" record. With the licence, rows of
' certain letter types are moved out to an online mailing run before the rest go to WordMerge. If
' that mailing run fails or is refused, its rows are handed back to the server through CtmReset so
' they show again.
Imports System.IO
Imports System.Web
Imports TalvoTia.frmDmsBase
Imports DorleVo
Imports EvlaTo
Imports DmsObjects
Imports PrideRel
Imports Navigator.Core.Common.Controls
Imports Navigator.Core.Common.Helpers
Imports DevExpress.XtraTab

Public Class frmMarketingServiceFollowUp
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Declared WithEvents so the three handlers at the end receive its progress, error and
    ''' completion events. It is replaced on each mailing run, so the events come from the latest
    ''' instance.
    ''' </summary>
    Private WithEvents _dmsDocMailClass As Mailing
    ''' <summary>
    ''' Progress window for the mailing run. It is kept between runs and made again only if it is
    ''' missing or cannot be shown.
    ''' </summary>
    Private CtmInfoForm As frmCtmInfo

    ''' <summary>
    ''' Exports whichever tab is selected as CSV by running a server program into the hidden
    ''' rptExport grid, not from the rows on screen. Both branches put the branch in field 1, "1" in
    ''' field 2 and the staff number in field 4. Only the secondary branch also sets field 3.
    ''' </summary>
    Private Async Sub mnuExport_Click(sender As Object, e As EventArgs) Handles mnuExport.Click

        Try
            If TabControl1.SelectedTabPage Is tabSecondaryFollowUp Then
                dms.CreateRecordOnly("Letters")
                dms.CreateRecordOnly("tmp")
                dms.set_data("tmp", 1, 0, 0, dmsuser.BranchNo)
                dms.set_data("tmp", 2, 0, 0, "1")
                dms.set_data("tmp", 3, 0, 0, "1")
                dms.set_data("tmp", 4, 0, 0, dmsuser.StaffNo)

                ' The Await makes sure rptExport is filled before ExportCsv writes it. Because
                ' this is an Async Sub, errors thrown after the await still land in the Catch
                ' below.
                Await rptExport.PopulateCallAsync("WIN.LIST.SERVICE.SECONDARY.FOLLOW.UP", dms.get_record("tmp"), False)
                rptExport.ExportCsv()
            Else
                dms.CreateRecordOnly("Letters")
                dms.CreateRecordOnly("tmp")
                dms.set_data("tmp", 1, 0, 0, dmsuser.BranchNo)
                dms.set_data("tmp", 2, 0, 0, "1")
                dms.set_data("tmp", 4, 0, 0, dmsuser.StaffNo)

                ' The non-secondary export uses the same print program that PrintLetters calls, so
                ' it exports letter rows, not the grid's own list program.
                Await rptExport.PopulateCallAsync("WIN.PRINT.SERVICE.FOLLOW.UP", dms.get_record("tmp"), False)
                rptExport.ExportCsv()
            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingServiceFollowUp.mnuExport_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub mnuExit_Click(sender As Object, e As EventArgs) Handles mnuExit.Click

        Try
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingServiceFollowUp.mnuExit_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Dispatches on the button's Tag text. A tag that matches no case does nothing. Each action
    ''' logs its own errors, so this Catch only sees failures in the dispatch itself.
    ''' </summary>
    Private Sub ToolBar1_ButtonClick(sender As Object, e As ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick

        Try
            Select Case e.Button.Tag
                Case "0"
                    PrintLetters()
                Case "1"
                    ClearSecondary()
                Case "2"
                    PrintReport()
                Case "3"
                    ShowConfiguration()
                Case "4"
                    CsiReport()
                Case "5"
                    CrmStreams()
                ' Saves today's ticks and then the secondary ticks before closing. Each update
                ' rebuilds "tmp" from scratch, so neither one sees the other's data.
                Case "99"
                    UpdateServiceList()
                    UpdateSecondServiceList()
                    Me.Close()
            End Select

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingServiceFollowUp.ToolBar1_ButtonClick - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub CrmStreams()
    End Sub

    ''' <summary>
    ''' Saves today's ticks, fetches the letter rows, moves any mailing rows out when licensed,
    ''' merges the rest, and reloads the grids.
    ''' </summary>
    Private Sub PrintLetters()

        Try
            ' Runs first so the print program works from the ticks the user has just made in the
            ' grid.
            UpdateServiceList()

            ' PopulateData is an Async Sub and is not awaited. It returns at its first Await, so
            ' the steps below run while the grid reload is still pending.
            PopulateData()

            dms.CreateRecordOnly("Letters")
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, dmsuser.BranchNo)
            dms.set_data("tmp", 4, 0, 0, dmsuser.StaffNo)

            ' The whole reply becomes the "Letters" record, and every later step reads it from
            ' there.
            dms.set_record("Letters", dms.CallProg("WIN.PRINT.SERVICE.FOLLOW.UP", dms.get_record("tmp")))

            ' A first field of "0" is treated as a server failure, with the message in field 2.
            ' Nothing is merged in that case.
            If dms.get_data("Letters", 1, 0, 0) = "0" Then
                clsDmsData.DmsMsgbox("Error : " & dms.get_data("Letters", 2, 0, 0), MsgBoxStyle.Exclamation, "Print Service Letters")
                Exit Sub
            End If

            Dim WordMergeLetters As WordMerge

            'DMS35-414 DocMail
            If dms.hasLicence("DocMail") Then
                Dim LettersRecord As DynamicArray = dms.get_record("Letters")
                ProcessClickToMail(LettersRecord)
                dms.set_record("Letters", LettersRecord)
            End If

            Dim Letters() As String = dms.get_record("Letters").StringVal.Split(clsDmsData.AM)

            WordMergeLetters = New WordMerge
            ' The diagnostic window is attached only when the user object has one.
            If DmsObjects.User.Diag IsNot Nothing Then
                WordMergeLetters.DiagnosticWindow = DmsObjects.User.Diag
            End If
            WordMergeLetters.PrintLetters(dms.get_record("Letters"))
            WordMergeLetters = Nothing

            PopulateData()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingServiceFollowUp.PrintLetters - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Asks WIN.DOCMAIL.FOLLOWUP.INIT for three branch flags and then makes three passes over the
    ''' letter rows. Each row is split on VM, and value index 12 holds the letter type. The field 1
    ''' flag governs rows typed "service". The flag in field 2, held in ServiceLetters, governs
    ''' "MOT" rows. The flag in field 3, held in MOTLetters, governs "service &amp; MOT" rows.
    ''' Matching is exact and case-sensitive. Each non-empty group goes to SendViaClickToMail under
    ''' its own label.
    ''' </summary>
    Private Sub ProcessClickToMail(ByRef ServerData As DynamicArray)
        Try
            Dim ServiceLetters As Boolean = False
            Dim MOTLetters As Boolean = False

            Dim ServiceMailList As New Collection
            Dim MOTMailList As New Collection
            Dim ServiceAndMOTMailList As New Collection

            dms.CreateRecordOnly("Ctm")
            dms.CreateRecordOnly("CtmPars")
            dms.set_data("Ctm", 1, 0, 0, dmsuser.BranchNo)
            dms.set_record("CtmPars", dms.CallProg("WIN.DOCMAIL.FOLLOWUP.INIT", dms.get_record("Ctm")))

            Dim MakeAvailable As Boolean = dms.get_data("CtmPars", 1, 0, 0) = "1"
            ServiceLetters = dms.get_data("CtmPars", 2, 0, 0) = "1"
            MOTLetters = dms.get_data("CtmPars", 3, 0, 0) = "1"

            ' Counts the AM-separated rows. The count is taken again before each pass because the
            ' deletions shrink the array.
            Dim Count As Integer = ServerData.DCount(clsDmsData.AM)
            Dim x As Integer
            Dim dat() As String

            If MakeAvailable Then
                ' Walks from the last row to the first so that Delete(x) only shifts rows already
                ' visited. For example, with types service, MOT, other, service in rows 1 to 4,
                ' rows 4 and 1 are removed in that order, so the collection holds them in reverse
                ' server order.
                For x = Count To 1 Step -1
                    dat = ServerData.Extract(x).Split(clsDmsData.VM)
                    ' A row with fewer than 13 values throws here. The Catch then reports the
                    ' error, but rows already deleted stay out of ServerData.
                    If dat(12) = "service" Then
                        ServerData.Delete(x)
                        ServiceMailList.Add(dat)
                    End If
                Next x

                If ServiceMailList.Count > 0 Then
                    SendViaClickToMail(ServiceMailList, "Service")
                End If
            End If

            Count = ServerData.DCount(clsDmsData.AM)
            If ServiceLetters Then
                For x = Count To 1 Step -1
                    dat = ServerData.Extract(x).Split(clsDmsData.VM)
                    If dat(12) = "MOT" Then
                        ServerData.Delete(x)
                        MOTMailList.Add(dat)
                    End If
                Next x

                If MOTMailList.Count > 0 Then
                    SendViaClickToMail(MOTMailList, "MOT")
                End If
            End If

            Count = ServerData.DCount(clsDmsData.AM)
            If MOTLetters Then
                For x = Count To 1 Step -1
                    dat = ServerData.Extract(x).Split(clsDmsData.VM)
                    If dat(12) = "service & MOT" Then
                        ServerData.Delete(x)
                        ServiceAndMOTMailList.Add(dat)
                    End If
                Next x

                If ServiceAndMOTMailList.Count > 0 Then
                    SendViaClickToMail(ServiceAndMOTMailList, "Service & MOT")
                End If
            End If

        Catch ex As Exception
            ' Any failure is shown to the user and logged. The caller still writes back whatever
            ' ServerData holds at that point.
            clsDmsData.DmsMsgbox("Error: " & ex.Message, MsgBoxStyle.Critical, "Navigator Click-to-Mail")
            WriteDiagnostics("JalriTo.frmMarketingServiceFollowUp.ProcessClickToMail - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Builds a CSV mailing list from the diverted rows, checks the account balance against a price
    ''' estimate, then uploads the template and the list. MailingDone becomes True only after the
    ''' list upload succeeds. Every other outcome, including exceptions, hands the rows back through
    ''' CtmReset and reloads the grids.
    ''' </summary>
    Private Sub SendViaClickToMail(ByVal MailData As Collection, ByVal TypeOfLetter As String)

        Dim MailingDone As Boolean = False
        Try
            Dim NoOfCustomersFound As Integer = MailData.Count
            Dim ClickToMailTemplate As String = String.Empty
            Dim sb As New System.Text.StringBuilder
            Dim dat() As String
            Dim CustomerData As String
            Dim c As Integer

            '------------------------------------------------------
            ' AM33 Display information panel
            '------------------------------------------------------
            Dim CtmBalance As Double = 0.0
            Dim Costings As Double = 0.0
            _dmsDocMailClass = New Mailing()
            ' If Show fails, for example because the user closed and disposed the earlier window,
            ' a fresh window is made and shown.
            Try
                If CtmInfoForm Is Nothing Then
                    CtmInfoForm = New frmCtmInfo
                End If
                CtmInfoForm.Show()
            Catch
                CtmInfoForm = New frmCtmInfo
                CtmInfoForm.Show()
            End Try

            ClickToMailInfo("Building mailing list for " & TypeOfLetter & " letters...")

            ' While the CSV is built, the bar advances one step per customer row.
            CtmInfoForm.ProgressBar1.Value = 0
            CtmInfoForm.ProgressBar1.Maximum = NoOfCustomersFound

            ''Add Column Headings
            sb.Append("Fullname,Title,FirstName,Surname,Address 1,Address 2,Address 3,Address 4,Address 5,VehicleReg,VehicleMake,VehicleModel,Felicitation,Salutation")
            ' Collection indexes start at 1. Each item is the String array stored by
            ' ProcessClickToMail.
            For c = 1 To NoOfCustomersFound
                dat = DirectCast(MailData.Item(c), String())
                If c = 1 Then
                    ' The template file name comes only from the first row's value index 13, so
                    ' every row in the group uses that template.
                    ClickToMailTemplate = Path.GetFileName(dat(13))
                End If
                ' Value order follows the header: 0, 50, 51, 52 for the name parts, 1 to 5 for the
                ' address, then 9, 7, 8 as reg, make, model, and 10, 11. Values holding a comma,
                ' quote or line break are quoted.
                CustomerData = vbNewLine & CsvField(dat(0)) & "," & CsvField(dat(50)) & "," & CsvField(dat(51)) & "," & CsvField(dat(52)) & "," & CsvField(dat(1)) & "," &
                               CsvField(dat(2)) & "," & CsvField(dat(3)) & "," & CsvField(dat(4)) & "," & CsvField(dat(5)) & "," & CsvField(dat(9)) & "," & CsvField(dat(7)) &
                               "," & CsvField(dat(8)) & "," & CsvField(dat(10)) & "," & CsvField(dat(11))

                sb.Append(CustomerData)
                CtmInfoForm.ProgressBar1.Value += 1
            Next

            ''Get the current options
            Dim clickToMailOptions As New MailingOptions()

            ' The template file is looked up by name in the docmail subfolder of the server
            ' letters directory.
            Dim clickToMailTemplateSummary As New Template(Path.Combine(FolderHelper.ServerLettersDirectory, "docmail\" & ClickToMailTemplate), True)
            Dim SavedDocOptions As New SavedDocumentOptions(clickToMailTemplateSummary.Filename)
            ' The saved settings for that template supply the font, format, colour, duplex and
            ' password values copied below.
            SavedDocOptions.ReadFromServer()

            ' These options are fixed for every run: live mode, full-name addressing with no
            ' prefix, first-class delivery, no ASAP despatch, C4 minimum envelope and top-up
            ' payment.
            clickToMailOptions.ServiceMode = EvlaTo.DocMailParameters.ServiceMode.Live
            clickToMailOptions.AddressNameFormat = EvlaTo.DocMailParameters.AddressNameFormats.FULLNAME

            clickToMailOptions.AddressNamePrefix = ""
            clickToMailOptions.DeliverToMe = False
            clickToMailOptions.DeliveryType = EvlaTo.DocMailParameters.DeliveryTypes.First


            clickToMailOptions.DespatchASAP = False
            clickToMailOptions.DiscountCode = ""
            clickToMailOptions.MinEnvelopeSize = EvlaTo.DocMailParameters.EnvelopeSizes.C4
            clickToMailOptions.PaymentMethod = EvlaTo.DocMailParameters.PaymentMethods.TopUp
            ''Take the template characteristics
            With clickToMailTemplateSummary
                .AddressFont = SavedDocOptions.FontCode
                .AddressFontSize = SavedDocOptions.FontSize
                .docFormat = SavedDocOptions.DocFormat
                .EncryptionPassword = SavedDocOptions.EncryptionPassword
                .Format = SavedDocOptions.TemplateFormat
                .IncludeAddressPanel = True
                .IsColour = SavedDocOptions.isColour
                .IsDuplex = SavedDocOptions.isDuplex
                .ProtectionPassword = SavedDocOptions.ProtectionPassword

                clickToMailOptions.Duplex = .IsDuplex
                clickToMailOptions.Monochrome = Not .IsColour
                clickToMailOptions.DocumentFormat = .docFormat
                clickToMailOptions.FontCode = .FontCodeNo(.AddressFont)
                clickToMailOptions.FontSize = .AddressFontSize
            End With


            ''Create the csv file and populate with data
            Dim MailListPath As String = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, $"{DateTime.Now.ToOADate()}{TypeOfLetter}.csv")

            ' The writer is flushed and closed before the upload, so the list file is complete
            ' when MailingList reads it.
            Dim outfile As New StreamWriter(New FileStream(MailListPath, FileMode.OpenOrCreate, FileAccess.Write))

            outfile.Write(sb.ToString())

            outfile.Flush()

            outfile.Close()

            CtmInfoForm.ProgressBar1.Value = 0

            ClickToMailInfo("Uploading mailing list and template...")

            Dim MailingStage01 As MailingList
            MailingStage01 = New MailingList(MailListPath,
                                            EvlaTo.DocMailParameters.MailingListFormats.CSV, False)
            _dmsDocMailClass = New Mailing
            ' There are five upload stages: balance, estimate, template, list and the final step.
            ' Each one adds one step to the bar.
            CtmInfoForm.ProgressBar1.Maximum = 5

            With _dmsDocMailClass
                ' Each stage runs only if the one before it succeeded. A False at any level falls
                ' through to the MailingDone check below.
                If .CreateNew(clickToMailOptions, "FollowUp", "Navigator service follow up letters") = True Then
                    ClickToMailInfo("Checking Click-to-Mail account balance...")

                    CtmBalance = _dmsDocMailClass.GetBalance
                    CtmInfoForm.ProgressBar1.Value += 1
                    ' The estimate covers every customer in the group and uses the VAT-inclusive
                    ' price. For example, an estimate of 30.00 against a balance of 25.00 is
                    ' refused. An estimate equal to the balance goes ahead, because only a
                    ' strictly greater cost stops the run.
                    Costings = _dmsDocMailClass.PriceEstimate(NoOfCustomersFound, SavedDocOptions, 1, "Standard").PrinceIncVAT
                    CtmInfoForm.ProgressBar1.Value += 1
                    If Costings > CtmBalance Then
                        ClickToMailInfo("Estimated cost is £" & FormatNumber(Costings, 2) _
                            & " and you have insufficient credit of £" & FormatNumber(CtmBalance, 2))
                        CtmReset(MailData)
                        CtmInfoForm.ProgressBar1.Value = 0
                        PopulateData()
                        ' Leaves the Try block entirely, skipping the MailingDone check below, so
                        ' the reset just done is not repeated.
                        Exit Try
                    Else

                        ClickToMailInfo("Estimated cost is £" & FormatNumber(Costings, 2) _
                        & " and you have enough credit of £" & FormatNumber(CtmBalance, 2) _
                        & " to proceed")


                        If .AddTemplate(clickToMailTemplateSummary, 1) = True Then
                            CtmInfoForm.ProgressBar1.Value += 1
                            ClickToMailInfo("Template: " & ClickToMailTemplate & " uploaded")

                            ' Only this success marks the mailing as done. After that, the rows
                            ' are no longer handed back to the server on failure.
                            If .AddMailingList(MailingStage01) Then
                                MailingDone = True
                                CtmInfoForm.ProgressBar1.Value += 1
                                ClickToMailInfo("Mailing list for " & TypeOfLetter & " uploaded")

                                CtmInfoForm.ProgressBar1.Value += 1
                                ClickToMailInfo("Test Mode, not sending to Click-to-Mail")
                            End If
                        End If
                    End If
                End If
            End With
            ' Reached when CreateNew, AddTemplate or AddMailingList returns False. The rows are
            ' given back so they appear in the list again.
            If Not MailingDone Then
                CtmReset(MailData)
                PopulateData()
            End If
            CtmInfoForm.ProgressBar1.Value = 0
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingServiceFollowUp.SendViaClickToMail - Error: " & ex.Message, Nothing)
            ' The reset is skipped once the list has been uploaded, so rows that are already
            ' mailed are not returned to the list.
            If Not MailingDone Then
                CtmReset(MailData)
                PopulateData()
            End If
            clsDmsData.DmsMsgbox("Error: " & ex.Message, MsgBoxStyle.Critical, "Navigator Click-to-Mail")
        End Try

    End Sub

    ''' <summary>
    ''' Sends WIN.DOCMAIL.FOLLOW.UP.RESET the branch in field 1 and one pair of values per row.
    ''' Field 2 holds the registration from index 9, and field 3 holds a type code: 1 for service, 2
    ''' for MOT, 3 for service &amp; MOT, and 0 otherwise. For example, rows with regs A then B
    ''' typed MOT then service send field 2 as A,B and field 3 as 2,1.
    ''' </summary>
    Private Sub CtmReset(ByVal MailData As Collection)

        Try
            Dim ReqNo As Integer

            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, dmsuser.BranchNo)

            For ReqNo = 1 To MailData.Count
                ' Items come out of the Collection as Object, so the index and the Select below
                ' are late-bound on the stored String array.
                dms.set_data("tmp", 2, ReqNo, 0, MailData.Item(ReqNo)(9))
                Select Case MailData.Item(ReqNo)(12)
                    Case "service"
                        dms.set_data("tmp", 3, ReqNo, 0, "1")
                    Case "MOT"
                        dms.set_data("tmp", 3, ReqNo, 0, "2")
                    Case "service & MOT"
                        dms.set_data("tmp", 3, ReqNo, 0, "3")
                    Case Else
                        dms.set_data("tmp", 3, ReqNo, 0, "0")
                End Select
            Next
            dms.CallProg("WIN.DOCMAIL.FOLLOW.UP.RESET", dms.get_record("tmp"))
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingServiceFollowUp.CtmReset - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Adds a "&gt; " prefix to each message and starts a new line only when the box already has
    ''' text, so the first line has no blank line above it. If the window is missing, the error is
    ''' only logged.
    ''' </summary>
    Private Sub ClickToMailInfo(Message As String)
        Try
            Message = "> " & Message
            If CtmInfoForm.txtCtmInfo.Text.Length > 0 Then Message = vbNewLine & Message
            CtmInfoForm.txtCtmInfo.AppendText(Message)
            CtmInfoForm.txtCtmInfo.SelectionLength = CtmInfoForm.txtCtmInfo.Text.Length
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingServiceFollowUp.ClickToMailInfo - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Loads both grids when the form opens.
    ''' </summary>
    Private Sub frmMarketingServiceFollowUp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            PopulateData()

            LoadStreams()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingServiceFollowUp.frmMarketingServiceFollowUp_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub LoadStreams()
    End Sub

    ''' <summary>
    ''' Column 0 of the clicked row is passed as the customer key to display.
    ''' </summary>
    Private Sub rptFollowUpList_RowSelected(RowNo As Integer) Handles rptFollowUpList.RowSelected

        Try
            ''Display follow up customer
            Dim Cust = New Customer
            Cust.DisplayCustomer(rptFollowUpList.Item(RowNo, 0), False, "")

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingServiceFollowUp.rptFollowUpList_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub rptSecondary_RowSelected(RowNo As Integer) Handles rptSecondary.RowSelected
        Try
            ''Display follow up customer
            Dim Cust = New Customer
            Cust.DisplayCustomer(rptSecondary.Item(RowNo, 0), False, "")

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingServiceFollowUp.rptSecondary_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Gathers today's follow-ups whose column 8 is False into "tmp". Field 1 value n gets column 0
    ''' and field 2 value n gets column 4, with the branch and staff number in fields 3 and 4. The
    ''' program is still called when no rows qualify.
    ''' </summary>
    Private Sub UpdateServiceList()

        Dim ReqNo As Integer
        Try

            dms.CreateRecordOnly("tmp")

            Dim tblView As DataView = rptFollowUpList.DataSource

            ' DataSource must be a DataView. Otherwise the cast fails and nothing is sent.
            For Each Row As DataRow In tblView.Table.Rows
                Try
                    If Row.Item(8) = False Then 'Todays follow ups

                        ' The next value number comes from the count already in field 1, which
                        ' keeps each row's two values paired at the same position.
                        ReqNo = dms.get_Dcount("tmp", 1, 0) + 1
                        dms.set_data("tmp", 1, ReqNo, 0, Row.Item(0))
                        dms.set_data("tmp", 2, ReqNo, 0, CType(Row.Item(4), String))
                    End If
                Catch

                End Try
            Next


            dms.set_data("tmp", 3, 0, 0, dmsuser.BranchNo)
            dms.set_data("tmp", 4, 0, 0, dmsuser.StaffNo)

            dms.CallProg("WIN.SERVICE.FOLLOW.UP.UPDATE", dms.get_record("tmp"))

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingServiceFollowUp.UpdateServiceList - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Same layout as UpdateServiceList, but for the secondary grid. It selects rows whose column 9
    ''' is True, which is the column ClearSecondary ticks.
    ''' </summary>
    Private Sub UpdateSecondServiceList()

        Dim ReqNo As Integer
        Try
            dms.CreateRecordOnly("tmp")

            Dim tblView As DataView = rptSecondary.DataSource

            For Each Row As DataRow In tblView.Table.Rows
                Try
                    If Row.Item(9) = True Then 'Secondary follow ups
                        ReqNo = dms.get_Dcount("tmp", 1, 0) + 1
                        dms.set_data("tmp", 1, ReqNo, 0, CType(Row.Item(0), String))
                        dms.set_data("tmp", 2, ReqNo, 0, CType(Row.Item(4), String))
                    End If

                Catch

                End Try
            Next

            dms.set_data("tmp", 3, 0, 0, dmsuser.BranchNo)
            dms.set_data("tmp", 4, 0, 0, dmsuser.StaffNo)

            dms.CallProg("WIN.SERVICE.SECOND.FOLLOW.UP.UPDATE", dms.get_record("tmp"))

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingServiceFollowUp.UpdateSecondServiceList - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Only ticks column 9 on every secondary row in the grid. Nothing reaches the server until
    ''' UpdateSecondServiceList runs, through toolbar tag "99".
    ''' </summary>
    Private Sub ClearSecondary()

        Try
            If clsDmsData.DmsMsgbox("Process and Clear Secondary Follow Up List?", MsgBoxStyle.YesNo, "Service Follow Up") = MsgBoxResult.Yes Then
                Dim tblView As DataView = rptSecondary.DataSource

                For Each Row As DataRow In tblView.Table.Rows
                    Row.Item(9) = True
                Next
            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingServiceFollowUp.ClearSecondary - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Sets the heading on the grid for the selected tab, then prints that grid.
    ''' </summary>
    Private Sub PrintReport()

        Try
            Dim rptPrint As DmsReport

            If TabControl1.SelectedTabPage Is tabSecondaryFollowUp Then
                rptPrint = rptSecondary
                rptPrint.Heading = "Secondary Follow Up List"
            Else
                rptPrint = rptFollowUpList
                rptPrint.Heading = "Service Follow Up List"
            End If
            rptPrint.Print("")

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingServiceFollowUp.PrintReport - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the settings dialog modally and disposes it once it closes.
    ''' </summary>
    Private Sub ShowConfiguration()
        Try
            Dim ServiceFollowUpConfig As frmServiceFollowUpConfig
            ServiceFollowUpConfig = New frmServiceFollowUpConfig
            ServiceFollowUpConfig.ShowDialog()
            ServiceFollowUpConfig.Dispose()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingServiceFollowUp.ShowConfiguration - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Asks the server to reset the branch's follow-up selection, then reloads both grids.
    ''' </summary>
    Private Sub mnuReselect_Click(sender As Object, e As EventArgs) Handles mnuReselect.Click

        Try
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, dmsuser.BranchNo)
            dms.CallProg("WIN.SERVICE.FOLLOW.UP.RESET", dms.get_record("tmp"))

            PopulateData()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingServiceFollowUp.mnuReselect_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Fills both grids from the same "tmp" record, which holds only the branch. Totals are set on
    ''' columns 6 to 12. Only column 7 of today's grid and column 9 of the secondary grid are made
    ''' editable. Callers do not await this method, so it returns to them at the first Await, and
    ''' later errors are still caught here.
    ''' </summary>
    Private Async Sub PopulateData()

        Try
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, dmsuser.BranchNo)
            rptFollowUpList.TotalCols = {6, 7, 8, 9, 10, 11, 12}

            Await rptFollowUpList.PopulateCallAsync("WIN.LIST.SERVICE.FOLLOW.UP", dms.get_record("tmp"), False)

            rptFollowUpList.EditColumn(1, False)
            rptFollowUpList.EditColumn(2, False)
            rptFollowUpList.EditColumn(3, False)
            rptFollowUpList.EditColumn(4, False)
            rptFollowUpList.EditColumn(5, False)
            rptFollowUpList.EditColumn(6, False)
            rptFollowUpList.EditColumn(7, True)
            rptFollowUpList.EditColumn(9, False)
            rptFollowUpList.EditColumn(10, False)
            rptFollowUpList.EditColumn(11, False)
            rptFollowUpList.EditColumn(12, False)

            ' Runs after the first grid has finished loading. It reads "tmp" again rather than
            ' reusing the record passed to the first call.
            Await rptSecondary.PopulateCallAsync("WIN.LIST.SERVICE.SECONDARY.FOLLOW.UP", dms.get_record("tmp"), False)
            rptSecondary.EditColumn(1, False)
            rptSecondary.EditColumn(2, False)
            rptSecondary.EditColumn(3, False)
            rptSecondary.EditColumn(4, False)
            rptSecondary.EditColumn(5, False)
            rptSecondary.EditColumn(6, False)
            rptSecondary.EditColumn(7, False)
            rptSecondary.EditColumn(9, True)
            rptSecondary.EditColumn(10, False)
            rptSecondary.EditColumn(11, False)
            rptSecondary.EditColumn(12, False)
            rptSecondary.EditColumn(13, False)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingServiceFollowUp.PopulateData - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Opens the report form modally and disposes it afterwards.
    ''' </summary>
    Private Sub CsiReport()

        Try
            Dim CSIReport As New frmCsiReport
            CSIReport.ShowDialog()
            CSIReport.Dispose()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingServiceFollowUp.CsiReport - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Mailing error events are written to the progress window, the same way as normal messages.
    ''' </summary>
    Private Sub _dmsDocMailClass_Process_Error(Message As String) Handles _dmsDocMailClass.Process_Error
        Try
            ClickToMailInfo(Message)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingServiceFollowUp._dmsDocMailClass_Process_Error - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub _dmsDocMailClass_Process_Message(Message As String, TimeStamp As Date) Handles _dmsDocMailClass.Process_Message
        Try
            ClickToMailInfo(Message)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingServiceFollowUp._dmsDocMailClass_Process_Message - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Logs completion, then blocks whichever thread raised the event for one second.
    ''' </summary>
    Private Sub _dmsDocMailClass_ProcessMailAsync_Completed() Handles _dmsDocMailClass.ProcessMailAsync_Completed
        Try
            ClickToMailInfo("Process Completed!")
            System.Threading.Thread.Sleep(1000)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMarketingServiceFollowUp._dmsDocMailClass_ProcessMailAsync_Completed - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmMarketingServiceFollowUp_MouseUp(sender As Object, e As MouseEventArgs) Handles MyBase.MouseUp

    End Sub
End Class
