' Handles the ribbon, button and grid events of the workshop job form: sending messages and SMS
' through a diary component loaded by assembly and type name, adding job notes, parts goods-in,
' document printing, vehicle and technician changes, work type selection and form loading. Every
' handler works on the shared dms records, chiefly "Jobcard", keyed by _jobNo and dmsuser. Most
' handlers follow the same order: change record fields, call WriteJob or UpdateJob, then
' ReloadData, and refresh the history or notes lists. Loading awaits ReloadDataAsync before
' Populate and before matching the job's work type, so the Jobcard fields are present when they
' are read.
Imports System.Security.Cryptography
Imports DevExpress.XtraEditors
Imports DevExpress.XtraScheduler
Imports DorleVo
Imports PrilaTec.clsOptions
Imports Microsoft.VisualBasic.ApplicationServices
Imports DmsObjects
Imports DmsManufacturerInterfaces

Partial Public Class frmWorkshopJobProcessing
    Inherits TalvoTia.frmDmsBase



    Private Sub BarButtonItem5_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem5.ItemClick


        ' The message component is obtained by assembly and type name, and the history is
        ' refreshed afterwards so the sent message appears in the communications list.
        Dim c = Functions.LoadMeByName("DMSDiary.dll", "DMSDiary.Message")
        c.SendSalesMessage(_jobNo, dms.data("jobcard", 45), dms.data("jobcard", 29, 2), True)
        popualteHistory()
    End Sub

    Private Sub BarButtonItem6_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem6.ItemClick

    End Sub

    Private Sub BarButtonItem7_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem7.ItemClick

        Dim c = Functions.LoadMeByName("DMSDiary.dll", "DMSDiary.Message")

        ' The first two arguments are jobcard field 73 value 5 and field 1 value 1, the third is
        ' an empty string, and the job number comes last.
        c.sendSalesSms(dms.data("Jobcard", 73, 5), dms.data("Jobcard", 1, 1), "", _jobNo, True)
        popualteHistory()
    End Sub

    Private Sub BarButtonItem8_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem8.ItemClick
        Dim frm As New frmWorkshopCreateFollowUp(_jobNo)
        ' The dialog result is not checked, so the history is reloaded even when the user cancels.
        frm.ShowDialog()

        popualteHistory()
    End Sub

    Private Sub ViewHistoryItem(ByVal itemId As String, ByVal itemDetails As String, ByVal itemType As String)
        ' Only history rows whose details start with "Subject" open a stored message; any other
        ' row does nothing.
        If itemDetails.StartsWith("Subject") Then
            Dim c = Functions.LoadMeByName("DMSDiary.dll", "DMSDiary.Message")
            Call c.ViewSalesMessage(itemId)
        End If
    End Sub
    Private Sub gridworkShopComHistory_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gridworkShopComHistory.DoubleClick

        Dim args As DevExpress.Utils.DXMouseEventArgs = TryCast(e, DevExpress.Utils.DXMouseEventArgs)
        ' The double-click position is hit-tested to find the layout view under the pointer, and
        ' the cell values below come from that view's focused row.
        Dim view As DevExpress.XtraGrid.Views.Layout.LayoutView = gridworkShopComHistory.GetViewAt(args.Location)

        Try
            ' A missing cell value makes ToString throw, which lands in the Catch and is only
            ' logged.
            Dim itemId As String = view.GetFocusedRowCellValue("id").ToString
            Dim itemDetails As String = view.GetFocusedRowCellValue("details").ToString
            Dim itemType As String = view.GetFocusedRowCellValue("type").ToString


            ViewHistoryItem(itemId, itemDetails, itemType)


        Catch ex As Exception
            WriteDiagnostics("Error frmEnquiry.vb_RptCallHistory_RowSelected: " & ex.Message)
        End Try
    End Sub

    Private Sub RibbonControl1_SelectedPageChanged(sender As Object, e As EventArgs) Handles RibbonControl1.SelectedPageChanged

        ' Ensure the Communications tab is selected with newly added Notes Tabs
        If RibbonControl1.SelectedPage Is RibbonPage3 Then
            ' Switching to ribbon page 3 reloads the history on every visit, not only the first.
            TabControl1.SelectedTabPage = tabCommunication
            'Population of Historys
            popualteHistory()

        End If
    End Sub

    Private Sub BarButtonItem9_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem9.ItemClick

        Try

            ' Exceptions from the contact dialog or the history refresh are swallowed without
            ' logging.
            Dim frm As New frmWorkshopCustomerContact(_jobNo, dmsuser.StaffNo)
            frm.ShowDialog()


            popualteHistory()

        Catch ex As Exception

        End Try


    End Sub

    Private Sub BarButtonItem10_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem10.ItemClick

        Try
            Dim frm As New frmJobCardNote(dms.record("Jobcard"), "noFollowUp")

            If frm.ShowDialog = Windows.Forms.DialogResult.OK Then


                ' Notes are stored by position across fields 121 to 127, so every field is written
                ' at the same index; with 3 existing notes in field 121, the new note goes to
                ' position 4 in each field.
                Dim nextNote = dms.Dcount("Jobcard", 121) + 1
                ' Date and time share one value position as sub-values 1 and 2, and field 126
                ' stores the follow-up date and time the same way.
                dms.data("Jobcard", 121, nextNote, 1) = clsDmsData.Date
                dms.data("Jobcard", 121, nextNote, 2) = clsDmsData.Time

                dms.data("Jobcard", 122, nextNote) = frm.Type
                dms.data("Jobcard", 123, nextNote) = dmsuser.StaffNo
                dms.data("Jobcard", 124, nextNote) = dmsuser.StaffName
                dms.data("Jobcard", 125, nextNote) = frm.Note

                dms.data("Jobcard", 126, nextNote, 1) = frm.followUpDate
                dms.data("Jobcard", 126, nextNote, 2) = frm.followUpTime
                dms.data("Jobcard", 127, nextNote) = frm.Address


                ' Need to add other types over time

                If frm.Type = "1" Then

                    ' Sms 
                    Dim t As New Functions
                    ' Only type "1" causes a send: an SMS of the note text goes to the address
                    ' entered in the dialog.
                    Dim c = Functions.LoadMeByName("DMSDiary.dll", "DMSDiary.Message")

                    c.sendsms(frm.Address, dms.data("Jobcard", 1), frm.Note)

                End If

            End If


            ' This block runs whether or not the dialog returned OK, so the job is written and
            ' reloaded after a cancel too; its errors are swallowed so populateNotes below still
            ' runs.
            Try
                frm.Dispose()
                frm = Nothing


                WriteJob()
                ReloadData()

                popualteHistory()


            Catch ex As Exception

            End Try
            populateNotes()

        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_btnAddNote_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub VehicleHistoryReport_RowSelected(rowNo As Integer) Handles VehicleHistoryReport.RowSelected
        Dim row As Integer = rowNo
        ' Column 0 holds the invoice number, and a non-empty column 8 takes priority over it.
        Dim invNo As String = VehicleHistoryReport.Item(row, 0)

        If VehicleHistoryReport.Item(row, 8) <> "" Then


            Dim v As String = VehicleHistoryReport.Item(row, 8)
            ' The column 8 text goes to DisplayWebBrowser, and the Return skips the invoice
            ' preview.
            dms.DisplayWebBrowser(v)
            Return
        End If


        Dim t As New Functions

        ' Without a column 8 value the invoice document is fetched for the user's branch and shown
        ' in preview.
        t.GetDocument("INVOICE", invNo, True, dmsuser.BranchNo, True, 5, Printer:=Functions.PrintType.Preview)
    End Sub
    Private Sub BarButtonItem11_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem11.ItemClick

        Try

            Dim frm As New frmWorkshopTechContact(_jobNo)
            frm.ShowDialog()


            ' The history is refreshed after the dialog closes, whatever its result; errors are
            ' swallowed.
            popualteHistory()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub loadAuto()

        ' Everything here runs only when jobcard field 238 is "1"; otherwise the message button
        ' and grid keep their current state.
        If dms.data("jobcard", 238) = "1" Then


            Me.messageAppBtn.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
            Me.messageAppBtn.Enabled = True
            Me.myAutoCompaniongc.Visible = True
            dms.CreateRecordOnly("Params")

            dms.data("Params", 1) = _jobNo
            dms.data("Params", 3) = dmsuser.StaffNo
            dms.data("Params", 4) = "12"
            Me.myautoRpt.PopulateCallAsync("GET.COMMS.MOBILE", dms.record("Params"), False)

        End If

    End Sub


    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles TabControl1.SelectedPageChanged


    End Sub

    Private Sub DmsLookup2_DmsChanged()

    End Sub

    Private Sub DmsButton1_Click_1(sender As Object, e As EventArgs) Handles DmsButton1.Click
        ' Field 1 of the contact record must already be filled; an empty value makes the click do
        ' nothing.
        If dms.data("contact", 1) <> "" Then


            'dms.data("contact") defined in the mymessage button
            dms.data("contact", 2) = "12" ' job card refence
            dms.data("contact", 3) = _jobNo
            dms.data("contact", 5, 1) = dmsuser.StaffNo
            dms.data("contact", 7) = "24"
            dms.data("contact", 8) = "1"

            dms.CreateRecordOnly("resp")
            ' The resp record is replaced by whatever WIN.WORKS.CREATE.CONTACT returns for the
            ' contact record.
            dms.record("resp") = dms.CallProg("WIN.WORKS.CREATE.CONTACT", dms.record("contact"))


            ' Clearing field 1 means a second click does nothing until the field is filled again.
            dms.data("contact", 1) = ""

            loadAuto()
            popualteHistory()
        End If


    End Sub

    Private Sub frmWorkshopJobProcessing_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' CloseJob runs only when saved is False.
        If saved = False Then
            CloseJob()

        End If
    End Sub


    Private Sub ddlWorkType_DmsChanged() Handles ddlWorkType.DmsChanged

        ' JobWorkType field 1 holds a position in WorkTypeList, set at load or by the lookup. For
        ' position 3, field 226 gets "3" followed by WorkTypeList field 1 value 3 and field 2
        ' value 3. An empty or non-numeric position makes CInt throw.
        dms.data("Jobcard", 226, 1) = dms.data("JobWorkType", 1)
        Dim c = CInt(dms.data("JobWorkType", 1))
        dms.data("Jobcard", 226, 2) = dms.data("WorkTypeList", 1, c)
        dms.data("Jobcard", 226, 3) = dms.data("WorkTypeList", 2, c)
        UpdateJob() ' this saves it
    End Sub

    Private Sub GroupBox2_Paint(sender As Object, e As Windows.Forms.PaintEventArgs) Handles GroupBox2.Paint

    End Sub

    Private Sub populateDocuments()
        ' The document library is built only once; later calls leave the existing control and its
        ' list unchanged.
        If IsNothing(frmDocument) Then
            frmDocument = New DmsNewFileLibraryForm()
            frmDocument.FileContext = DmsNewFileLibraryForm.NavigatorFile.Job_Card_Files

            frmDocument.refershList(_jobNo)

            tabDocuments.Controls.Add(frmDocument)
            frmDocument.Dock = System.Windows.Forms.DockStyle.Fill
            frmDocument.Show()
        End If
    End Sub
    Private Sub BtnGoodsIn_click(sender As Object, e As EventArgs) Handles BtnGoodsIn.Click
        Try


            If IsNothing(tablePartsOnOrder.SelectedRowIndex) Then Return

            Dim c = Functions.LoadMeByName("DmsParts.dll", "DmsParts.Parts")
            ' Cell 0 of the selected parts-on-order row is passed with the job number, and the job
            ' is then updated and reloaded to show the received parts.
            c.ShowPartsGoodsInWorks(tablePartsOnOrder.GetRowCellValue(tablePartsOnOrder.SelectedRowIndex, 0), _jobNo)
            UpdateJob()

            ReloadData()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub tablePartsOnOrder_RowClicked(rowno As Integer) Handles tablePartsOnOrder.RowClicked
        Try

            ' This handler only enables the goods-in button; nothing here disables it again.
            If tablePartsOnOrder.SelectedRowIndex >= 0 Then
                BtnGoodsIn.Enabled = True
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub BtnGoodsInParts_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnGoodsInParts.ItemClick

        Dim c = Functions.LoadMeByName("DmsParts.dll", "DmsParts.Parts")
        ' An empty first argument opens goods-in with no preselected order line.
        c.ShowPartsGoodsInWorks("", _jobNo)
        UpdateJob()

        ReloadData()

    End Sub

    Private Sub btnPrintLoanCar_Click(sender As Object, e As EventArgs) Handles btnPrintLoanCar.Click
        ' A non-empty jobcard field 14 value 1 counts as a loan car, and the form is printed to
        ' preview keyed by field 47.
        If dms.data("Jobcard", 14, 1) <> "" Then

            Dim doc As New Functions()
            doc.Printer = Functions.PrintType.Preview

            doc.GetDocument("LOANCARFORM", dms.data("Jobcard", 47), 0, dmsuser.BranchNo)
        Else
            clsDmsData.DmsMsgbox("No Loan Car On Job", MsgBoxStyle.Information, "No Loan Car On Job")
        End If
    End Sub

    Private Sub BtnChangeAllInvoiceTo_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BtnChangeAllInvoiceTo.ItemClick
        Dim frmGenericOption As New frmChangeInvoiceTypeAllJobs
        ' The dialog is handed this form's dms object, so whatever it changes there is in place
        ' when WriteJob runs next.
        frmGenericOption.dms = dms
        frmGenericOption.ShowDialog()

        WriteJob()
        ReloadData()

    End Sub

    Private Sub tblClockings_MenuClick(RowNo As Integer, MenuNo As Integer) Handles tblClockings.MenuClick
        Try
            ' The integer menu number is compared with the string "0"; only menu 0 (CSV export) is
            ' handled.
            If MenuNo = "0" Then
                tblClockings.ExportCsv()
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub DmsCheckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles DmsCheckBox11.CheckedChanged
        Try

            ' The filter flips on each change, and an error during repopulation resets it to
            ' False.
            FilterNotes = Not FilterNotes

            populateNotes()


        Catch ex As Exception
            FilterNotes = False
        End Try
    End Sub

    Private Sub btnChangeVehicle_Click(sender As Object, e As EventArgs) Handles btnChangeVehicle.Click
        Try
            Using frmChangeJobVehicle As New frmChangeJobVehicle(dms.data("Jobcard", 1, 1))
                ' A cancelled dialog or an empty selected vehicle id leaves the job unchanged;
                ' Using disposes the dialog on every path.
                If frmChangeJobVehicle.ShowDialog(Me) <> Windows.Forms.DialogResult.OK Then
                    Exit Sub
                End If

                If frmChangeJobVehicle._selectedVehicleId = "" Then Exit Sub

                ' The new vehicle id goes into field 247, then the job is written, reloaded and
                ' the whole form repopulated.
                dms.data("Jobcard", 247) = frmChangeJobVehicle._selectedVehicleId

                WriteJob()
                ReloadData()


                Populate()

            End Using

        Catch ex As Exception
            WriteDiagnostics("btnChangeVehicle_Click - Error: " & ex.Message)
            clsDmsData.DmsMsgbox("Failed to change vehicle.", MsgBoxStyle.Exclamation, "Change Vehicle")
        End Try

    End Sub

    Private Sub btnRefresh_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnRefresh.ItemClick
        Try
            WriteJob()
            ReloadData()


        Catch ex As Exception
            WriteDiagnostics("btnRefresh_ItemClick - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub VehicleHistoryReport_Load(sender As Object, e As EventArgs) Handles VehicleHistoryReport.Load

    End Sub

    Private Sub BtnRemoveTech_Click(sender As Object, e As EventArgs) Handles BtnRemoveTech.Click

        Try
            ' Field 154 is cleared only when it holds a value.
            If dms.data("JobCard", 154) <> "" Then
                dms.data("JobCard", 154) = ""
            End If

        Catch ex As Exception
            WriteDiagnostics("frmWorkshopJobProcessing.vb_btnAllocateTech_Click - Error: " & ex.Message)
        End Try

        ' The update, reload and repopulate sit outside the Try, so they run even if clearing the
        ' field failed.
        UpdateJob()
        ReloadData()
        Populate()

    End Sub

    Private Sub BarButtonItem16_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles BarButtonItem16.ItemClick

        ' The dialog receives jobcard field 1 value 1, field 2, the job number and the code "K".
        Using frmSplitPayment As New frmSplitPyment(dms.data("Jobcard", 1, 1), dms.data("Jobcard", 2), _jobNo, "K")
            frmSplitPayment.ShowDialog()
        End Using
    End Sub

    Private Sub DmsCheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles DmsCheckBox5.CheckedChanged

    End Sub

    Private Async Sub FrmWorkshopJobProcessing_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Awaiting the reload first guarantees the Jobcard fields read by Populate and the
            ' work type match are loaded.
            Await ReloadDataAsync()

            Me.RibbonControl1.SelectedPage = Me.RibbonPage1

            Me.Populate()


            dms.createrecord("WorkTypeList", "PARAMETERS", "WORK.TYPE.LIST", clsDmsData.ReadAction.SendJSON)
            Dim c = dms.Dcount("WorkTypeList", 1)

            ' Each WorkTypeList position whose field 2 equals jobcard field 246 value 1 is stored,
            ' so the last match wins; with no match JobWorkType keeps its previous value.
            For i As Integer = 1 To c

                If dms.data("Jobcard", 246, 1) = dms.data("WorkTypeList", 2, i) Then
                    dms.data("JobWorkType", 1) = CStr(i)

                End If

            Next

            SetSignableButtonVisibility()


            Await SetVhc()


            _fsaWeb = New FSA_Web(dms, dmsuser)


            ' Or evaluates both licence checks; either licence is enough to show split payment.
            If dms.hasLicence("BUMPER") Or dms.hasLicence("KLARNA") Then
                Me.BtnSplitPayment.Visibility = DevExpress.XtraBars.BarItemVisibility.Always
                ' An empty field 231 value 1 hides the finance label; otherwise field 231 value 4
                ' "1" means Klarna and anything else Bumper.
                If System.StringExtensions.IsNullOrEmpty(dms.data("JobCard", 231, 1)) Then
                    Me.FinanceLabel.Visible = False
                Else
                    If dms.data("JobCard", 231, 4) = "1" Then
                        Me.FinanceLabel.Text = "Klarna Finance"

                    Else

                        Me.FinanceLabel.Text = "Bumper Finance"
                    End If
                    Me.FinanceLabel.Visible = True
                    ' Status codes 0, 1 and 2 colour the label red, yellow and green; any other
                    ' value keeps the existing colour.
                    Select Case dms.data("JobCard", 231, 1)
                        Case CStr(0) ' Blocked
                            Me.FinanceLabel.BackColor = Color.Red
                        Case CStr(1) ' Pending
                            Me.FinanceLabel.BackColor = Color.Yellow
                        Case CStr(2) ' Paid
                            Me.FinanceLabel.BackColor = Color.Green


                    End Select
                End If
            Else
                Me.BtnSplitPayment.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
            End If

            If dms.hasLicence("NAVIGATORVHC") Then
                Me.btnAuthoVhc.Enabled = True
                Me.btnAuthoriseAllVhc.Enabled = True
            End If

            ' The title joins the part of the job number before the first "." with jobcard field
            ' 2, so "1234.1" gives "1234-" followed by that field.
            Me.Text = _jobNo.Split(".")(0) & "-" & dms.data("Jobcard", 2)


        Catch ex As Exception
            ' An error at any step skips the steps after it and is only logged.
            WriteDiagnostics("frmWorkshopJobProcessing.vb_frmWorkshopJobProcessing_Load - Error: " & ex.Message)
        End Try
    End Sub


End Class
