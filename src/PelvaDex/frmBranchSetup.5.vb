' Branch setup values are read and saved through named `dms` record buffers, each filled in and
' passed to a named server routine with `CallProg`/`CallProgAsync` or read and written with
' `createrecord`/`WriteRecord`. It covers house-charge sales categories, a skin colour, the
' MyAutoCompanion settings and its email and SMS templates, a vehicle makes checklist, and a van
' drivers grid. The records stay in `dms` under their names between calls, so several save and
' click handlers only work after the matching populate step has run. For example, "MACEmail",
' "MACSettings" and "MacSms" must be loaded before their save buttons send them.
Imports DmsObjects
Imports DorleVo
Imports TalvoTia.frmDmsBase
Imports PrideRel
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraEditors.Controls
Imports Extensions
Imports DevExpress.Utils.Menu

Partial Public Class frmBranchSetup
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Attribute 1 carries the branch number, and attributes 2 and 3 are parallel multivalue lists
    ''' taken from the grid's first two columns. Grid rows are zero-based but value positions are
    ''' one-based, so three rows become values 1 to 3. Errors are shown in a message box and not
    ''' rethrown.
    ''' </summary>
    Private Sub SaveHouseChargeCategories()
        Try
            dms.CreateRecordOnly("SalesCategories")
            dms.data("SalesCategories", 1, 0, 0) = dmsuser.BranchNo
            For intindex As Integer = 0 To rptSalesCtegories.DataRowCount - 1
                dms.data("SalesCategories", 2, intindex + 1, 0) = rptSalesCtegories.Item(intindex, 0)
                dms.data("SalesCategories", 3, intindex + 1, 0) = rptSalesCtegories.Item(intindex, 1)
            Next
            ' The routine's reply overwrites the record that was sent.
            dms.record("SalesCategories") = dms.CallProg("WIN.HOUSE.CHARGES.SALES.CATEGORIES.SET", dms.record("SalesCategories"))
        Catch ex As Exception
            DorleVo.clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, "Error Saving House Charge Categories!")
        End Try
    End Sub

    Private Sub SkinPaletteRibbonGalleryBarItem1_GalleryItemClick(sender As Object, e As GalleryItemClickEventArgs)
    End Sub

    ''' <summary>
    ''' Every change of the colour is sent to the server at once, with no Try, so any exception goes
    ''' to the event caller. The branch number comes from the "BranchNo" record rather than from
    ''' `dmsuser.BranchNo`.
    ''' </summary>
    Private Sub ColorEdit1_EditValueChanged(sender As System.Object, e As System.EventArgs) Handles ColorEdit1.EditValueChanged
        dms.CreateRecordOnly("SKIN")

        dms.data("SKIN", 1, 0, 0) = ColorEdit1.EditValue.ToString
        dms.data("SKIN", 2, 0, 0) = dms.data("BranchNo", 1, 0, 0)

        dms.CallProg("WIN.DEVEXPRESS.SKIN.SET", dms.record("SKIN"))

    End Sub

    Private Sub tabGeneral_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles tabGeneral.Paint

    End Sub

    Private Sub PopulateMACEmail()
        Try
            ' The PARAMETERS item is keyed per branch, and all fields are returned in one cell, so
            ' the whole HTML body sits in attribute 1. `btnMACSaveEMail_Click` writes this same
            ' "MACEmail" record back.
            dms.createrecord("MACEmail", "PARAMETERS", "AUASSIST.WELCOME.EMAIL." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.AllReturnedFieldsInOneCell)

            DmsHTMLEmail1.HTMBody = dms.data("MACEmail", 1, 0, 0)


        Catch ex As Exception
            MsgBox("Error loading MyAutoCompanion email! Error: " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub PopulateMACEmailFields()
        Try
            Dim tblItem As DorleVo.DmsTable

            'Set the URL data
            dms.createrecord("MACAppLinks", "DMS.TEXT", "MYAUTOCOMPANION.APP.LINKS", DorleVo.clsDmsData.ReadAction.AllReturnedFieldsInOneCell)

            ' Column 1 holds the token and is given width 0, so only the description shows. The
            ' row handlers read column 1. The "MACAppLinks" record read above supplies attribute 1
            ' (iOS) and attribute 2 (Google), and these are appended in place of the two link
            ' tokens.
            tblItem = tblEmailFields
            tblItem.Cols = 2
            tblItem.ColWidth(1) = 0
            tblItem.ColHeaderDesc(1) = "Data"
            tblItem.ColWidth(2) = 100
            tblItem.ColHeaderDesc(2) = "Description"
            tblItem.resizeTable()

            tblItem.AddRow(New String() {"{Reg}", "Reg No"}, False, False)
            tblItem.AddRow(New String() {"{Make}", "Vehicle Make"}, False, False)
            tblItem.AddRow(New String() {"{Model}", "Vehicle Model"}, False, False)
            tblItem.AddRow(New String() {"{Name}", "Customer Name"}, False, False)
            tblItem.AddRow(New String() {"{IOSLink}", "Apple Store Link (IOS)"}, False, False)
            tblItem.AddRow(New String() {"{GoogleLink}", "Play Store Link (Google)"}, False, False)

            tblItem = Nothing

            ' The SMS table gets the same six rows in the same order as the email table.
            ' `tblSmsFields_RowSelected` depends on that order.
            tblItem = tblSmsFields
            tblItem.Cols = 2
            tblItem.ColWidth(1) = 0
            tblItem.ColHeaderDesc(1) = "Data"
            tblItem.ColWidth(2) = 100
            tblItem.ColHeaderDesc(2) = "Description"
            tblItem.resizeTable()

            tblItem.AddRow(New String() {"{Reg}", "Reg No"}, False, False)
            tblItem.AddRow(New String() {"{Make}", "Vehicle Make"}, False, False)
            tblItem.AddRow(New String() {"{Model}", "Vehicle Model"}, False, False)
            tblItem.AddRow(New String() {"{Name}", "Customer Name"}, False, False)
            tblItem.AddRow(New String() {"{IOSLink}", "Apple Store Link (IOS)"}, False, False)
            tblItem.AddRow(New String() {"{GoogleLink}", "Play Store Link (Google)"}, False, False)

            tblItem = Nothing

        Catch ex As Exception
            MsgBox("Error loading MyAutoCompanion email fields! Error: " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' The settings reply is kept in "MACSettings", which the save button sends back, so this must
    ''' run before that save.
    ''' </summary>
    Private Sub PopulateMACSettings()
        Try
            tabMACSettings.PageVisible = True

            dms.CreateRecordOnly("MACSettings")
            dms.data("MACSettings", 1, 0, 0) = dmsuser.BranchNo
            dms.record("MACSettings") = dms.CallProg("WIN.MYAUTOCOMPANION.SETTINGS.GET", dms.record("MACSettings"))

        Catch ex As Exception
            MsgBox("Error loading MyAutoCompanion settings! Error: " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub btnSaveMACSettings_Click(sender As System.Object, e As System.EventArgs) Handles btnSaveMACSettings.Click
        Try
            ' The button is disabled while the call runs to block repeat clicks, and it is
            ' re-enabled on both the success and the error paths.
            btnSaveMACSettings.Enabled = False

            'Save the settings
            dms.CreateRecordOnly("MACResult")
            dms.record("MACResult") = dms.CallProg("WIN.MYAUTOCOMPANION.SETTINGS.SET", dms.record("MACSettings"))
            ' A reply with attribute 1 equal to 0 signals failure, and the reason is in attribute
            ' 2. Any other value is taken as success, and nothing is shown.
            If dms.data("MACResult", 1, 0, 0) = 0 Then
                MsgBox("Error saving MyAutoCompanion settings! Error: " & dms.data("MACResult", 2, 0, 0))
            End If

            btnSaveMACSettings.Enabled = True

        Catch ex As Exception
            MsgBox("Error saving MyAutoCompanion settings! Error: " & ex.Message)
            btnSaveMACSettings.Enabled = True

        End Try
    End Sub

    Private Sub btnMACSaveEMail_Click(sender As Object, e As EventArgs) Handles btnMACSaveEMail.Click
        Try
            btnMACSaveEMail.Enabled = False

            'Save the system email
            dms.data("MACEmail", 1, 0, 0) = DmsHTMLEmail1.HTMBody
            ' The record is written back to the same PARAMETERS item it was read from in
            ' `PopulateMACEmail`.
            dms.WriteRecord("MACEmail")

            btnMACSaveEMail.Enabled = True

        Catch ex As Exception
            MsgBox("Error saving MyAutoCompanion settings! Error: " & ex.Message)
            btnMACSaveEMail.Enabled = True

        End Try
    End Sub

    Private Sub tblEmailFields_RowSelected(RowNo As Integer) Handles tblEmailFields.RowSelected
        Try
            'Appends selected field to the current html body
            Select Case tblEmailFields.data(RowNo, 1, 1)
                Case "{IOSLink}"
                    DmsHTMLEmail1.HTMBody = DmsHTMLEmail1.HTMBody & dms.data("MACAppLinks", 1, 0, 0)
                Case "{GoogleLink}"
                    DmsHTMLEmail1.HTMBody = DmsHTMLEmail1.HTMBody & dms.data("MACAppLinks", 2, 0, 0)
                Case Else
                    DmsHTMLEmail1.HTMBody = DmsHTMLEmail1.HTMBody & tblEmailFields.data(RowNo, 1, 1)
            End Select

        Catch ex As Exception
            MsgBox("Error adding MyAutoCompanion email fields! Error: " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub tblSmsFields_RowSelected(RowNo As Integer) Handles tblSmsFields.RowSelected
        Try
            ' The token is read from `tblEmailFields` using the SMS row number, which gives the
            ' same token because both tables hold identical rows. The result goes into attribute 1
            ' of "MacSms", which is created when the SMS tab is selected.
            Select Case tblEmailFields.data(RowNo, 1, 1)
                Case "{IOSLink}"
                    dms.data("MacSms", 1, 0, 0) = dms.data("MacSms", 1, 0, 0) & dms.data("MACAppLinks", 1, 0, 0)
                Case "{GoogleLink}"
                    dms.data("MacSms", 1, 0, 0) = dms.data("MacSms", 1, 0, 0) & dms.data("MACAppLinks", 2, 0, 0)
                Case Else
                    dms.data("MacSms", 1, 0, 0) = dms.data("MacSms", 1, 0, 0) & tblEmailFields.data(RowNo, 1, 1)
            End Select

        Catch ex As Exception
            MsgBox("Error adding MyAutoCompanion email fields! Error: " & ex.Message, MsgBoxStyle.Exclamation)
        End Try
    End Sub

    Private Sub tabctrlMAC_Click(sender As Object, e As EventArgs) Handles tabctrlMAC.Click

    End Sub

    Private Sub tabctrlMAC_SelectedPageChanged(sender As Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles tabctrlMAC.SelectedPageChanged
        ' This reads the SMS text on every switch to that page, so the "MacSms" record is rebuilt
        ' each time.
        If tabctrlMAC.SelectedTabPage Is tabMACSms Then
            dms.createrecord("MacSms", "PARAMETERS", "MYAUTOCOMPANION.SMS." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.AllReturnedFieldsInOneCell)
        End If
    End Sub

    Private Sub btnSaveMacSms_Click(sender As Object, e As EventArgs) Handles btnSaveMacSms.Click
        ' This writes whatever "MacSms" currently holds, with no error handling.
        dms.WriteRecord("MacSms")
    End Sub

    Private Async Sub PopulateCheckBox()
        Try
        ' `Async Sub` means callers cannot await this method, so every failure is caught here.
        dms.CreateRecordOnly("haveMakes")
        dms.record("hasMakes") = Await dms.CallProgAsync("RETURN.HAVEMAKES", dms.record("hasMakes"))
        ' The flag is stored as text, converted to Int16 and then to Boolean, so any non-zero
        ' value checks the box. Only the exact value 1 enables the list.
        add_makes_Checkbox.Checked = Convert.ToBoolean(Convert.ToInt16(dms.data("hasMakes", 1, 0, 0)))

        If dms.data("hasMakes", 1, 0, 0) = 1 Then
            Makes_ListBox.Enabled = True
        Else
            Makes_ListBox.Enabled = False
        End If
        dms.CreateRecordOnly("temp")
        dms.CreateRecordOnly("makes")
        dms.record("makes") = Await dms.CallProgAsync("RETURN.MAKES", dms.record("temp"))
        For i As Integer = 1 To dms.record("makes").DCount
            ' Makes are upper-cased as they are added, starting at value position 1 up to the
            ' record's `DCount`.
            Me.Makes_ListBox.Items.Add(dms.data("makes", i, 0, 0).ToUpper)
        Next

        dms.CreateRecordOnly("chosenMakes")
        dms.record("chosenMakes") = Await dms.CallProgAsync("GET.CHOSEN.MAKES", dms.record("chosenMakes"))

        ' Each list item is compared against every chosen make, with both sides upper-cased, so
        ' case differences in the stored values still tick the item.
        For i As Integer = 0 To Makes_ListBox.Items.Count - 1
            For j As Integer = 1 To dms.record("chosenMakes").DCount
                If dms.data("chosenMakes", j, 0, 0).ToString.ToUpper = Makes_ListBox.Items.Item(i).ToString.ToUpper Then
                    Me.Makes_ListBox.SetItemChecked(i, True)
                End If
            Next
        Next

        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, "Error Loading Makes")
        End Try
    End Sub
    Private Async Sub saveMakes()
        Try
        dms.CreateRecordOnly("temp")
        dms.CreateRecordOnly("haveMakes")
        ' `Convert.ToInt16` turns True into 1 and False into 0, so the flag is sent as "1" or "0".
        dms.data("haveMakes", 1, 0, 0) = Convert.ToInt16(add_makes_Checkbox.Checked).ToString
        Await dms.CallProgAsync("GET.HAVEMAKES", dms.record("haveMakes"))

        dms.CreateRecordOnly("selectedMakes")
        ' Checked items are zero-based and are written to one-based value positions. For example,
        ' two ticked makes fill positions 1 and 2.
        For i As Integer = 0 To (Makes_ListBox.CheckedItems.Count) - 1
            dms.data("selectedMakes", i + 1, 0, 0) = Makes_ListBox.CheckedItems(i).ToString.ToUpper
        Next
        ' This is awaited only after the flag call has completed, so the two server calls run in
        ' order.
        Await dms.CallProgAsync("SAVE.CHOOSEN.MAKES", dms.record("selectedMakes"))
        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, "Error Saving Makes")
        End Try
    End Sub

    Private Async Sub PopulateVanDrivers()
        Try

            dms.CreateRecordOnly("Drivers")
            ' The branch number is the only input, and the grid is filled directly from the
            ' routine's reply.
            dms.data("Drivers", 1, 0, 0) = dmsuser.BranchNo
            Await rptVanDrivers.PopulateCallAsync("WIN.PARTS.VANS.GET", dms.record("Drivers"), False)

        Catch ex As Exception
            clsDmsData.DmsMsgbox(ex.Message, MsgBoxStyle.Exclamation, "rptVanDrivers Error")
        End Try
    End Sub
End Class
