' Builds and submits a batch of postal letters through a Mailing object, fills the form's report
' tables from server programs, imports a CSV file, and opens modal child forms for overviews,
' blacklists and item details. Most methods follow one pattern: fill a named Dms record attribute
' by attribute, pass it to a WIN.* program through CallProg or a table's PopulateCallAsync, then
' read the returned record back by attribute, value and subvalue positions. Handlers share form
' state. _mimetoClass holds the loaded items, and _currentRowSelected is a 1-based grid row mapped
' to the 0-based DataItem index. _ovRowNo holds the chosen overview row, and _ctmInfoForm and
' CtmInfo report progress during the letter run.
Imports System.IO
Imports TalvoTia.frmDmsBase
Imports DorleVo
Imports EvlaTo
Imports Navigator.Core.Common.Helpers

Partial Public Class frmAftersalesContactMangagement
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Runs the whole letter submission in a fixed order: look up the template name, read the
    ''' parameters, write the CSV, create the mailing, compare the balance with the estimate, upload
    ''' the template and then the list, process, and mark the items printed. Any exception on the
    ''' way ends the run with a critical message box.
    ''' </summary>
    Private Sub SendViaClickToMail(MailData As Collection, TypeOfLetter As String)
        ' MailCount sets the row loop, the first progress maximum and the quantity passed to
        ' PriceEstimate.
        Dim MailCount As Integer = MailData.Count
        Dim MailTemplate As String = String.Empty
        Dim MailString As New System.Text.StringBuilder
        Dim MsgData() As String = Nothing
        Dim MsgString As String

        Dim CPercent As Double
        Dim CtmAcc As Double = 0
        Dim CtmEstimate As Double = 0
        ' The 0.001 start value is always replaced, either by attribute 9 of the parameter record
        ' or by 100, before it is passed to ProcessMailAsync.
        Dim MaxCtm As Double = 0.001

        Try
            Dms.CreateRecordOnly("targs")
            Dms.CreateRecordOnly("fnames")
            ' The branch number in attribute 1 of targs drives WIN.DOCMAIL.GET.LETTERNAME. In the
            ' returned fnames record, attribute 1 holds the letter names and attribute 2 holds the
            ' template file name at the same value position.
            Dms.set_data("targs", 1, 0, 0, CStr(dmsuser.BranchNo))

            Dms.set_record("fnames", Dms.CallProg("WIN.DOCMAIL.GET.LETTERNAME", Dms.get_record("targs"))) ' Populates the field data for the whole record
            _dmsDocMailClass = New Mailing
            Dim i As Integer

            Dms.CreateRecordOnly("dmpars")
            Dms.CreateRecordOnly("dummy")
            Dms.set_data("dummy", 1, 0, 0, "dum")
            ' WIN.DOCMAIL.PARAMS is given only a placeholder argument record; of its result, only
            ' attribute 9 is used here.
            Dms.set_record("dmpars", Dms.CallProg("WIN.DOCMAIL.PARAMS", Dms.get_record("dummy")))

            Try
                ' If attribute 9 is not a parseable number, Double.Parse throws and the ceiling
                ' falls back to 100.
                MaxCtm = Double.Parse(Dms.get_data("dmpars", 9, 0, 0))
            Catch ex As Exception
                MaxCtm = 100
            End Try


            Try
                ' An existing info form is reused; if the check itself throws, the Catch builds a
                ' new one so that the progress calls below have a form to use.
                If _ctmInfoForm Is Nothing Then
                    _ctmInfoForm = New frmCtmInfo
                End If
            Catch
                _ctmInfoForm = New frmCtmInfo
            End Try
            CtmInfo("Building mailing list for " & TypeOfLetter & " letters...")
            _ctmInfoForm.ProgressBar1.Value = 0
            ' With the maximum equal to the item count, each row adds one step and the last row
            ' fills the bar.
            _ctmInfoForm.ProgressBar1.Maximum = MailCount

            ' Each data row begins with vbCrLf, so the header is the first line and the file ends
            ' without a trailing line break.
            MailString.Append("Fullname,Title,FirstName,Surname,Address 1,Address 2,Address 3,Address 4,Address 5,VehicleReg,VehicleMake,VehicleModel,Felicitation,Salutation,RegDate,ServiceDate,MOTDate")


            ' MailData is a Collection, so its items run from 1 to Count, and each one must cast
            ' to a String array.
            For i = 1 To MailCount
                MsgData = CType(MailData.Item(i), String())
                ' The template is chosen from the first row only. Index 12 is compared
                ' case-insensitively with each value of fnames attribute 1, and a later match
                ' overwrites an earlier one. For example, "service" matching "SERVICE" at value 3
                ' takes the file name from attribute 2, value 3.
                If i = 1 Then ' We need to find the template record index
                    For n As Integer = 1 To Dms.Dcount("fnames", 1)
                        ' I need to get the field name sorted to use later to identify the template index.
                        If MsgData(12).ToUpper = Dms.get_data("fnames", 1, n, 0).ToUpper Then MailTemplate = Dms.get_data("fnames", 2, n, 0)
                    Next
                End If
                ' The column order here must match the header built above, 17 columns in the same
                ' order. Each MsgData must hold at least 54 entries, since index 53 is read after
                ' the loop. A value containing a comma, quote or line break is quoted so the later
                ' columns stay in place.
                MsgString = vbCrLf & CsvField(MsgData(0)) & "," & CsvField(MsgData(50)) & "," & CsvField(MsgData(51)) & "," & CsvField(MsgData(52)) & "," & CsvField(MsgData(1)) & "," & CsvField(MsgData(2)) & "," & CsvField(MsgData(3)) & "," & CsvField(MsgData(4)) & "," & CsvField(MsgData(5)) & "," & CsvField(MsgData(9)) & "," & CsvField(MsgData(7)) & "," & CsvField(MsgData(8)) & "," & CsvField(MsgData(10)) & "," & CsvField(MsgData(11)) & "," & CsvField(MsgData(33)) & "," & CsvField(MsgData(35)) & "," & CsvField(MsgData(36))
                MailString.Append(MsgString)
                _ctmInfoForm.ProgressBar1.Value += 1
            Next

            ' Below is used to send Letters at the moment. We will need to factor in the use of Emails going forward.

            Dim LetterOpts As MailingOptions = New MailingOptions
            ' The template path is ServerLettersDirectory\docmail\<MailTemplate>, and its Filename
            ' also keys the saved document settings read next.
            Dim fsTemplFile As New Template(IO.Path.Combine(FolderHelper.ServerLettersDirectory, String.Format("docmail\{0}", MailTemplate)), True)
            Dim NewDsmDoc As SavedDocumentOptions = New SavedDocumentOptions(fsTemplFile.Filename)

            ' ReadFromServer must run before the With blocks, because the font, format, colour,
            ' duplex and password values copied into the template come from it.
            NewDsmDoc.ReadFromServer()
            With LetterOpts
                ' These options are fixed for every run: live mode, first-class delivery, C6
                ' minimum envelope, top-up payment, no ASAP despatch and no copy to the sender.
                .ServiceMode = EvlaTo.DocMailParameters.ServiceMode.Live
                .AddressNameFormat = EvlaTo.DocMailParameters.AddressNameFormats.FirstnameSurname
                .AddressNamePrefix = ""
                .DeliverToMe = False
                .DeliveryType = EvlaTo.DocMailParameters.DeliveryTypes.First
                .DespatchASAP = False
                .DiscountCode = ""
                .MinEnvelopeSize = EvlaTo.DocMailParameters.EnvelopeSizes.C6
                .PaymentMethod = EvlaTo.DocMailParameters.PaymentMethods.TopUp
            End With
            With fsTemplFile
                .AddressFont = NewDsmDoc.FontCode
                .AddressFontSize = NewDsmDoc.FontSize
                .docFormat = CType(NewDsmDoc.DocFormat, EvlaTo.DocMailParameters.DocumentFormat)
                .EncryptionPassword = NewDsmDoc.EncryptionPassword
                .Format = CType(NewDsmDoc.TemplateFormat, EvlaTo.DocMailParameters.TemplateFormat)
                .IncludeAddressPanel = True
                .IsColour = NewDsmDoc.isColour
                .IsDuplex = NewDsmDoc.isDuplex
                .ProtectionPassword = NewDsmDoc.ProtectionPassword
                ' The letter options are derived from the template after its fields are set. For
                ' example, a colour document gives IsColour True and so Monochrome False, and
                ' FontCodeNo turns the address font into the numeric code.
                LetterOpts.Duplex = (.IsDuplex)
                LetterOpts.Monochrome = (Not .IsColour)
                LetterOpts.DocumentFormat = .docFormat
                LetterOpts.FontCode = .FontCodeNo(.AddressFont)
                LetterOpts.FontSize = .AddressFontSize
            End With

            ' Prepare the data file that must be uploaded
            ' fsDataFile name must be unique

            Dim fsDataFileName As String = Date.Now.ToOADate & TypeOfLetter & ".csv"
            Dim dataLocation As String = "c:\dms\"

            ' The file is written in one call, and Flush and Close run before MailingList opens
            ' the same path.
            Dim fsDataFile As New IO.StreamWriter(New IO.FileStream(dataLocation & fsDataFileName, IO.FileMode.OpenOrCreate, IO.FileAccess.Write))
            fsDataFile.Write(MailString.ToString)
            fsDataFile.Flush()
            fsDataFile.Close()

            _ctmInfoForm.ProgressBar1.Value = 0
            CtmInfo("Uploading mailing list and template...")
            ' The MailingList refers to the file just written and declares it as CSV, with False
            ' as its third argument.
            Dim fsDataObj As New MailingList(dataLocation & fsDataFileName, EvlaTo.DocMailParameters.MailingListFormats.CSV, False)
            ' A new Mailing replaces the instance created earlier, so CreateNew starts from a
            ' fresh object.
            _dmsDocMailClass = New Mailing
            ' Each later stage that succeeds moves the bar on by one step out of this maximum.
            _ctmInfoForm.ProgressBar1.Maximum = 5
            With _dmsDocMailClass
                ' The mailing is named from index 12 of MsgData, which at this point holds the
                ' last row read in the loop. If CreateNew returns False, nothing is uploaded and
                ' control goes on to the file deletion below.
                If .CreateNew(LetterOpts, MsgData(12), "Navigator service follow up letters") Then
                    CtmInfo("Checking Click-to-Mail account balance...")
                    CtmAcc = _dmsDocMailClass.GetBalance()
                    _ctmInfoForm.ProgressBar1.Value += 1
                    ' The estimate is requested for MailCount items of the saved document, with 1
                    ' and "Standard" as further arguments, and only its VAT-inclusive figure is
                    ' kept.
                    CtmEstimate = _dmsDocMailClass.PriceEstimate(MailCount, NewDsmDoc, 1, "Standard").PrinceIncVAT
                    _ctmInfoForm.ProgressBar1.Value += 1

                    ' Only a strictly larger estimate stops the run. For example, an estimate of
                    ' 12.50 against a balance of 10.00 reports the shortfall, resets the items,
                    ' deletes the CSV and returns, while two equal figures go ahead.
                    If CtmEstimate > CtmAcc Then
                        CtmInfo("Estimated cost is £" & FormatNumber(CtmEstimate, 2) & " and you have insufficient credit of £" & FormatNumber(CtmAcc, 2))
                        CtmReset(MailData)
                        _ctmInfoForm.ProgressBar1.Value = 0
                        If IO.File.Exists(dataLocation & fsDataFileName) Then
                            IO.File.Delete(dataLocation & fsDataFileName)
                        End If
                        Return
                    Else
                        CtmInfo("Estimated cost is £" & FormatNumber(CtmEstimate, 2) & " and you have enough credit of £" & FormatNumber(CtmAcc, 2) & " to proceed")
                        ' The template must upload first; the mailing list is added only if
                        ' AddTemplate returns True.
                        If .AddTemplate(fsTemplFile, 1) Then
                            _ctmInfoForm.ProgressBar1.Value += 1
                            CtmInfo("Template: " & MailTemplate & " uploaded")
                            If .AddMailingList(fsDataObj) Then
                                _ctmInfoForm.ProgressBar1.Value += 1
                                CtmInfo("Mailing list for " & TypeOfLetter & " uploaded")
                                ' Processing is started with the MaxCtm ceiling read from the
                                ' parameter record.
                                .ProcessMailAsync("", True, False, MaxCtm, True)
                                _ctmInfoForm.ProgressBar1.Value += 1
                                ' Index 53 of each row keys _mimetoClass.DataItem, and every item
                                ' in the batch is flagged Printed straight after ProcessMailAsync
                                ' is called, without its result being checked.
                                For i = 1 To MailCount
                                    _mimetoClass.DataItem(CType(MailData.Item(i), String())(53)).Printed = True
                                Next
                            End If

                        End If
                    End If


                End If


            End With
            ' The local CSV is removed once AddMailingList has run or been skipped. On the
            ' insufficient-credit return it is removed in that branch instead.
            If IO.File.Exists(dataLocation & fsDataFileName) Then
                IO.File.Delete(dataLocation & fsDataFileName)
            End If
            _ctmInfoForm.ProgressBar1.Value = 0
        Catch ex As Exception
            DorleVo.clsDmsData.DmsMsgbox("Error: " + ex.Message, MsgBoxStyle.Critical, "Navigator Click-to-Mail")
        End Try
    End Sub

    ''' <summary>
    ''' Shows a not-available notice and does nothing more.
    ''' </summary>
    Private Sub AgencyList()

        Try

            clsDmsData.DmsMsgbox("Feature not available!", MsgBoxStyle.Information, "Agency List")

        Catch ex As Exception

        End Try


    End Sub

    '' Enable and Disable the start processing button depending on which tab is selected.
    Private Sub tabCtlMain_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tabCtlMain.SelectedPageChanged

        ' The process button is enabled on the first tab page (index 0) only, and disabled on
        ' every other page.
        dmsBtnProcess.Enabled = tabCtlMain.SelectedTabPageIndex = 0

    End Sub

    Private Sub dmsBtnSummaryReport_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub DmsButton2_Click(sender As Object, e As EventArgs) Handles DmsButton2.Click

        SummaryReport()
    End Sub
    ''' <summary>
    ''' Writes the user's branch into attribute 3 of reportargs and fills dmsRepSummary from
    ''' WIN.MIMETO.REPORTS without blocking the form.
    ''' </summary>
    Private Sub SummaryReport()
        With Dms
            .set_data("reportargs", 3, 0, 0, CStr(dmsuser.BranchNo)) ' Branch No - not either but yes.
            dmsRepSummary.PopulateCallAsync("WIN.MIMETO.REPORTS", .get_record("reportargs"), False)
        End With
    End Sub
    ''' <summary>
    ''' Maps the label in column 0 of the clicked summary row to a method code and requests the
    ''' matching detail report. For example, "Letters" gives "L" and "Total" gives "TOT".
    ''' </summary>
    Private Sub ShowDetailReport(ByVal RowNumber As Integer)
        Dim WhichClick As String = dmsRepSummary.Item(RowNumber, 0)
        Dim ClickMethod As String = String.Empty

        ' The record is created only when absent, and attributes 1 to 4 are then overwritten on
        ' every call.
        If Not Dms.RecordExists("detailrep") Then Dms.CreateRecordOnly("detailrep")
        With Dms

            ' The first two arguments are copied from reportargs, so the detail report uses the
            ' same selection as the summary it was opened from.
            .set_data("detailrep", 1, 0, 0, .get_data("reportargs", 1, 0, 0))
            .set_data("detailrep", 2, 0, 0, .get_data("reportargs", 2, 0, 0))
            .set_data("detailrep", 3, 0, 0, CStr(dmsuser.BranchNo)) ' Branch No - not either but yes.
        End With

        Select Case WhichClick
            Case "Emails"
                ClickMethod = "E"
            Case "SMS"
                ClickMethod = "S"
            Case "Tel Calls"
                ClickMethod = "T"
            Case "Letters"
                ClickMethod = "L"
            Case "Agency Refs"
                ClickMethod = "A"
            Case "Total"
                ClickMethod = "TOT"
        End Select
        Dms.set_data("detailrep", 4, 0, 0, ClickMethod)
        DmsReport2.PopulateCallAsync("WIN.MIMETO.REPORTS.DETAIL", Dms.get_record("detailrep"), False)


    End Sub

    Private Sub dmsRepSummary_RowSelected(RowNo As Integer) Handles dmsRepSummary.RowSelected
        ShowDetailReport(RowNo)
    End Sub

    Private Sub pnlDets_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlDets.Paint

    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsTelephoneRefresh.Click
        With Dms
            .set_data("telrep", 3, 0, 0, CStr(dmsuser.BranchNo)) ' Branch No - not either but yes.
            ' Writes the branch into attribute 3 of telrep and fills DmsReport3 from
            ' WIN.MIMETO.TELEPHONE.REJECTIONS.
            DmsReport3.PopulateCallAsync("WIN.MIMETO.TELEPHONE.REJECTIONS", .get_record("telrep"), False)
        End With
    End Sub

    ''' <summary>
    ''' Opens the quick tools dialog modally with this form as its MimetoMain, and closes this form
    ''' as well when the dialog's CloseMain flag comes back True.
    ''' </summary>
    Private Sub dmsBtnQuickTools_Click(sender As Object, e As EventArgs) Handles dmsBtnQuickTools.Click
        Try
            Dim CloseMe As Boolean = False

            Dim frmMimetoQTools As New frmMimetoQuickTools
            frmMimetoQTools.MimetoMain = Me
            frmMimetoQTools.ShowDialog()
            ' CloseMain is read before Dispose so that the flag survives the cleanup; errors
            ' during Dispose are ignored.
            CloseMe = frmMimetoQTools.CloseMain
            Try
                frmMimetoQTools.Dispose()
                frmMimetoQTools = Nothing
            Catch
            End Try
            If CloseMe Then
                Close()
            End If
        Catch ex As Exception
            ' Failures here are written to diagnostics instead of being shown to the user.
            WriteDiagnostics("JalriTo.frmAftersalesContactManagement.dmsBtnQuickTools_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Reads a user-chosen CSV file line by line into the csvdata record and sends the whole record
    ''' to WIN.MIMETO.POLK.IMPORT; the returned record is stored as check.
    ''' </summary>
    Private Sub dmsBtnPolk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsBtnPolk.Click
        Try
            Dim openFD As New OpenFileDialog
            openFD.Title = "Polk csv file Import"
            openFD.InitialDirectory = "C:\"
            openFD.Filter = "csv files (.csv)|*.csv"
            openFD.RestoreDirectory = True
            Dim selectedPath As String = ""

            If openFD.ShowDialog() = DialogResult.OK Then
                selectedPath = openFD.FileName
            End If
            ' Cancelling the dialog leaves selectedPath empty, so the import stops before any
            ' record is touched.
            If selectedPath = "" Then Return
            Dim _filestream As StreamReader = File.OpenText(selectedPath)
            Dim sData As String
            Dms.CreateRecordOnly("csvdata")
            ' Peek returns -1 at end of stream. Every line, header included, becomes one attribute
            ' in file order, because -1 in set_data appends.
            While _filestream.Peek() > -1
                sData = _filestream.ReadLine
                Dms.set_data("csvdata", -1, 0, 0, sData)
            End While
            _filestream.Close()

            Dms.set_record("check", Dms.CallProg("WIN.MIMETO.POLK.IMPORT", Dms.get_record("csvdata")))
            MessageBox.Show("Polk Import Finished")
        Catch ex As Exception
            ' Any failure, from reading the file through to the server call, shows the same
            ' generic message without the exception text.
            DorleVo.clsDmsData.DmsMsgbox("Polk Import failed", MsgBoxStyle.Exclamation, "Error")
        End Try
    End Sub

    Private Sub dmsBtnBL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub DmsButton1_Click_2(sender As Object, e As EventArgs) Handles DmsButton1.Click
        ComplexReport()
    End Sub

    Private Sub ComplexReport()
        ' Attribute 3 is "ALL" or the user's branch, and attributes 4 and 5 are "1" or "0" flags.
        ' For example, all branches checked, selected date unchecked and no-date checked send
        ' "ALL", "0", "1".
        Dms.set_data("detrep", 3, 0, 0, CStr(IIf(Me.chkAllBranches.Checked, "ALL", dmsuser.BranchNo))) ' Branch No - not either but yes.
        Dms.set_data("detrep", 4, 0, 0, CStr(IIf(Me.chkMimetoSelectedDate.Checked, "1", "0")))
        Dms.set_data("detrep", 5, 0, 0, CStr(IIf(Me.chkNoDate.Checked, "1", "0")))

        dmsrepComplex.PopulateCallAsync("WIN.MIMETO.COMPLEX.REPORT", Dms.get_record("detrep"), False)
    End Sub

    Private Sub chkNoDate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkNoDate.CheckedChanged
        ' GroupBox1 stays disabled while the no-date option is checked.
        GroupBox1.Enabled = Not chkNoDate.Checked
    End Sub

    Private Sub dmsrepComplex_RowSelected(RowNo As Integer) Handles dmsrepComplex.RowSelected
        GetComplexDetail(RowNo)
    End Sub

    ''' <summary>
    ''' Fetches one item's history and next action, keyed by columns 0 and 1 of the chosen row. In
    ''' the result, attribute 5 holds history pairs by subvalue, attribute 3 holds stage codes
    ''' (value 1) and day offsets (value 2), and attribute 4 holds the current stage index (value 1)
    ''' and the service date (value 2).
    ''' </summary>
    Private Sub GetComplexDetail(ByVal R As Integer)
        Dms.CreateRecordOnly("complexargs")
        Dms.set_data("complexargs", 1, 0, 0, dmsrepComplex.Item(R, 0))
        Dms.set_data("complexargs", 2, 0, 0, dmsrepComplex.Item(R, 1))
        Dms.CreateRecordOnly("complexres")
        Dms.set_record("complexres", Dms.CallProg("WIN.MIMETO.COMPLEX.DETAIL", Dms.get_record("complexargs")))
        Dim ComplexArr() As String = Dms.get_record("complexres").StringVal.Split(clsDmsData.AM)
        lblCxMimetoStart.Text = Dms.get_data("complexres", 2, 2, 0)
        Dim ActionCounter As Integer = 0
        Dim ActionDaysMax As Integer = 0
        ' The table and next-action labels are cleared first, so a failed parse below leaves them
        ' blank rather than showing the previous item.
        tblCxHist.ClearTable()
        lblCxNextDate.Text = ""
        lblCxNextMeth.Text = ""
        lblCxNextMethValue.Text = ""
        ' A parse failure in the outer block stops the history and next-action fill silently; a
        ' failure in the inner block leaves only the next-action labels blank.
        Try
            For DoItems As Integer = 1 To Dms.Dcount("complexres", 5, 2)
                ' Each row shows value 2 and then value 1 of attribute 5 at the same subvalue
                ' position.
                tblCxHist.AddRow(New String() {Dms.get_data("complexres", 5, 2, DoItems), Dms.get_data("complexres", 5, 1, DoItems)}, False, False)
            Next
            ActionCounter = Integer.Parse(Dms.get_data("complexres", 4, 1, 0))
            ' The stage index picks a subvalue of attribute 3. For example, stage "2" with a day
            ' offset of "28" at attribute 3, value 2, subvalue 2 gives a next due date 28 days
            ' after the service date.
            ActionDaysMax = Integer.Parse(Dms.get_data("complexres", 3, 2, ActionCounter))
            Try
                ' Set the next action data
                Dim ServiceDate As Date = CDate(Dms.get_data("complexres", 4, 2, 0))
                Dim NextDueDate As Date = ServiceDate.AddDays(ActionDaysMax)
                Dim StageAction As String = Dms.get_data("complexres", 3, 1, ActionCounter)
                lblCxNextDate.Text = NextDueDate.ToShortDateString
                ' The stage code picks the label and the contact source. E uses attribute 14 value
                ' 3, S uses value 5, and T uses value 1 with subvalue marks turned into spaces. L
                ' joins attributes 8, 12 and 13, and A shows no detail.
                Select Case StageAction
                    Case "E"
                        lblCxNextMeth.Text = "Email"
                        lblCxNextMethValue.Text = Dms.get_data("complexres", 14, 3, 0)
                    Case "S"
                        lblCxNextMeth.Text = "SMS"
                        lblCxNextMethValue.Text = Dms.get_data("complexres", 14, 5, 0)
                    Case "T"
                        lblCxNextMeth.Text = "Telephone"
                        lblCxNextMethValue.Text = Dms.get_data("complexres", 14, 1, 0).Replace(clsDmsData.SVM, " ")
                    Case "L"
                        lblCxNextMeth.Text = "Postal Mail"
                        lblCxNextMethValue.Text = Dms.get_data("complexres", 8, 0, 0) & " - " & Dms.get_data("complexres", 12, 0, 0) & " " & Dms.get_data("complexres", 13, 0, 0)
                    Case "A"
                        lblCxNextMeth.Text = "Agency Service"
                        lblCxNextMethValue.Text = ""
                End Select
            Catch ex As Exception

            End Try
        Catch ex As Exception
        End Try
        ' These labels are filled after both Try blocks, so they update even when the next-action
        ' fill failed.
        lblCxBookRef.Text = Dms.get_data("complexres", 35, 0, 0)
        lblCxBookDate.Text = Dms.get_data("complexres", 28, 0, 0)
        lblCxApptDate.Text = Dms.get_data("complexres", 30, 0, 0)
        lblCxJobSts.Text = Dms.get_data("complexres", 34, 0, 0)
        ' Value marks in the customer name are replaced by spaces so that a multi-part name reads
        ' as one line.
        lblCxInfo.Text = "Individual MIMETO Item Info: Customer - " & Dms.get_data("complexres", 7, 0, 0).Replace(clsDmsData.VM, " ") & ", Vehicle - " & Dms.get_data("complexres", 20, 0, 0) & " " & Dms.get_data("complexres", 21, 0, 0) & " " & Dms.get_data("complexres", _LAST_FIELD, 0, 0)
    End Sub

    Private Sub DmsButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton3.Click
        ViewOverview()
    End Sub

    Private Sub DmsButton6_Click(sender As Object, e As EventArgs) Handles DmsButton6.Click
        ViewFollowUpOverview()
    End Sub

    Private Sub dmsTblOV_RowSelected(RowNo As Integer) Handles dmsTblOV.RowSelected
        ' Both selecting and clicking a row store its number for ViewOverview, where 0 means no
        ' row has been chosen.
        _ovRowNo = RowNo
    End Sub
    Private Sub dmsTblOV_RowClick(RowNo As Integer) Handles dmsTblOV.RowClick
        _ovRowNo = RowNo
    End Sub
    Private Sub dmsTblData_RowSelected(RowNo As Integer) Handles dmsTblData.RowSelected

    End Sub
    ''' <summary>
    ''' Opens the overview for the chosen row, but only when attribute 2 at that value position is
    ''' above zero. The dialog gets the whole overview record, the branch name from attribute 1, and
    ''' the row number itself as BranchNumber. A non-numeric count makes the Parse throw and the
    ''' method ends silently.
    ''' </summary>
    Private Sub ViewOverview()

        Dim FrmOv As frmMimetoOverview
        If _ovRowNo > 0 Then
            Try
                If Integer.Parse(Dms.get_data("overview", 2, _ovRowNo, 0)) <= 0 Then
                    clsDmsData.DmsMsgbox("There are no records available for Branch: " & Dms.get_data("overview", 1, _ovRowNo, 0), MsgBoxStyle.Information, "No Data Available")
                    Return
                End If
                FrmOv = New frmMimetoOverview
                FrmOv.DataString = Dms.get_record("overview").StringVal
                FrmOv.Branchname = Dms.get_data("overview", 1, _ovRowNo, 0)
                FrmOv.BranchNumber = _ovRowNo

                FrmOv.ShowDialog()
                Try
                    FrmOv.Dispose()
                    FrmOv = Nothing
                Catch
                End Try

            Catch ex As Exception
            End Try
        End If

    End Sub
    Private Sub ViewFollowUpOverview()
        Dim FrmFuOv As New frmFollowUpOverview
        FrmFuOv.ShowDialog()
        FrmFuOv.Dispose()
    End Sub
    Private Sub dmsTblData_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dmsTblData.KeyUp

    End Sub

    ''' <summary>
    ''' KeyPreview is on, so the item menu's shortcuts (Ctrl+V customer, Ctrl+S service history,
    ''' Ctrl+A item details) work wherever the focus is. On the table its context menu serves them
    ''' already, and a text or combo box keeps its own Ctrl keys.
    ''' </summary>
    Private Sub frmAftersalesContactMangagement_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' For example, Ctrl+S pressed while a button has focus runs MenuItem1 and opens the
        ' service history, while the same keys typed in a text box are left to that box.
        If Not e.Control OrElse dmsTblData.ContainsFocus OrElse TypeOf ActiveControl Is DorleVo.DmsTextBox OrElse
            TypeOf ActiveControl Is TextBoxBase OrElse TypeOf ActiveControl Is ComboBox Then Exit Sub
        Select Case e.KeyCode
            Case Keys.V
                MenuItem3.PerformClick()
            Case Keys.S
                MenuItem1.PerformClick()
            Case Keys.A
                MenuItem2.PerformClick()
        End Select
    End Sub

    Private Sub btnBlackList_Click(sender As Object, e As EventArgs) Handles btnBlackList.Click
        ' Shows the blacklist form modally and disposes it afterwards, ignoring any error from
        ' Dispose.
        Dim ABlacklist As New frmMimetoBlacklists
        ABlacklist.ShowDialog()
        Try
            ABlacklist.Dispose()
            ABlacklist = Nothing
        Catch
        End Try
    End Sub

    Private Sub btnViewCust_Click(sender As Object, e As EventArgs) Handles btnViewCust.Click
        ViewUpdateCustomer()
    End Sub

    Private Sub btnServiceHist_Click(sender As Object, e As EventArgs) Handles btnServiceHist.Click
        ShowCustomerSvcHistory()
    End Sub

    Private Sub btnMimetoDetails_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMimetoDetails.Click

        ' _currentRowSelected is 1-based and 0 means no selection, so row 1 maps to DataItem(0).
        If _currentRowSelected > 0 Then
            Dim ViewForm As New frmMimetoDetail()
            ViewForm.DataItem = _mimetoClass.DataItem(_currentRowSelected - 1)
            ViewForm.ShowDialog()
            ViewForm.Dispose()
        End If
    End Sub

    Private Sub MenuItem3_Click(sender As Object, e As EventArgs) Handles MenuItem3.Click
        ViewUpdateCustomer()

    End Sub

    Private Sub MenuItem1_Click(sender As Object, e As EventArgs) Handles MenuItem1.Click
        ShowCustomerSvcHistory()
    End Sub

    Private Sub MenuItem2_Click(sender As Object, e As EventArgs) Handles MenuItem2.Click
        If _currentRowSelected > 0 Then
            Dim ViewForm As New frmMimetoDetail()
            ViewForm.DataItem = _mimetoClass.DataItem(_currentRowSelected - 1)
            ViewForm.ShowDialog()
            ViewForm.Dispose()
        End If
    End Sub

    Private Sub btnCheckSettings_Click(sender As Object, e As EventArgs) Handles btnCheckSettings.Click
        CheckParameters()
    End Sub

    Private Sub btnMimetoItemAdvance_Click(sender As Object, e As EventArgs) Handles btnMimetoItemAdvance.Click
        Try
            If _currentRowSelected > 0 Then
                ' The item's VehicleID is the identifier passed to the advance call, and any
                ' exception is swallowed.
                AdvanceMimetoItem(_mimetoClass.DataItem(_currentRowSelected - 1).VehicleID)
            End If
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Asks for confirmation, then sends "DEL" and the item id to WIN.MIMETO.ADVANCE and reloads
    ''' the table. The confirmation text names the currently selected row, whatever ItemId was
    ''' passed in.
    ''' </summary>
    Private Sub DeleteMimetoItem(ByVal ItemId As String)
        Try
            If clsDmsData.DmsMsgbox("Are you sure you want to remove " & _mimetoClass.DataItem(_currentRowSelected - 1).CustomerFullName & " - " &
                                       _mimetoClass.DataItem(_currentRowSelected - 1).VehicleRegistrationMark & " from the " &
                                    "aftersales contact management queues?" & vbCrLf & vbCrLf &
                                    "The deleted contact events will be permanently deleted, and only " &
                                    "re-selected on the next due date!", MsgBoxStyle.Question + vbYesNo, "Please Confirm") = MsgBoxResult.Yes Then
                If Not Dms.RecordExists("advargs") Then Dms.CreateRecordOnly("advargs")
                If Not Dms.RecordExists("advres") Then Dms.CreateRecordOnly("advres")

                ' Clearing advargs first means that no attributes left over from an earlier
                ' advance call are sent along with the delete.
                Dms.resetrecord("advargs")
                ' "DEL" in attribute 2 makes WIN.MIMETO.ADVANCE delete the item instead of advancing
                ' it.
                Dms.set_data("advargs", 2, 0, 0, "DEL")
                Dms.set_data("advargs", 1, 0, 0, ItemId)

                Dms.set_record("advres", Dms.CallProg("WIN.MIMETO.ADVANCE", Dms.get_record("advargs")))
                ' The reload uses the code of the current contact method, so the list shows the
                ' same queue without the deleted item.
                LoadMimetoDataTable(_mimetoClass.ContactMethodCode(_mimetoClass.ContactMethod))
            End If
        Catch ex As Exception
            clsDmsData.DmsMsgbox(" MIMETO: Error in DeleteItems  - " & ex.Message, MsgBoxStyle.Exclamation, "Error!")
        End Try
    End Sub
    Private Sub btnMimetoItemDelete_Click(sender As Object, e As EventArgs) Handles btnMimetoItemDelete.Click
        Try
            If _currentRowSelected > 0 Then
                ' Deletion goes through the same VehicleID lookup as advancing, and errors are
                ' ignored here as well.
                DeleteMimetoItem(_mimetoClass.DataItem(_currentRowSelected - 1).VehicleID)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MenuItem4_Click(sender As Object, e As EventArgs) Handles MenuItem4.Click
        Try
            If _currentRowSelected > 0 Then
                AdvanceMimetoItem(_mimetoClass.DataItem(_currentRowSelected - 1).VehicleID)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub MenuItem5_Click(sender As Object, e As EventArgs) Handles MenuItem5.Click
        Try
            If _currentRowSelected > 0 Then
                DeleteMimetoItem(_mimetoClass.DataItem(_currentRowSelected - 1).VehicleID)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DmsReport_Click(sender As Object, e As EventArgs) Handles DmsReport.Click

        ' Attribute 1 of temp is "ALL" when the check box is ticked and the user's staff number
        ' otherwise, and it is the only argument to WIN.MIMETO.BOOK.REPORT.
        Dms.CreateRecordOnly("temp")
        If DmsCheckAll.Checked = True Then
            Dms.set_data("temp", 1, 0, 0, "ALL")
        Else
            Dms.set_data("temp", 1, 0, 0, dmsuser.StaffNo)
        End If


        DmsReportBookings.PopulateCallAsync("WIN.MIMETO.BOOK.REPORT", Dms.get_record("temp"), False)

    End Sub

    Private Sub DmsButtonExport_Click(sender As Object, e As EventArgs) Handles DmsButtonExport.Click
        ' Export Report to CSV
        Dim FullPath As String = ""
        Dim PathData As Date = Date.Now
        Dim Folder As String = FolderHelper.TempDocsDirectory
        ' The file name is the current time as a Windows file time (a count of 100-nanosecond
        ' ticks) plus ".csv", placed in the temporary documents folder.
        FullPath = FolderHelper.CombinedPath(Folder, String.Format("{0}.csv", PathData.ToFileTime))
        Me.DmsReportBookings.ExportCsv(FullPath, False)

    End Sub

End Class
