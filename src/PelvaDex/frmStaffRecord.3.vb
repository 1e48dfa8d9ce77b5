' Loads, saves and audits one staff record through a single button that switches between Load and
' Save, keyed by _StaffNo. Loading reads Staff and keeps a copy of it in StaffAudit. Saving writes
' Staff, the password log and the StaffList entry, and adds an audit entry when the record differs
' from that copy. It then clears the form so the next number can be loaded. After either path the
' privilege, branch, manager and team tables are redrawn, and saving a new user also sends two
' HTML emails built from the saved record.
Imports DorleVo

Partial Public Class frmStaffRecord
    Inherits TalvoTia.frmDmsBase

    Private Sub FrmStaffRecord_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' StaffList is read here so other routines can look names up by staff number. The save
            ' path reads it again before changing it.
            dms.createrecord("StaffList", "PROFILE.TABLES", "6", clsDmsData.ReadAction.Normal)
            dms.CreateRecordOnly("StaffAudit")
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_frmStaffRecord_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub BtnLoadSave_Click(sender As Object, e As EventArgs) Handles btnLoadSave.Click
        Try
            ' A non-empty _StaffNo means a record is loaded and the button reads Save. An empty
            ' one means the text box holds a number to load.
            If _StaffNo <> "" Then 'Save Record
                ' Field 9 holds the password set through the password dialog. If it is empty,
                ' saving stops here and nothing is written.
                If dms.get_data("Staff", 9, 0, 0) = "" Then
                    clsDmsData.DmsMsgbox("Please create a password!", MsgBoxStyle.Exclamation, "Staff Record")
                    Exit Sub
                End If

                DmsAddress1.SaveAddress()
                ' UpdatePrivileges rebuilds Staff field 54 from the Privilege flags, so it must
                ' run before Staff is written below.
                UpdatePrivileges()


                ' changed is set to 1 only when the password dialog returns OK, so the log grows
                ' only after a new password is entered.
                If changed = 1 Then
                    Dim passLogKey As String = "PASS." & _StaffNo
                    dms.createrecord("PassLog", "PARAMETERS", passLogKey, clsDmsData.ReadAction.Normal)

                    Dim recno As Integer

                    ' With 3 entries already logged, recno is 3, so the new password and date go
                    ' to position 4 of fields 1 and 2.
                    recno = dms.get_Dcount("PassLog", 0, 0)

                    dms.set_data("PassLog", recno + 1, 1, 0, dms.get_data("Staff", 9, 0, 0))
                    dms.set_data("PassLog", recno + 1, 2, 0, clsDmsData.Date())

                    dms.WriteRecord("PassLog")
                    changed = 0
                End If

                ' When field 61 value 3 is "0", value 4 is also set to "0" before the write.
                If dms.get_data("Staff", 61, 3, 0) = "0" Then
                    dms.set_data("Staff", 61, 4, 0, "0")
                End If

                'Save Staff Record
                dms.WriteRecord("Staff")

                ' StaffList is read again just before the change, so the write starts from the
                ' stored copy and not the one read when the form opened.
                dms.createrecord("StaffList", "PROFILE.TABLES", "6", clsDmsData.ReadAction.Normal)

                'Save Staff List
                dms.set_data("StaffList", 1, _StaffNo, 0, dms.get_data("Staff", 1, 0, 0))
                ' Position _StaffNo of field 1 takes the name, and position _StaffNo of field 2
                ' takes the email from Staff field 4 value 3, lowercased.
                dms.set_data("StaffList", 2, _StaffNo, 0, dms.get_data("Staff", 4, 3, 0).ToLower)

                ' When Staff field 14 value 2 is set, the list name gets a leading "*". The
                ' StartsWith test stops repeat saves from adding more, so "Smith" becomes "*Smith"
                ' once and stays that way.
                If dms.get_data("Staff", 14, 2, 0) <> "" And dms.get_data("StaffList", 1, CInt(dms.get_datanumeric("StaffNo", 1, 0, 0)), 0).StartsWith("*") = False Then
                    dms.set_data("StaffList", 1, CInt(dms.get_datanumeric("StaffNo", 1, 0, 0)), 0, "*" & dms.get_data("StaffList", 1, CInt(dms.get_datanumeric("StaffNo", 1, 0, 0)), 0))
                End If

                ' The emails are sent while Staff still holds the saved values, before it is
                ' cleared below.
                If isItNew Then
                    SendNewEmail()
                End If

                dms.WriteRecord("StaffList")
                ' The audit check compares against the copy taken at load, so it must run before
                ' Staff is cleared.
                WriteStaffAuditRecord()

                'now clear for next record
                dms.CreateRecordOnly("StaffNo")
                ' Because StaffNo and Staff are cleared here, the refresh after the If shows an
                ' empty form.
                dms.CreateRecordOnly("Staff")
                isItNew = False

                sender.text = "Load"
                ' Making this the accept button lets Enter press it again, so the next number can
                ' be typed and loaded.
                Me.AcceptButton = sender
                txtStaffNo.Enabled = True
                txtStaffNo2.Enabled = True
                _StaffNo = ""

                If requiresSaving Then
                    save()
                End If

                'clear tables
                tableSkills.ClearTable()
                tableHolidays.ClearTable()
                DmsTextBox23.Text = ""


            Else 'Load Staff Record
                ' A fresh load starts with no password change pending.
                changed = 0

                'get staff number
                Dim staffNoValue As Double = CDbl(txtStaffNo.Text)
                _StaffNo = txtStaffNo.Text

                ' The number is compared as a Double, so "01" or "1.0" is caught as well as "1".
                ' Text that is not a number makes CDbl throw, which goes to the catch with nothing
                ' loaded.
                If staffNoValue = 1 And dmsuser.StaffNo <> "1" Then
                    _StaffNo = ""
                    clsDmsData.DmsMsgbox("Cannot Access DMS Staff Record!", MsgBoxStyle.Exclamation, "Staff Record")
                    Exit Sub
                End If

                clearcache()

                dms.createrecord("Staff", "STAFF", _StaffNo, clsDmsData.ReadAction.Normal)
                ' StaffAudit keeps a copy of the record as read, and WriteStaffAuditRecord
                ' compares against it at save.
                dms.set_record("StaffAudit", dms.get_record("Staff"))

                txtGarsatroStaffNo.Vmc = dmsuser.BranchNo

                ' An empty field 1 means no record exists under that number. The form then stays
                ' in Load mode with _StaffNo cleared, so the next click tries to load again.
                If dms.get_data("Staff", 1, 0, 0) <> "" Then
                    sender.text = "Save"
                    ' With no accept button, pressing Enter no longer triggers a save.
                    Me.AcceptButton = Nothing
                    txtStaffNo.Enabled = False
                    txtStaffNo2.Enabled = False
                Else
                    _StaffNo = ""
                    sender.text = "Load"
                End If

                ' Field 58 is set to 10000 only when both it and field 20 are empty, so a value in
                ' either one is kept.
                If dms.get_data("Staff", 20, 0, 0) = "" AndAlso dms.get_data("Staff", 58, 0, 0) = "" Then
                    dms.set_data("Staff", 58, 0, 0, 10000)
                End If

            End If
            ' These calls run after both load and save. After a save they show the cleared record.
            dms.RefreshControls()
            PopulatePrivileges()
            PopulateBranches()
            PopulateStaffManaged()
            PopulateTeams()
            LoadTech()
            DmsAddress1.GetAddress()

            ' LoadStaffAuditRecord takes the staff number from the StaffNo record, not from
            ' _StaffNo.
            LoadStaffAuditRecord()
        Catch ex As Exception
            WriteDiagnostics("frmStaffRecord_btnLoadSave_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub WriteStaffAuditRecord()
        ' The whole records are compared as strings. Any changed field, including privileges or
        ' password, gives one audit entry, and an unchanged save gives none.
        If dms.get_record("StaffAudit").StringVal <> dms.get_record("Staff").StringVal Then
            dms.CreateRecordOnly("StaffAuditWrite")
            ' Field 1 is the staff number and field 2 is the user doing the save. The server
            ' program's reply replaces the record.
            dms.set_data("StaffAuditWrite", 1, 0, 0, dms.get_data("StaffNo", 1, 0, 0))
            dms.set_data("StaffAuditWrite", 2, 0, 0, dmsuser.StaffNo)
            dms.set_record("StaffAuditWrite", dms.CallProg("WIN.WRITE.STAFF.RECORD.AUDIT", dms.get_record("StaffAuditWrite")))
        End If
    End Sub

    Private Sub LoadStaffAuditRecord()
        dms.CreateRecordOnly("StaffAuditView")
        dms.set_data("StaffAuditView", 1, 0, 0, dms.get_data("StaffNo", 1, 0, 0))
        ' The report fills asynchronously, so the click handler can return before its rows appear.
        StaffAuditRecordReport.PopulateCallAsync("WIN.VIEW.STAFF.RECORD.AUDIT", dms.get_record("StaffAuditView"), False)
    End Sub

    Private Sub SendNewEmail()
        ' Without an email address in Staff field 4 value 3, neither message is sent.
        If dms.get_data("staff", 4, 3, 0) <> "" Then
            'send HTML email to help desk
            Dim reportbody As String = ""
            reportbody = "The new user (" & dms.get_data("staff", 1, 0, 0) & ") is created On: " & dms.ServerName & "<br>"
            reportbody += "Department: " & DmsLookup2.SelectedText & "<br>"
            ' Each flag comes from the Privilege record filled by PopulatePrivileges. CheckBoolean
            ' turns "1" into True and "0" or empty into False.
            reportbody += "Do not Allow Export of Reports to spreadsheet: " & CheckBoolean(dms.get_data("Privilege", 56, 0, 0)) & "<br>"
            reportbody += "Not Allow Discounting: " & CheckBoolean(dms.get_data("Privilege", 61, 0, 0)) & "<br>"
            reportbody += "*************Sales system*********************<br>"
            reportbody += "Sales Toolkit: " & CheckBoolean(dms.get_data("Privilege", 5, 0, 0)) & "<br>"
            reportbody += "Sales Managers Toolkit: " & CheckBoolean(dms.get_data("Privilege", 6, 0, 0)) & "<br>"
            reportbody += "Vehicle Administrators Toolkit: " & CheckBoolean(dms.get_data("Privilege", 7, 0, 0)) & "<br>"
            reportbody += "Vehicle Parameters: " & CheckBoolean(dms.get_data("Privilege", 8, 0, 0)) & "<br>"
            ' This line reads the lookup control's text rather than a Privilege slot, so text that
            ' is not a whole number shows as False.
            reportbody += "Vehicle Admin Access: " & CheckBoolean(DmsLookup9.SelectedText) & "<br>"
            reportbody += "Mark Enquiries as Lost (Sales Toolkit): " & CheckBoolean(dms.get_data("Privilege", 33, 0, 0)) & "<br>"
            reportbody += "Sales Order Processing: " & CheckBoolean(dms.get_data("Privilege", 35, 0, 0)) & "<br>"
            reportbody += "Raising of Sales Orders Not Permitted: " & CheckBoolean(dms.get_data("Privilege", 39, 0, 0)) & "<br>"
            reportbody += "Allow to re-open a deal?: " & CheckBoolean(dms.get_data("Privilege", 38, 0, 0)) & "<br>"
            reportbody += "Allow to Invoice (with no access to Vehicle Administration)?: " & CheckBoolean(dms.get_data("Privilege", 41, 0, 0)) & "<br>"
            reportbody += "Allow to Deliver (with no access to Vehicle Administration)?: " & CheckBoolean(dms.get_data("Privilege", 42, 0, 0)) & "<br>"
            reportbody += "Allow to View Profit (with no access to Vehicle Administration)?: " & CheckBoolean(dms.get_data("Privilege", 55, 0, 0)) & "<br>"
            reportbody += "*************Service*************************<br>"
            reportbody += "Service Reception: " & CheckBoolean(dms.get_data("Privilege", 17, 0, 0)) & "<br>"
            reportbody += "Managers Toolkit: " & CheckBoolean(dms.get_data("Privilege", 19, 0, 0)) & "<br>"
            reportbody += "Technicians Clock: " & CheckBoolean(dms.get_data("Privilege", 19, 0, 0)) & "<br>"
            reportbody += "Service Digital Reception: " & CheckBoolean(dms.get_data("Privilege", 60, 0, 0)) & "<br>"
            reportbody += "Manually Add Technicians Clockings (for themselves): " & CheckBoolean(dms.get_data("Privilege", 40, 0, 0)) & "<br>"
            reportbody += "Parameters: " & CheckBoolean(dms.get_data("Privilege", 20, 0, 0)) & "<br>"
            reportbody += "Warranty: " & CheckBoolean(dms.get_data("Privilege", 32, 0, 0)) & "<br>"
            reportbody += "Create Job on Sales Vehicle?: " & CheckBoolean(dms.get_data("Privilege", 37, 0, 0)) & "<br>"
            reportbody += "*************Retail**************************<br>"
            reportbody += "Shop Manager: " & CheckBoolean(dms.get_data("Privilege", 1, 0, 0)) & "<br>"
            reportbody += "Head Office System: " & CheckBoolean(dms.get_data("Privilege", 2, 0, 0)) & "<br>"
            reportbody += "Authorise Purchase Orders: " & CheckBoolean(dms.get_data("Privilege", 2, 0, 0)) & "<br>"
            reportbody += "*************Marketing***********************<br>"
            reportbody += "Receptionists Toolkit: " & CheckBoolean(dms.get_data("Privilege", 21, 0, 0)) & "<br>"
            reportbody += "Campaigns and Service Follow Up: " & CheckBoolean(dms.get_data("Privilege", 22, 0, 0)) & "<br>"
            reportbody += "View New Customers: " & CheckBoolean(dms.get_data("Privilege", 23, 0, 0)) & "<br>"
            reportbody += "User Defined Fields Maintenance: " & CheckBoolean(dms.get_data("Privilege", 24, 0, 0)) & "<br>"
            reportbody += "Delete Customer / Vehicle?: " & CheckBoolean(dms.get_data("Privilege", 36, 0, 0)) & "<br>"
            reportbody += "*************Parts***************************<br>"
            reportbody += "Point of Sale: " & CheckBoolean(dms.get_data("Privilege", 9, 0, 0)) & "<br>"
            reportbody += "View/Update Parts Records: " & CheckBoolean(dms.get_data("Privilege", 10, 0, 0)) & "<br>"
            reportbody += "Goods In: " & CheckBoolean(dms.get_data("Privilege", 11, 0, 0)) & "<br>"
            reportbody += "Return Old Units: " & CheckBoolean(dms.get_data("Privilege", 12, 0, 0)) & "<br>"
            reportbody += "Stock Check: " & CheckBoolean(dms.get_data("Privilege", 13, 0, 0)) & "<br>"
            reportbody += "Stock Order: " & CheckBoolean(dms.get_data("Privilege", 14, 0, 0)) & "<br>"
            reportbody += "Managers Toolkit: " & CheckBoolean(dms.get_data("Privilege", 15, 0, 0)) & "<br>"
            reportbody += "Kits Setup: " & CheckBoolean(dms.get_data("Privilege", 16, 0, 0)) & "<br>"

            ' The first message goes to the help desk and is sent under the new user's name and
            ' address.
            dms.CreateRecordOnly("email")
            dms.set_data("email", 1, 0, 0, "HelpDesk") 'Name
            dms.set_data("email", 2, 0, 0, "helpdesk@vendor.example") 'email address
            dms.set_data("email", 3, 0, 0, dms.get_data("staff", 1, 0, 0)) 'from name
            dms.set_data("email", 4, 0, 0, dms.get_data("staff", 4, 3, 0)) 'from email
            dms.set_data("email", 5, 0, 0, "New user") 'subject
            dms.set_data("email", 6, 0, 0, "") 'attachment
            dms.set_data("email", 10, 0, 0, reportbody) 'body
            dms.CallProg("WIN.SEND.HTML.EMAIL", dms.get_record("email"))

            'send staff welcome email to new user
            dms.CreateRecordOnly("email")
            dms.createrecord("htmlEmail", "DMS.TEXT", "WELCOME.EMAIL", clsDmsData.ReadAction.Normal)
            ' The welcome text comes from DMS.TEXT item WELCOME.EMAIL, with /NAME/, /STAFFNUM/ and
            ' /PASS/ replaced by the name, staff number and password.
            Dim body As String = dms.get_data("htmlEmail", 1, 0, 0).Replace("/NAME/", dms.get_data("Staff", 1, 0, 0)).Replace("/STAFFNUM/", dms.get_data("StaffNo", 1, 0, 0)).Replace("/PASS/", dms.get_data("Staff", 9, 0, 0))
            dms.set_data("email", 1, 0, 0, dms.get_data("staff", 1, 0, 0)) 'Name
            dms.set_data("email", 2, 0, 0, dms.get_data("staff", 4, 3, 0)) 'email address
            dms.set_data("email", 3, 0, 0, "DMS Support") 'from name
            dms.set_data("email", 4, 0, 0, "support@vendor.example") 'from email
            dms.set_data("email", 5, 0, 0, "Welcome to SysaTra") 'subject
            dms.set_data("email", 6, 0, 0, "") 'attachment
            dms.set_data("email", 10, 0, 0, body) 'body
            dms.CallProg("WIN.SEND.HTML.EMAIL", dms.get_record("email"))
        End If
    End Sub

End Class
