' Builds a telephone message about a customer and sends it to a staff member. A search fills the
' customer object, then Populate loads its name, phone list and assigned salesman into the shared
' "Customer" record held by dms. Choosing a phone row or message option rebuilds the message text
' in field 3 of that record, and picking a staff row sets field 4. Send checks the record, posts a
' "Message" record to WIN.CUSTOMER.CONTACT, forwards any activities the host returns through
' NavigatorFga, then calls ResetRecord. ResetRecord replaces the customer object, clears the
' record and lets the history tab load again.
Imports TalvoTia
Imports DorleVo

Public Class frmCustomerTeleMessage

    ''' <summary>
    ''' ResetRecord replaces this object, so any reference to it held elsewhere stops tracking the
    ''' form's current customer.
    ''' </summary>
    Private customer As New Customer

    Public Sub New()
        InitializeComponent()
        ' Creates the "Customer" record before any handler reads or writes it; later code only
        ' resets it.
        dms.CreateRecordOnly("Customer")
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Try
            ' Clearing first means the old customer's data is gone even if the search throws.
            ResetRecord()

            customer.SearchCustomer("")
            Populate()
            ' Update is enabled only after a search; ResetRecord disables it again.
            btnUpdate.Enabled = True

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerTeleMessage.btnSearch_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub Populate()
        Try
            dms.resetrecord("Customer")
            ' In the Customer record, field 1 holds the name, 2 the chosen phone number, 3 the
            ' message text, and field 4 holds the staff number (value 1) and staff name (value 2).
            dms.set_data("Customer", 1, 0, 0, customer.CustomerName)

            ' Populate the telephone list
            dms.CreateRecordOnly("tmp")
            ' The customer id is the only argument passed to the host programs that follow.
            dms.set_data("tmp", 1, 0, 0, customer.CustomerMainId)
            rptTelNos.GroupBar = False
            ' Not awaited, so the phone list may still be filling while the salesman lookup below
            ' runs.
            rptTelNos.PopulateCallAsync("WIN.CUSTOMER.TELEPHONE.LIST", dms.get_record("tmp"), False)


            ' Assigned salesman
            dms.CreateRecordOnly("Salesman")
            ' The record returned by the host program replaces Salesman. Field 2 is copied as the
            ' staff number and field 1 as the name.
            dms.set_record("Salesman", dms.CallProg("WIN.GET.CUSTOMER.SALESMAN", dms.get_record("tmp")))

            'Populate Staff name, staff Number
            dms.set_data("Customer", 4, 1, 0, dms.get_data("Salesman", 2, 0, 0))
            ' The assigned salesman becomes the default recipient, and the user can override this
            ' by choosing a row in the staff list.
            dms.set_data("Customer", 4, 2, 0, dms.get_data("Salesman", 1, 0, 0))

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerTeleMessage.Populate - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub rptStaffList_RowSelected(ByVal RowNo As Integer) Handles rptStaffList.RowSelected
        Try
            ' Column 0 is stored as the staff number, and the name is column 2 followed by a space
            ' and column 1.
            dms.set_data("Customer", 4, 1, 0, rptStaffList.Item(RowNo, 0))
            dms.set_data("Customer", 4, 2, 0, rptStaffList.Item(RowNo, 2) & " " & rptStaffList.Item(RowNo, 1))
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerTeleMessage.rptStaffList_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' All three option buttons share this handler, and UpdateText reads their current state, so
    ''' switching options gives the same text whichever event fires first.
    ''' </summary>
    Private Sub radioCallTransferred_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radioCallTransferred.CheckedChanged, _
                                                                                                                        radioCallBack.CheckedChanged, _
                                                                                                                        radioFreeText.CheckedChanged

        Try
            UpdateText()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerTeleMessage.radioCallTransferred_CheckedChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub UpdateText()
        Try
            Dim tmpText As String = ""

            ' Set the text according to the tel no selected.
            If radioCallBack.Checked Then tmpText = "Please Call Back on " & dms.get_data("Customer", 2, 0, 0)
            ' The options are checked in order, so the last checked one sets the text. If none is
            ' checked, or free text is checked, the text is empty.
            If radioCallTransferred.Checked Then tmpText = "Call put through - Tel No : " & dms.get_data("Customer", 2, 0, 0)
            If radioFreeText.Checked Then tmpText = ""

            ' Written even when empty, so choosing free text wipes any generated message.
            dms.set_data("Customer", 3, 0, 0, tmpText)

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerTeleMessage.UpdateText - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub rptTelNos_RowSelected(ByVal RowNo As Integer) Handles rptTelNos.RowSelected
        Try
            ' The number must be stored before UpdateText so the message picks up the new number.
            dms.set_data("Customer", 2, 0, 0, rptTelNos.Item(RowNo, 1))

            UpdateText()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerTeleMessage.rptTelNos_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTextBox2_DmsUpdated() Handles DmsTextBox2.DmsUpdated
        Try
            UpdateText()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerTeleMessage.DmsTextBox2_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        Try
            ' Validate form.
            If dms.get_data("Customer", 4, 2, 0) = "" Then
                ' Only the staff name value is checked. The number in value 1 is what gets sent as
                ' the target.
                clsDmsData.DmsMsgbox("No Staff Member selected for telephone message", MsgBoxStyle.Exclamation, "Telephone Message")
                Exit Sub
            End If

            If dms.get_data("Customer", 3, 0, 0) = "" Then
                clsDmsData.DmsMsgbox("No message Entered!", MsgBoxStyle.Exclamation, "Telephone Message")
                Exit Sub
            End If

            ' Each value is written into a fresh Message record. The trailing comments give the
            ' meaning of the known fields.
            dms.CreateRecordOnly("Message")
            dms.set_data("Message", 1, 0, 0, dms.get_data("Customer", 3, 0, 0))                 'notes
            dms.set_data("Message", 2, 0, 0, "1")                                               'priority
            dms.set_data("Message", 3, 0, 0, clsDmsData.Date())                                 'date
            dms.set_data("Message", 4, 0, 0, clsDmsData.Time())                                 'time
            dms.set_data("Message", 5, 1, 0, dms.get_data("Customer", 4, 1, 0))                 'target staff
            dms.set_data("Message", 7, 0, 0, "Telephone Message")                               'subject
            dms.set_data("Message", 8, 1, 0, "5")
            ' The sender is the logged-in user, and the customer id links the message to the
            ' customer.
            dms.set_data("Message", 10, 0, 0, TalvoTia.frmDmsBase.dmsuser.StaffNo)
            dms.set_data("Message", 11, 0, 0, customer.CustomerMainId)
            dms.set_data("Message", 12, 0, 0, 0)
            ' Default no diaries
            dms.set_data("Message", 13, 0, 0, "15")
            dms.CreateRecordOnly("Result")
            ' Field 3 of the result is the activity count, and fields 4 to 10 are parallel lists
            ' indexed from 1 to that count.
            dms.set_record("Result", dms.CallProg("WIN.CUSTOMER.CONTACT", dms.get_record("Message")))

            Dim iCount As Integer = 0
            Try
                ' An empty or non-numeric count leaves iCount at 0, so no activities are
                ' forwarded.
                iCount = Int32.Parse(dms.get_data("Result", 3, 0, 0))
            Catch
            End Try

            If iCount > 0 Then
                WriteDiagnostics("FGAUK Active, sending " & iCount & " activity message(s)", Nothing)
                Dim Fga As DmsManufacturerInterfaces.NavigatorFga = New DmsManufacturerInterfaces.NavigatorFga(TalvoTia.frmDmsBase.dmsuser.BranchNo, "", "")

                ' With a count of 2, value 1 and then value 2 of each field are read, and each
                ' activity is sent in its own SendActivity call.
                For i As Integer = 1 To iCount
                    Dim Activity As String = dms.get_data("Result", 4, i, 0)
                    Dim Comments As String = dms.get_data("Result", 5, i, 0)
                    Dim DateTime As String = dms.get_data("Result", 6, i, 0)
                    Dim Diary As String = dms.get_data("Result", 7, i, 0)
                    Dim Teamworkactivitycode As String = dms.get_data("Result", 8, i, 0)
                    Dim Staffnumber As String = dms.get_data("Result", 9, i, 0)
                    Dim Branchnumber As String = dms.get_data("Result", 10, i, 0)
                    Dim UpdateStatus As DmsManufacturerInterfaces.DmsAdf.Activity = Fga.MakeFgaActivity(Activity, _
                                                                                                        DmsManufacturerInterfaces.NavigatorFga. _
                                                                                                        GetActivityType(Teamworkactivitycode), _
                                                                                                        Comments, _
                                                                                                        Diary, _
                                                                                                        Staffnumber, _
                                                                                                        Branchnumber)

                    Fga.SendActivity(New DmsManufacturerInterfaces.DmsAdf.Activity() {UpdateStatus})

                Next
                ' If an exception happens in the loop, control goes to the outer catch, and these
                ' calls and ResetRecord are skipped.
                Fga.Terminate()
                Fga.Dispose()
            End If

            ' Reset record.
            ResetRecord()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerTeleMessage.btnSend_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the form to a blank state: empty record, new customer, empty history on the first
    ''' tab, Update disabled, and controls refreshed to show it.
    ''' </summary>
    Private Sub ResetRecord()
        Try
            dms.resetrecord("Customer")

            customer = Nothing
            customer = New Customer

            tableHistory.ClearReport()
            ' Clearing the flag lets the next customer's history load when its tab is opened.
            _HistoryUpdated = False
            TabControl1.SelectedTabPage = TabPage1

            btnUpdate.Enabled = False
            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerTeleMessage.ResetRecord - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Set once history loading starts, so switching tabs back and forth does not call the host
    ''' again for the same customer.
    ''' </summary>
    Private _HistoryUpdated As Boolean = False
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedPageChanged
        Try
            If TabControl1.SelectedTabPage Is tabHistory And Not _HistoryUpdated Then
                PopulateHistory()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerTeleMessage.TabControl1_SelectedIndexChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub PopulateHistory()
        Try
            ' With no customer loaded, the flag stays false, so opening the tab after a later
            ' search still loads history.
            If customer.CustomerMainId = "" Then Exit Sub

            _HistoryUpdated = True

            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, customer.CustomerMainId)
            tableHistory.PopulateCallAsync("WIN.GET.CUSTOMER.HISTORY", dms.get_record("tmp"), False)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerTeleMessage.PopulateHistory - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Try
            ' Populate runs afterwards and resets the Customer record, so any chosen phone number
            ' and message text are cleared and the salesman becomes the recipient again.
            customer.DisplayCustomer(False)
            customer.CustomerId = customer.CustomerId
            Populate()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerTeleMessage.btnUpdate_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated

    End Sub

    ''' <summary>
    ''' Awaiting the staff list makes the sort and group bar settings apply only after its data has
    ''' arrived. Errors after the await are still caught here.
    ''' </summary>
    Private Async Sub frmCustomerTeleMessage_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            dms.CreateRecordOnly("tmp")
            ' The staff list is limited to the logged-in user's branch.
            dms.set_data("tmp", 1, 0, 0, TalvoTia.frmDmsBase.dmsuser.BranchNo)
            Await rptStaffList.PopulateCallAsync("WIN.STAFF.LIST", dms.get_record("tmp"), False)
            rptStaffList.DataSource.Sort = "Surname"
            rptStaffList.GroupBar = False
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerTeleMessage.frmCustomerTeleMessage_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
