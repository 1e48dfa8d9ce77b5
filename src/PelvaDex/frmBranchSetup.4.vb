' Maintains several branch-level settings areas on the branch setup form: the linked company, the
' UI skin, online enquiry rules and monitored email accounts, upselling operations with images,
' van drivers, house and make charges, and sales categories. Each area fills a named dms record,
' passes it to a server program through CallProg or a report's PopulateCallAsync, and for edits
' writes a PARAMETERS record back. Form fields carry state between handlers: row-click handlers
' store _selectedRule, _selectedAccount and selectedRow, which the delete, save and image handlers
' read afterwards. _enqManLoaded and _newMonitoredAccount record whether the enquiry page has been
' loaded and whether the next save adds an entry.
Imports System.IO
Imports System.Linq
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraTab
Imports TalvoTia
Imports DorleVo
Imports DorleVo.clsDmsData
Imports DmsObjects
Imports PelvaDex.frmManufacturerVehicleCode
Imports Navigator.Core.Common.Helpers
Imports WinFormHtmlEditor

Partial Public Class frmBranchSetup
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Edits the company whose number is held in attribute 6 of the in-memory Branch record.
    ''' </summary>
    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            Dim frm As New frmCompanySetup(dms.data("Branch", 6))
            frm.ShowDialog()
            ' Clearing the lookup name before setting it again makes the second assignment a real
            ' change of value, so the company lookup is rebuilt with any edits made in the dialog.
            txtCompanyNo.LookupItemName = ""
            txtCompanyNo.LookupItemName = "COMPANY.LIST"

        Catch ex As Exception
            WriteDiagnostics("frmBranchSetup_btnUpdate_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnNewCompany_Click(sender As Object, e As EventArgs) Handles btnNewCompany.Click
        Try
            ' The company list is read first so that Dcount reflects the current number of
            ' companies.
            dms.createrecord("Company", "PARAMETERS", "COMPANY.LIST")
            ' The new number is the current count plus one. For example, with three companies on
            ' the list the new company is "4".
            Dim companyNo As Integer = dms.Dcount("Company") + 1
            Dim frm As New frmCompanySetup(CStr(companyNo))
            frm.ShowDialog()
            txtCompanyNo.LookupItemName = ""
            txtCompanyNo.LookupItemName = "COMPANY.LIST"
            ' The branch is linked to the new number once the dialog closes, whatever the dialog's
            ' outcome.
            dms.data("Branch", 6) = CStr(companyNo)

        Catch ex As Exception
            WriteDiagnostics("frmBranchSetup_btnNewCompany_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub SkinRibbonGalleryBarItem1_GalleryItemClick(sender As Object, e As GalleryItemClickEventArgs) Handles SkinRibbonGalleryBarItem1.GalleryItemClick
        ' Only a Yes answer changes anything. The chosen caption and the branch number are sent to
        ' the server program, ThemeChanged is raised, and Save is called last.
        If DmsMsgbox("Changing theme will logout off navigator, Continue?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ThemeChanged = True
            dms.CreateRecordOnly("SKIN")
            dms.data("SKIN", 1) = e.Item.Caption
            dms.data("SKIN", 2) = dmsuser.BranchNo
            dms.CallProg("WIN.DEVEXPRESS.SKIN.SET", dms.record("SKIN"))

            If e.Item.Caption = "NavigatorStandard.v1" Then
                ' The NavigatorStandard.v1 skin also switches the default font to Segoe UI 9
                ' before the save.
                WindowsFormsSettings.DefaultFont = New Font("Segoe UI", 9.0F)
            End If

            Save()
        End If
    End Sub


#Region "Online Enquiry Management"

    Private Sub tabSalesSettings_SelectedPageChanged(sender As Object, e As TabPageChangedEventArgs) Handles tabSalesSettings.SelectedPageChanged
        Try
            ' The enquiry page loads only on its first selection. loadOnlineEnquiryManagement sets
            ' _enqManLoaded, so later visits skip the reload.
            If tabSalesSettings.SelectedTabPage.Name = "tbPageCollector" Then

                If _enqManLoaded = False Then

                    dms.PleaseWait("")
                    ' Reads the redirect settings into the emailRedirect record, which
                    ' txtRedirect_DmsUpdated later writes back and re-reads.
                    dms.createrecord("emailRedirect", "PARAMETERS", "WEB.SALES.ADVERT.INDEX")
                    loadOnlineEnquiryManagement()
                    populateMonitoredEmailAccounts()
                    dms.PleaseWaitClear()

                End If


            End If
        Catch ex As Exception
            WriteDiagnostics("frmBranchSetup_tabSalesSettings_SelectedPageChanged - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub loadOnlineEnquiryManagement()
        Try
            ' The flag is set before the call, so a failed load is not retried on the next visit
            ' to the page.
            _enqManLoaded = True

            dms.CreateRecordOnly("enqSettings")
            dms.data("enqSettings", 1) = dmsuser.BranchNo
            ' Fills the rules report asynchronously, with the branch number as attribute 1.
            ' Create, edit and delete call this method again to refresh the list.
            rptEnquiryManagement.PopulateCallAsync("WIN.BRANCH.INTERNET.ENQUIRY.MANAGEMENT", dms.record("enqSettings"))

        Catch ex As Exception
            WriteDiagnostics("frmBranchSetup_loadOnlineEnquiryManagement - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub rptEnquiryManagement_RowSelected(RowNo As Integer) Handles rptEnquiryManagement.RowSelected
        Try
            ' Column 0 holds the rule id and column 1 its name. True opens the editor in edit
            ' mode; the create handler passes False with empty strings.
            Dim ruleId = rptEnquiryManagement(RowNo, 0)
            Dim ruleName = rptEnquiryManagement(RowNo, 1)

            Dim frm As New frmBranchOnlineEnquiryManagement(ruleId, True, ruleName)
            frm.ShowDialog()

            ' The list reloads only when the editor reports OK. The form is disposed explicitly
            ' because a form shown with ShowDialog is not disposed when it closes.
            If frm.DialogResult = DialogResult.OK Then
                loadOnlineEnquiryManagement()
            End If

            frm.Dispose()

        Catch ex As Exception
            WriteDiagnostics("frmBranchSetup_rptEnquiryManagement_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCreateEnquirySetting_Click(sender As Object, e As EventArgs) Handles btnCreateEnquirySetting.Click
        Try
            Dim frm As New frmBranchOnlineEnquiryManagement("", False, "")
            frm.ShowDialog()

            If frm.DialogResult = DialogResult.OK Then
                loadOnlineEnquiryManagement()
            End If

            frm.Dispose()

        Catch ex As Exception
            WriteDiagnostics("frmBranchSetup_btnCreateEnquirySetting_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnDeleteEnquirySetting_Click(sender As Object, e As EventArgs) Handles btnDeleteEnquirySetting.Click
        Try
            ' _selectedRule is set only by rptEnquiryManagement_RowClicked, so nothing is deleted
            ' until a row has been clicked.
            If _selectedRule = Nothing Then
                Exit Sub
            End If

            'Get Object 
            dms.createrecord("edit", "PARAMETERS", "WEB.SALES.ADVERT.INDEX")

            'Delete Data
            For index = 1 To 8
                ' The selected rule is passed to Delete for each of attributes 1 to 8, and the
                ' record is then written as a whole.
                dms.Delete("edit", index, _selectedRule)
            Next

            'Write Object
            dms.WriteRecord("edit")
            ' Clearing the selection means a second click does nothing until another row is
            ' clicked.
            _selectedRule = Nothing

            loadOnlineEnquiryManagement()

        Catch ex As Exception
            WriteDiagnostics("frmBranchSetup_btnDeleteEnquirySetting_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub populateMonitoredEmailAccounts()
        Try
            'Get Object 
            dms.createrecord("monitoredAccSettings", "PARAMETERS", "SALES.EMAIL.ACCOUNTS")

            'Works out the number of entries & loads data into table
            Dim numOfEntries = dms.Dcount("monitoredAccSettings")
            With tblMonitoredAccounts
                .ClearTable()
                .Cols = 2
                .ColHeaderDesc(1) = "id"
                ' Column 1 is hidden at width 0. It holds the 1-based position of the entry, which
                ' the row handler uses as the value index into the settings record.
                .ColWidth(1) = 0
                .ColHeaderDesc(2) = "Account Name"
                .ColWidth(2) = 181

                For index = 1 To numOfEntries
                    ' Each row pairs a position with attribute 2 at that position. For example,
                    ' two accounts give rows (1, first name) and (2, second name).
                    .AddRow(New String() {index, dms.data("monitoredAccSettings", 2, index)})
                Next

            End With

        Catch ex As Exception
            WriteDiagnostics("frmBranchSetup_populateMonitoredEmailAccounts - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub tblMonitoredAccounts_RowSelected(RowNo As Integer) Handles tblMonitoredAccounts.RowSelected
        Try
            'Enable save button
            btnSaveMonitoredAccSettings.enabled = True

            'Selected Line variable
            _selectedAccount = tblMonitoredAccounts.data(RowNo, 1)

            'Assign Selected record data to text fields
            For i = 1 To 6
                dms.data("monitoredAcc", i) = dms.data("monitoredAccSettings", i, _selectedAccount)
            Next

            ' Attribute 4 is stored as "true" or "false" but held as "1" or "0" in the working
            ' record. Any value other than "false", including an empty one, becomes "1".
            If dms.data("monitoredAccSettings", 4, _selectedAccount) = "false" Then
                dms.data("monitoredAcc", 4) = "0"
            Else
                dms.data("monitoredAcc", 4) = "1"
            End If

        Catch ex As Exception
            WriteDiagnostics("frmBranchSetup_tblMonitoredAccounts_RowSelected - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnAddMonitoredAccount_Click(sender As Object, e As EventArgs) Handles btnAddMonitoredAccount.Click
        Try
            btnSaveMonitoredAccSettings.Text = "Save"
            btnSaveMonitoredAccSettings.enabled = True

            'Set new line variable
            _newMonitoredAccount = True

            'Make Text Fields Editable
            txtServerName.Enabled = True
            txtUserName.Enabled = True
            txtPassword.Enabled = True
            txtProtocol.Enabled = True
            txtPortNo.Enabled = True
            chkSsl.enabled = True

            ' Blanks the working record so the new entry starts with no values.
            For i = 1 To 6
                dms.data("monitoredAcc", i) = ""
            Next

        Catch ex As Exception
            WriteDiagnostics("frmBranchSetup_btnAddMonitoredAccount_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSaveMonitoredAccSettings_Click(sender As Object, e As EventArgs) Handles btnSaveMonitoredAccSettings.Click
        Try
            ' The button's caption chooses the action: "Edit" only unlocks the fields, while
            ' "Save" writes the entry and locks the fields again.
            If btnSaveMonitoredAccSettings.Text = "Edit" Then
                btnSaveMonitoredAccSettings.Text = "Save"

                'Make Text Fields Editable
                txtServerName.Enabled = True
                txtUserName.Enabled = True
                txtPassword.Enabled = True
                txtProtocol.Enabled = True
                txtPortNo.Enabled = True
                chkSsl.enabled = True

            Else
                If _newMonitoredAccount = True Then
                    ' A new entry goes one past the current count. For example, with two accounts
                    ' the new one is written at position 3.
                    _selectedAccount = dms.DCount("monitoredAccSettings") + 1
                End If

                For i = 1 To 6
                    dms.data("monitoredAccSettings", i, _selectedAccount) = dms.data("monitoredAcc", i)
                Next

                ' Turns the working record's "1" or "0" back into the "true" or "false" text kept
                ' in the settings record.
                If dms.data("monitoredAcc", 4) = "1" Then
                    dms.data("monitoredAccSettings", 4, _selectedAccount) = "true"
                Else
                    dms.data("monitoredAccSettings", 4, _selectedAccount) = "false"
                End If

                dms.WriteRecord("monitoredAccSettings")

                'Don't want to rewrite this record when we click the row in monitored accounts
                dms.record("monitoredAccSettings").stringval = ""

                btnSaveMonitoredAccSettings.Text = "Edit"
                btnSaveMonitoredAccSettings.enabled = False

                txtServerName.Enabled = False
                txtUserName.Enabled = False
                txtPassword.Enabled = False
                txtProtocol.Enabled = False
                txtPortNo.Enabled = False
                chkSsl.enabled = False

                'Reset new Line variable
                _newMonitoredAccount = False

                'Repopulate Table With New Data
                populateMonitoredEmailAccounts()
            End If

        Catch ex As Exception
            WriteDiagnostics("frmBranchSetup_btnSaveMonitoredAccSettings_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub rptEnquiryManagement_RowClicked(rowno As Integer) Handles rptEnquiryManagement.RowClicked
        Try
            ' A single click only records the rule id for the delete button; opening the editor is
            ' left to RowSelected.
            _selectedRule = rptEnquiryManagement(rowno, 0)

        Catch ex As Exception
            WriteDiagnostics("frmBranchSetup_rptEnquiryManagement_RowClicked - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub txtRedirect_DmsUpdated() Handles txtRedirect.DmsUpdated
        Try
            ' Each update from the redirect field writes the whole emailRedirect record. Reading
            ' it again straight after keeps the in-memory copy in step with what was stored.
            dms.WriteRecord("emailRedirect")
            dms.createrecord("emailRedirect", "PARAMETERS", "WEB.SALES.ADVERT.INDEX")

        Catch ex As Exception
            WriteDiagnostics("frmBranchSetup_txtRedirect_DmsUpdated - Error: " & ex.Message)
        End Try
    End Sub


#End Region

#Region "Vehicle Add/Delete Makes"



    Private Sub add_makes_Checkbox_CheckedChanged(sender As Object, e As EventArgs) Handles add_makes_Checkbox.CheckedChanged

        ' Flips Enabled instead of reading Checked, so the list box stays in step with the
        ' checkbox only if both start in matching states.
        Makes_ListBox.Enabled = Not Makes_ListBox.Enabled

    End Sub

#End Region

#Region "Upselling"

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click

        Dim parameters() As Object = {True}
        ' The add-operation form is loaded by name from PrilaTec.dll with a single True argument,
        ' and the blank jobcard is handed to it through fromUpsell.
        frmAddOperation = Functions.LoadMeByName("PrilaTec.dll", "PrilaTec.frmAddOperation", parameters)

        dms.CreateRecordOnly("jobcard")

        frmAddOperation.fromUpsell(dms.record("jobcard"))

        ' A cancelled dialog leaves without contacting the server.
        If frmAddOperation.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If

        dms.record("jobcard") = frmAddOperation.toUpsell

        dms.CreateRecordOnly("params")

        dms.data("params", 1) = dmsuser.BranchNo
        ' Maps chosen jobcard attributes into positional parameters: value 1 of attribute 8, then
        ' attributes 10, 7, 27, 55 and 9, with parameter 5 left blank.
        dms.data("params", 2) = dms.data("jobcard", 8, 1)
        dms.data("params", 3) = dms.data("jobcard", 10)
        dms.data("params", 4) = dms.data("jobcard", 7)
        dms.data("params", 5) = ""
        dms.data("params", 6) = dms.data("jobcard", 27)
        dms.data("params", 7) = dms.data("jobcard", 55)
        dms.data("params", 8) = dms.data("jobcard", 9)

        dms.CreateRecordOnly("res")
        dms.record("res") = dms.CallProg("WIN.WORKS.CREATE.UPSELLING", dms.record("params"))

        ' The server returns "1" in attribute 1 on success; any other text is shown to the user as
        ' it stands, and the list is refreshed either way.
        If dms.data("res", 1) <> "1" Then
            DmsMsgbox(dms.data("res", 1))
        End If

        getUpsellData()


    End Sub

    Private Sub getUpsellData()
        dms.CreateRecordOnly("params")

        dms.data("params", 1) = dmsuser.BranchNo

        ' The upsell list for the branch is loaded asynchronously. Add, delete and image upload
        ' all call this method again to show their changes.
        DmsReport1.PopulateCallAsync("WIN.WORKS.GET.UPSELLING", dms.record("params"))

    End Sub

    Private Sub TabControl1_SelectedPageChanged(sender As Object, e As TabPageChangedEventArgs) Handles tabMAC.SelectedPageChanged
        ' Reloads the upselling data each time the workshop page is selected, not only the first
        ' time.
        If tabMAC.SelectedTabPage Is tabWorkshop Then
            populateUpselling()
        End If

    End Sub

    Private Sub populateUpselling()

        ' Without the MYAUTOCOMPANION.UPSELLING licence, the group is not made visible here and no
        ' data is requested.
        If dmsuser.HasLicence("MYAUTOCOMPANION.UPSELLING") Then

            Me.GroupControl7.Visible = True
            getUpsellData()

        End If

    End Sub


    Private Sub DmsReport1_RowSelected2(rowNo As Integer) Handles DmsReport1.RowSelected2
        dms.CreateRecordOnly("params")

        dms.data("params", 1) = dmsuser.BranchNo
        ' Report rows are zero-based while the server positions are one-based. For example,
        ' selecting the first row (0) deletes entry 1. No confirmation is asked first.
        dms.data("params", 2) = rowNo + 1
        dms.record("res") = dms.CallProg("WIN.WORKS.DELETE.UPSELLING", dms.record("params"))
        getUpsellData()

    End Sub

    Private Sub DmsButton2_Click(sender As Object, e As EventArgs) Handles DmsButton2.Click
        ' selectedRow is set only by DmsReport1_RowClicked, so uploading an image needs a row to
        ' have been clicked first.
        If selectedRow = Nothing Then
            Exit Sub

        End If

        addimage()

    End Sub

    Private Sub DmsReport1_RowClicked(rowno As Integer) Handles DmsReport1.RowClicked
        ' Column 4 is loaded into the web browser control, and the row number is stored one-based
        ' to match the server positions.
        DmsWebBrowser1.Url = DmsReport1(rowno, 4)
        selectedRow = rowno + 1
    End Sub

    Private Sub addimage()
        Try
            Dim ofdImage As New OpenFileDialog
            ofdImage.Reset()
            ofdImage.Filter = "JPEG|*.jpg"
            ofdImage.Multiselect = False
            ofdImage.Title = "Search for Image"
            ofdImage.ShowHelp = True
            ' The dialog's result is not checked. If it is cancelled, FileName is empty and
            ' ReadAllBytes throws, which lands in the Catch below.
            ofdImage.ShowDialog()
            ofdImage.Dispose()

            'Local Variables
            Dim fileImageStr As Integer = selectedRow
            Dim fileFullPath As String = ofdImage.FileName
            ' The name is built from the branch and the position. For example, branch 2 with the
            ' third row selected gives "upsellingImage_2_3.jpg".
            Dim fileName As String = "upsellingImage_" & dmsuser.BranchNo & "_" & fileImageStr.ToString & ".jpg"
            Dim fileClientPath As String = FolderHelper.CombinedPath(FolderHelper.ServerImagesDirectory, fileName)

            dms.WriteFileAsync(fileClientPath, System.IO.File.ReadAllBytes(fileFullPath))

            'Update values
            dms.CreateRecordOnly("params")

            dms.data("params", 1) = dmsuser.BranchNo
            dms.data("params", 2) = fileImageStr
            dms.data("params", 3) = fileName

            ' After the file is sent, the PATCH call records the file name against the same
            ' position, and the list is reloaded.
            dms.CallProg("WIN.WORKS.PATCH.UPSELLING", dms.record("params"))
            getUpsellData()

        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmManageImage.addimage_Click - Error: " & ex.Message)
        End Try
    End Sub

#End Region



#Region "Van Drivers"
    Private Sub btnAddDrivers_Click(sender As Object, e As EventArgs) Handles btnAddDrivers.Click
        ' Empty id and name open the driver form for a new driver. The list is repopulated after
        ' either form closes, whatever the dialog result.
        Dim frm As New DmsParts.frmVanDriver("", "")
        frm.ShowDialog()
        PopulateVanDrivers()
    End Sub

    Private Sub rptVanDrivers_RowSelected2(rowNo As Integer) Handles rptVanDrivers.RowSelected2
        ' Columns 0 and 1 of the selected row give the driver id and name to edit.
        Dim vanDriverId As String = rptVanDrivers(rowNo, 0)
        Dim vanDriverName As String = rptVanDrivers(rowNo, 1)

        Dim frmVanDriveredit As New DmsParts.frmVanDriver(vanDriverId, vanDriverName)
        frmVanDriveredit.ShowDialog()
        PopulateVanDrivers()
    End Sub

#End Region

#Region "House Charges"

    Public Sub PopulateHouseCharges()
        Try
            dms.CreateRecordOnly("HouseCharges")
            dms.data("HouseCharges", 1) = dmsuser.BranchNo()
            ' The server's reply replaces the request record. SaveHouseChargeValues later copies
            ' its attributes 1 and 2 into the Branch record. Errors here go to a message box, not
            ' the diagnostics log.
            dms.record("HouseCharges") = dms.CallProg("WIN.HOUSE.CHARGES.GET", dms.record("HouseCharges"))
        Catch ex As Exception
            DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, "Error Retrieving House Charges")
        End Try
    End Sub

#End Region

#Region "Make Charges"

    Private Sub btnAddMakeCharge_Click(sender As Object, e As EventArgs) Handles btnAddMakeCharge.Click
        Try
            ' Empty strings open the charge form for a new make charge; the list refreshes only on
            ' OK.
            Dim f As Form = New frmVehicleMakeCharge("", "", "")
            f.ShowDialog()
            If f.DialogResult = Windows.Forms.DialogResult.OK Then
                PopulateMakeCharges()
            End If
        Catch ex As Exception
            DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, "Error Adding Charge")
        End Try
    End Sub

    Public Sub PopulateMakeCharges()
        Try
            dms.CreateRecordOnly("MakeCharges")
            dms.data("MakeCharges", 1) = dmsuser.BranchNo()
            rptMakeCharges.PopulateCallAsync("WIN.HOUSE.CHARGE.MAKES.GET", dms.record("MakeCharges"))
        Catch ex As Exception
            DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, "Error Retrieving Make Charges")
        End Try
    End Sub

    Private Sub rptMakeCharges_RowSelected2(rowNo As Integer) Handles rptMakeCharges.RowSelected2
        Try
            ' Columns 0 to 2 of the selected row carry the make id, make name and service charge
            ' into the edit form.
            Dim makeID As String = rptMakeCharges(rowNo, 0)
            Dim makeName As String = rptMakeCharges(rowNo, 1)
            Dim serviceCharge As String = rptMakeCharges(rowNo, 2)
            Dim f As New frmVehicleMakeCharge(makeID, makeName, serviceCharge)
            f.ShowDialog()

            If f.DialogResult = Windows.Forms.DialogResult.OK Then
                PopulateMakeCharges()
            End If
        Catch ex As Exception
            DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, "Error Retrieving Make Charge!")
        End Try
    End Sub

#End Region

#Region "Sales Categories"

    Private Sub PopulateSalesCategories()
        Try
            dms.CreateRecordOnly("SalesCategories")
            dms.data("SalesCategories", 1) = dmsuser.BranchNo()
            dms.record("SalesCategories") = dms.CallProg("WIN.HOUSE.CHARGES.SALES.CATEGORIES.GET", dms.record("SalesCategories"))

            ' Category entries start at attribute 3, each with its name as value 1 and its flag as
            ' value 2. For example, a count of 5 produces rows from attributes 3, 4 and 5.
            Dim count As Integer = dms.Dcount("SalesCategories", 0)

            If _dsSalesCategories.Tables.Contains("Data") Then
                ' The old "Data" table is removed first because adding a second table with the
                ' same name to a DataSet throws.
                _dsSalesCategories.Tables.Remove("Data")
            End If

            Dim dt As DataTable = _dsSalesCategories.Tables.Add("Data")
            dt.Columns.Add("Category", GetType(String))
            dt.Columns.Add("Applied To This Category?", GetType(Boolean))
            dt.AcceptChanges()

            For i As Integer = 3 To count
                Dim dr As DataRow = dt.NewRow()
                dr("Category") = dms.data("SalesCategories", i, 1)
                ' CType accepts text such as "True" or numeric text. An empty flag throws, which
                ' abandons the whole load and shows the error message.
                dr("Applied To This Category?") = CType(dms.data("SalesCategories", i, 2), Boolean)
                dt.Rows.Add(dr)
            Next

            _dvSalesCategories = _dsSalesCategories.Tables("Data").DefaultView

            With rptSalesCtegories
                .DataSource = _dvSalesCategories
                .DataMember = "Data"
                .Splits(0).DisplayColumns(0).Width = 80
                .Splits(0).DisplayColumns(1).Width = 80
                ' Only the applied flag can be edited in the grid; category names are read-only.
                .EditColumn(0, False)
                .EditColumn(1, True)
            End With


        Catch ex As Exception
            DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, "Error Retrieving Sales Categories!")
        End Try

    End Sub

#End Region

#Region "Save House Charges, Make Charges & Sales Categories"

    Private Sub SaveHouseCharges()
        Try
            ' Values are saved before categories, and each of these methods reports its own
            ' errors.
            SaveHouseChargeValues()
            SaveHouseChargeCategories()
        Catch ex As Exception
            DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, "Error Saving House Charges!")
        End Try
    End Sub


    Private Sub SaveHouseChargeValues()
        Try
            ' The two house charge values are copied into attributes 37 and 38 of the in-memory
            ' Branch record; nothing in this method writes that record.
            dms.data("Branch", 37) = dms.data("HouseCharges", 1)
            dms.data("Branch", 38) = dms.data("HouseCharges", 2)

        Catch ex As Exception
            DmsMsgbox(ex.message, MsgBoxStyle.exclamation, "Error Saving House Charge Values!")
        End Try
    End Sub

#End Region

End Class
