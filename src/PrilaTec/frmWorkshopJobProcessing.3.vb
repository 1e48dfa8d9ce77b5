' Prepares the workshop job processing form from the current "Jobcard" record in dms. Populate
' reads the job status (field 51) and compares it as a number. From that and the licence and
' privilege checks it sets which status boxes show and which buttons are enabled, with their
' captions. It then fills the notes grid and the loading table, but only if their tab is the one
' selected. It adds manufacturer tabs once, using the _tabsAdded flag, and builds the WIP status
' list with PopulateStatus. The remaining helpers bind the enquiry history grid and hex-encode a
' string.
Imports DevExpress.XtraEditors.Repository
Imports TalvoTia
Imports DorleVo
Imports DmsManufacturerInterfaces

Partial Public Class frmWorkshopJobProcessing
    Inherits TalvoTia.frmDmsBase

    ' Declare class level variables

    Private Sub Populate()
        ' Partial invoicing depends only on the user's licence and is set before the Try, so a
        ' later failure does not leave this button in a stale state.
        btnCreatePartialInvoice.Enabled = dmsuser.HasLicence("PartialInvoice")
        Try
            ' Bodyshop handling needs both a non-"0" site licence and the user's Bodyshop
            ' parameter set to "1"; the same pair of checks repeats further down.
            If dms.hasLicence("Bodyshop") <> "0" AndAlso dmsuser.Parameter("Bodyshop") = "1" Then
                txtStatusWip.Visible = False

                ' If job is in estimate mode, show the estimates status list, otherwise show the WIP
                If dms.data("JobCard", 51, 2, 0).StartsWith("0") Then
                    txtStatusEstimates.Visible = True
                    txtStatusWipBodyshop.Visible = False
                Else
                    txtStatusWipBodyshop.Visible = True
                    PopulateBodyshopStatus()
                    txtStatusEstimates.Visible = False
                End If

            Else
                txtStatusWip.Visible = True
                txtStatusWipBodyshop.Visible = False
            End If
            ' A non-empty field 14 leaves loan car disabled and return car enabled; an empty one
            ' does the reverse. Status 20 later disables both.
            If dms.data("JobCard", 14, 2, 0) <> "" Then
                btnLoanCar.Enabled = False
                btnReturnCar.Enabled = True
            Else
                btnLoanCar.Enabled = True
                btnReturnCar.Enabled = False
            End If

            Dim iCount As Integer

            ' The count of field 66 on the job card is pushed into DmsTextBox10 and the control is
            ' redrawn at once.
            iCount = dms.Dcount("Jobcard", 66, 0)
            DmsTextBox10.Vmc = iCount
            DmsTextBox10.Refresh()
            Try

                ' The status is compared with numbers below, and VB cannot convert an empty string
                ' to a number, so an empty status is first stored as 0.
                If dms.data("Jobcard", 51, 2, 0) = "" Then
                    dms.data("Jobcard", 51, 2, 0) = 0
                End If

                ' At status 10 and above the payee is locked, parts copying is disabled and
                ' invoices can be viewed. Below 10 it is the reverse.
                If dms.data("Jobcard", 51, 2, 0) >= 10 Then
                    txtPayee.Enabled = False
                    btnViewInvoices.Enabled = True
                    btnCopyParts.Enabled = False
                Else
                    btnCopyParts.Enabled = True
                    txtPayee.Enabled = True
                    btnViewInvoices.Enabled = False
                End If

                PopulateJobHistory()

            Catch ex As Exception
                ' Errors in this inner block are shown to the user, and the rest of Populate still
                ' runs.
                dmsMsgbox("Error : " & Err.Description, MsgBoxStyle.OkOnly, Nothing)
            End Try

            ' Statuses "3", "5.x" and "6…" swap the plain status box for a WIP box placed at the
            ' same size and position. The bodyshop or standard WIP box is picked by the same
            ' licence test as above.
            If dms.data("Jobcard", 51, 2, 0).StartsWith("5.") Or (dms.data("Jobcard", 51, 2, 0).StartsWith("6")) Or dms.data("Jobcard", 51, 2, 0) = "3" Then
                txtStatusWip.Size = txtStatus.Size
                txtStatusWip.Left = txtStatus.Left

                If dms.hasLicence("Bodyshop") <> "0" AndAlso dmsuser.Parameter("Bodyshop") = "1" Then
                    txtStatusWipBodyshop.Visible = True
                Else
                    txtStatusWip.Visible = True
                End If

                txtStatus.Visible = False
            Else
                txtStatusWip.Visible = False
                txtStatusWipBodyshop.Visible = False
                txtStatus.Visible = True
            End If

            btnAcceptJob.Enabled = True
            btnAllocateParts.Enabled = True
            ' Job allocation is enabled only when field 152 holds a number greater than zero.
            If dms.datanumeric("Jobcard", 152, 0, 0) > 0 Then
                btnAllocateJobs.Enabled = True
            Else
                btnAllocateJobs.Enabled = False
            End If

            btnBookSalesJob.Enabled = False
            btnClockTechnician.Enabled = True
            btnJobComplete.Enabled = True

            ' These three tests run in turn and later ones overwrite the caption. For example, 4
            ' gives "Proforma", 7 gives "Create Invoice", and 12 matches both later tests and ends
            ' as "Credit Invoice".
            If dms.data("Jobcard", 51, 2, 0) < 6 Then
                btnCreateInvoice.Caption = "Proforma"
                btnCreateInvoice.Enabled = True
            End If
            If dms.data("Jobcard", 51, 2, 0) >= 6 Then
                btnCreateInvoice.Caption = "Create Invoice"
                btnCreateInvoice.Enabled = True
            End If
            If dms.data("Jobcard", 51, 2, 0) >= 10 Then
                btnCreateInvoice.Caption = "Credit Invoice"
                btnCreateInvoice.Enabled = True
            End If

            ' Release is allowed only from status 10 upward, excluding 20. For example, 9 and 20
            ' are disabled, while 10 and 15 are enabled.
            If dms.data("Jobcard", 51, 2, 0) < 10 Or dms.data("Jobcard", 51, 2, 0) = 20 Then
                btnReleaseJob.Enabled = False
            Else
                btnReleaseJob.Enabled = True
            End If
            If dms.data("Jobcard", 51, 2, 0) = 20 Then
                btnLoanCar.Enabled = False
                btnReturnCar.Enabled = False
            End If

            ' Clocking and job completion are open only for statuses 3 to 9. For example, "5.02"
            ' enables clocking and "Job Completed", 6 gives "Restart Job", and plain 5 without a
            ' bodyshop licence disables completion.
            If dms.data("Jobcard", 51, 2, 0) < 3 Or dms.data("Jobcard", 51, 2, 0) > 9 Then
                btnClockTechnician.Enabled = False
                btnJobComplete.Enabled = False
            Else
                btnClockTechnician.Enabled = True

                If dms.data("Jobcard", 51, 2, 0) = 5 And dms.hasLicence("Bodyshop") = "0" Then
                    btnJobComplete.Enabled = False
                Else
                    btnJobComplete.Enabled = True

                    If dms.data("Jobcard", 51, 2, 0) < 6 Then
                        btnJobComplete.Caption = "Job Completed"
                    Else
                        btnJobComplete.Caption = "Restart Job"
                    End If
                End If
            End If

            ' Override job complete and allow complete if MOT is outstanding for HPI MOT Book
            If MotOutstanding() = True Then
                btnJobComplete.Enabled = True
                btnJobComplete.Caption = "Complete MOT!"
            End If

            ' if the status > any labour then we should not accept job
            If dms.data("Jobcard", 51, 2, 0) >= 3 Then
                btnAcceptJob.Enabled = False
            End If
            ' Sales job booking compares the exact text "1.5", so a value such as "1.50" would not
            ' match.
            If dms.data("Jobcard", 51, 2, 0) <> "1.5" Then
                btnBookSalesJob.Enabled = False
            Else
                btnBookSalesJob.Enabled = True
                btnAcceptJob.Enabled = False

            End If

            ' Status "0.6" reuses the booking button with the caption "Confirm Appointment".
            ' Nothing else in this method sets that caption back.
            If dms.data("JobCard", 51, 2, 0) = "0.6" Then 'confirm appointment
                btnBookSalesJob.Enabled = True
                btnAcceptJob.Enabled = False
                btnBookSalesJob.Caption = "Confirm Appointment"

            End If

            ' if the status > 9 then disable all buttons
            If dms.data("Jobcard", 51, 2, 0) > 9 Then
                btnClockTechnician.Enabled = False
                btnAllocateParts.Enabled = False
                btnAllocateJobs.Enabled = False
                btnJobComplete.Enabled = False
            End If
            If dms.data("JobCard", 51, 2, 0) = "99" Then
                btnViewInvoices.Enabled = False
                btnAcceptJob.Enabled = False
                btnAllocateParts.Enabled = False
                btnBookSalesJob.Enabled = False
                btnClockTechnician.Enabled = False
                btnCreateInvoice.Enabled = False
                btnReleaseJob.Enabled = False
                btnAllocateJobs.Enabled = False
            End If

            ' Without privilege "980" the main action buttons and DmsJobList4 are disabled,
            ' whatever the status gave.
            If dmsuser.HasPrivilege("980") = False Then

                btnViewInvoices.Enabled = False
                btnAcceptJob.Enabled = False
                btnAllocateParts.Enabled = False
                btnBookSalesJob.Enabled = False
                btnClockTechnician.Enabled = False
                btnCreateInvoice.Enabled = False
                btnReleaseJob.Enabled = False
                btnAllocateJobs.Enabled = False
                DmsJobList4.Enabled = False
            End If

            ' populateNotes and populateLoading fill their tab only if it is already the selected
            ' tab at this point.
            populateNotes()

            populateLoading()

            ' _tabsAdded stops a repeated Populate from adding the manufacturer tabs a second
            ' time. A Nothing result adds no tabs, but the flag is still set.
            If Not _tabsAdded Then
                Dim newTabs As DevExpress.XtraTab.XtraTabPage() = ManInterfaces.ServiceReceptionTabs(dms.record("Jobcard"))
                If newTabs IsNot Nothing Then
                    TabControl1.TabPages.AddRange(newTabs)
                End If
                _tabsAdded = True
            End If

            ' if job not costed, put it in the edit tab
            If dms.data("Jobcard", 51, 2, 0) = "0" Then
                TabControl1.SelectedTabPage = tabScheduling
                btnAcceptJob.Enabled = False
            End If

            ' The vehicle view is enabled only when field 3 has a value.
            If dms.data("Jobcard", 3, 0, 0) <> "" Then
                btnViewVehicle.Enabled = True
            Else
                btnViewVehicle.Enabled = False
            End If

            If dmsuser.HasLicence("1MAGE") Then
                btnDocArchive.Enabled = True
            End If
            ' Set text for Warranty Job card label.
            If dms.data("JobCard", 158, 0, 0) = "0" Then
                lblJobCardType.Text = "Non Warranty Job Card"
                btnViewOtherJob.Caption = "View Warranty Job" ' set button caption
            End If
            If dms.data("JobCard", 158, 0, 0) = "1" Then
                lblJobCardType.Text = "Warranty Job Card"
                btnViewOtherJob.Caption = "View Non Warranty Job" ' set button caption
            End If
            If dms.data("JobCard", 158, 0, 0) = "" Then
                btnViewOtherJob.Enabled = False
            Else
                btnViewOtherJob.Enabled = True
            End If

            ' Set Account heading label.
            lblAccountText.Text = dms.data("JobCard", 115, 2, 0)

            PopulateStatus()

            setVehicleCategory()    ' Set the vehicle category data 

            ' Synchronise object and user fields in case some are write protected.
            dms.NoEvents = True
            dms.CreateRecordOnly("send")
            dms.NoEvents = False
            dms.RefreshControls()

        Catch ex As Exception
            ' Any other failure is only written to diagnostics; the user sees nothing.
            WriteDiagnostics("frmWorkshopJobProcessing.vb_Populate - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub popualteHistory()
        Try
            ' The grid is bound to the enquiry history for _jobNo with the type "job". Any
            ' exception is ignored and leaves the grid's previous data source in place.
            gridworkShopComHistory.DataSource =
                JalriTo.EnquiryHistoryDataSource.GetEnquiryHistoryList(_jobNo, "job") 'we pass a parameter to specify the history type - registration, vin or kid
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Each character becomes the hex of its Asc code, joined with no separator. For example, "AB"
    ''' gives "4142", a character below code 16 gives a single digit, and an empty input returns an
    ''' empty string.
    ''' </summary>
    Private Function EncodeServerName(ByVal Unencoded As String) As String
        Try
            Dim length As Integer = Unencoded.Length
            Dim Encoded As String = String.Empty
            For I04 As Integer = 1 To length Step 1
                Dim Temp As String = Hex(Asc(Unencoded.Substring(I04 - 1, 1)))
                Encoded &= Temp
            Next
            Return Encoded
        Catch ex As Exception
            WriteDiagnostics("Error: " & ex.Message, Nothing)
            ' On failure the caller gets the text "Error: …" back instead of an exception.
            Return "Error: " & ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Populate status combos with core status list plus additional dealership status.
    ''' </summary>
    ''' <remarks>
    ''' CALLED BY Populate
    ''' HISTORY:
    ''' 01Mar17 Created 118670
    ''' </remarks>
    Private Sub PopulateStatus()
        Try
            ' Get additional status details
            dms.CreateRecordOnly("ExtraStatus")
            ' The extra statuses are loaded into the "ExtraStatus" record first, because the
            ' counts and values below are read from it.
            dms.record("ExtraStatus") = JobCard.getExtraStatus()

            Dim addStatus = dms.Dcount("ExtraStatus", 1, 0) ' number of additional status
            ' The upper bound is 8 + addStatus, giving 9 + addStatus slots: 7 fixed ones first,
            ' then the extras, then 2 closing ones. For example, with 2 extras the extras go in 7
            ' and 8, "Complete" in 9 and the last status in 10.
            Dim arrStatus(8 + addStatus) As String
            Dim arrStatusValue(8 + addStatus) As String
            arrStatus(0) = "In Not Started"
            arrStatus(1) = "Awaiting Restart"
            arrStatus(2) = "Parts On Order"
            arrStatus(3) = "Awaiting Authorisation"
            arrStatus(4) = "At Subcontractor"
            arrStatus(5) = "Awaiting Test"
            arrStatus(6) = "Awaiting Valet"
            ' Extras are read from rows 1 to addStatus (x04 - 6). With no extras this loop and the
            ' next do not run.
            For x04 As Integer = 7 To (7 + addStatus - 1) Step 1
                arrStatus(x04) = dms.data("ExtraStatus", 1, x04 - 6, 0)
            Next
            arrStatus(7 + addStatus) = "Complete"
            arrStatus(8 + addStatus) = "Complete - Awaiting Warranty Costing" ' GAP 315
            ' The values run in parallel with the descriptions above, so index n of each array
            ' must refer to the same status. Reordering one without the other shows the wrong
            ' value for a label.
            arrStatusValue(0) = 3
            arrStatusValue(1) = "5.01"
            arrStatusValue(2) = "5.02"
            arrStatusValue(3) = "5.03"
            arrStatusValue(4) = "5.04"
            arrStatusValue(5) = "5.05"
            arrStatusValue(6) = "5.5"
            For x04 As Integer = 7 To (7 + addStatus - 1) Step 1
                arrStatusValue(x04) = dms.data("ExtraStatus", 2, x04 - 6, 0)
            Next
            arrStatusValue(7 + addStatus) = "6"
            arrStatusValue(8 + addStatus) = "6.5" '  GAP 315
            txtStatusWip.Description = arrStatus
            txtStatusWip.Value = arrStatusValue
        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_PopulateStatus - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub populateLoading()
        If TabControl1.SelectedTabPage Is tabScheduling Then
            Try

                ' tabLoading is rebuilt from scratch each time: it is cleared, then gets one
                ' column each for date and shift and one per distinct engineer name.
                Dim objTable As DorleVo.DmsTable = tabLoading
                objTable.ClearTable()

                Dim engineers As New List(Of String)
                For i04 As Integer = 1 To dms.Dcount("Jobcard", 119, 0) Step 1 'loop through job dates
                    ' Entries from position 2 onward in field 119 are gathered as engineer names,
                    ' without duplicates, in the order first seen. Position 1 is shown as the
                    ' shift.
                    For i05 As Integer = 2 To dms.Dcount("Jobcard", 119, i04) Step 1 'loop through spit out columns
                        If Not engineers.Contains(dms.data("Jobcard", 119, i04, i05)) Then
                            engineers.Add(dms.data("Jobcard", 119, i04, i05))
                        End If
                    Next
                Next
                Dim columnCount As Integer = engineers.Count
                objTable.Cols = columnCount + 2
                objTable.ColHeaderDesc(1) = "Date"
                objTable.ColWidth(1) = 80
                objTable.ColHeaderDesc(2) = "Shift"
                objTable.ColWidth(2) = 50

                For i06 As Integer = 1 To columnCount Step 1
                    objTable.ColHeaderDesc(i06 + 2) = engineers(i06 - 1)
                    objTable.ColWidth(i06 + 2) = 100
                Next

                For i04 As Integer = 1 To dms.Dcount("Jobcard", 118, 0) Step 1 'loop through job dates
                    Dim lDetail As New List(Of String)
                    lDetail.Add(dms.dataDate("Jobcard", 118, i04, 0))
                    lDetail.Add(dms.data("Jobcard", 119, i04, 1))

                    For i05 As Integer = 1 To columnCount Step 1
                        ' The engineer is looked up in this date's field 119. The position found,
                        ' minus one, indexes the hours in field 120, because position 1 of field
                        ' 119 holds the shift. An engineer absent on that date gets "0".
                        Dim col As Integer = dms.locate("Jobcard", engineers(i05 - 1), 119, i04)
                        If col > 0 Then
                            lDetail.Add(dms.datamr2("Jobcard", 120, i04, col - 1))
                        Else
                            lDetail.Add("0")
                        End If
                    Next

                    ' The row is copied into an array because AddRow takes a string array: date,
                    ' shift, then one value per engineer column.
                    Dim stringArray(lDetail.Count - 1) As String
                    For i As Integer = 0 To lDetail.Count - 1

                        stringArray(i) = lDetail(i)
                    Next

                    tabLoading.AddRow(stringArray, False, False)
                Next

            Catch ex As Exception
                WriteDiagnostics("frmWorkshopJobProcessing.vb_populateLoading - Error: " & ex.Message, Nothing)
            End Try
        End If
    End Sub

    Private Sub populateNotes()
        If TabControl1.SelectedTabPage Is tabNotes Then
            Try

                Dim notesCount As Integer = dms.Dcount("Jobcard", 121, 0)
                Dim type As String
                Dim ds As New DataSet
                Dim thisView As DataView
                Dim tableChild As DataTable = ds.Tables.Add("Data")

                With tableChild

                    .Columns.Add("Type", GetType(System.String))
                    .Columns.Add("Date", GetType(System.DateTime))
                    .Columns.Add("Time", GetType(System.String))
                    .Columns.Add("By", GetType(System.String))
                    .Columns.Add("Note", GetType(System.String))
                    .Columns.Add("Follow up Date", GetType(System.DateTime))
                    .Columns.Add("Follow up Time", GetType(System.String))
                    .BeginLoadData()

                    Dim nrow As DataRow
                    For I04 As Integer = 1 To notesCount Step 1
                        ' While FilterNotes is set, notes whose author is "SYSTEM" are skipped.
                        If FilterNotes AndAlso dms.data("Jobcard", 124, I04, 0) = "SYSTEM" Then
                            ' Don't show system notes when filtering
                        Else
                            ' Type code "1" is SMS and "2" is Email. "0" and any unknown code show
                            ' as Note.
                            Select Case dms.data("Jobcard", 122, I04, 0)
                                Case "0"
                                    type = "Note"
                                Case "1"
                                    type = "SMS"
                                Case "2"
                                    type = "Email"
                                Case Else
                                    type = "Note"
                            End Select

                            nrow = tableChild.NewRow()
                            nrow("Type") = type
                            nrow("Date") = dms.dataDate("Jobcard", 121, I04, 1)
                            nrow("Time") = dms.dataTime("Jobcard", 121, I04, 2)
                            nrow("By") = dms.data("Jobcard", 124, I04, 0)
                            nrow("Note") = dms.data("Jobcard", 125, I04, 0)
                            ' Follow-up date and time are filled only when present, so the cells
                            ' stay DBNull instead of failing the date and time conversion.
                            If dms.data("Jobcard", 126, I04, 1) <> "" Then nrow("Follow up Date") = dms.dataDate("Jobcard", 126, I04, 1)
                            If dms.data("Jobcard", 126, I04, 2) <> "" Then nrow("Follow up Time") = dms.dataTime("Jobcard", 126, I04, 2)
                            tableChild.Rows.Add(nrow)
                        End If
                    Next

                    tableChild.AcceptChanges()
                    tableChild.EndLoadData()
                    thisView = ds.Tables("Data").DefaultView

                    With rptNotes
                        .DataSource = thisView
                        .DataMember = "Data"
                        .AutoWidthColumn()
                    End With

                    'Prevents Note lines from being split
                    Dim repository As RepositoryItemMemoEdit = New RepositoryItemMemoEdit()

                    rptNotes.GridControl1.RepositoryItems.Add(repository)

                    ' After binding, the SVM separators in each note are replaced with line breaks
                    ' in the grid's own cells. The memo editor with word wrap and auto row height
                    ' then shows the note on several lines.
                    For i05 As Integer = 0 To rptNotes.GridView1.DataRowCount - 1 Step 1
                        Dim txtNote As String = CStr(rptNotes.GridView1.GetRowCellValue(i05, rptNotes.GridView1.Columns("Note")))
                        txtNote = txtNote.Replace(SVM, vbCrLf)
                        rptNotes.GridView1.SetRowCellValue(i05, rptNotes.GridView1.Columns("Note"), txtNote)
                    Next

                    rptNotes.GridView1.Columns("Note").ColumnEdit = repository
                    rptNotes.GridView1.OptionsView.RowAutoHeight = True
                    repository.WordWrap = True
                End With
            Catch ex As Exception
                ' Failures are only logged, and the grid keeps whatever binding it already had.
                WriteDiagnostics("frmWorkshopJobProcessing.vb_populateNotes - Error: " & ex.Message, Nothing)
            End Try
        End If
    End Sub
End Class
