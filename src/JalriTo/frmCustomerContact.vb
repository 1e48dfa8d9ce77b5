' Collects one customer contact in a dialog and saves it through the back-end program
' WIN.CUSTOMER.CONTACT. The constructor starts a fresh temporary "Contact" record and seeds it.
' The checkboxes write the contact type and outcome flags into field 8 as they change. SaveContact
' fills the remaining fields, sends the record, and forwards the activities returned in the
' "fgaAct" record to whichever licensed outside systems apply. The _isClosing flag ties Save,
' Cancel and the window's Closing event together, so closing the window also saves but a save or
' cancel already under way does not save twice.
Imports System.ComponentModel
Imports DorleVo.DmsLookup
Imports MinoZa
Imports DmsObjects
Imports DorleVo
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Mask
Imports DmsObjects.User
Imports Navigator.Core.Common

Friend Class frmCustomerContact 'Adapted from 4.2 bralador.wdm.win.customer.contact.bas

    ''' <summary>
    ''' Raised only at the end of a save that the back-end accepted without a "0" status, just
    ''' before the form closes, so listeners can refresh the customer's view.
    ''' </summary>
    Public Event contactCreated()
    Dim _followUp As Boolean = False
    Dim _enquiryNo As String
    Dim customerid As String
    ''' <summary>
    ''' True means a close is already under way or the contact is finished. The Closing handler
    ''' reads it to decide whether to save. SaveContact sets it back to False when a save fails
    ''' before the back-end stores the contact, which makes the Closing handler cancel the close.
    ''' </summary>
    Dim _isClosing As Boolean = False

    Public Sub New(custid As String, FollowUp As Boolean, EnquiryNo As String, Salesman As String, Optional NextContactDate As String = "")
        InitializeComponent()
        customerid = custid
        ' Wipes and recreates the temporary Contact record so nothing from a previous contact
        ' carries over into this one.
        dms.createrecord("Contact", "PARAMETERS", "TEMP", clsDmsData.ReadAction.delTEMP)
        _followUp = FollowUp
        _enquiryNo = EnquiryNo

        If NextContactDate <> "" Then
            ' Field 3 is the review date that CheckForFollowUpDate tests at save time.
            dms.set_data("Contact", 3, 0, 0, NextContactDate)
        End If

        ' The checkbox layout and default salesman are applied only when an enquiry number is
        ' given; without one the designer's visibility stands. A follow-up offers only lost sale
        ' and order taken as outcomes, while a first contact offers cold call, new or used enquiry
        ' and order taken. Note is hidden in both cases.
        If _enquiryNo <> "" Then
            If _followUp = True Then
                chkColdCall.Visible = False
                chkNewEnquiry.Visible = False
                chkUsedEnquiry.Visible = False
                chkNote.Visible = False
                chkLostSale.Visible = True
                chkOrderTaken.Visible = True
            Else
                chkColdCall.Visible = True
                chkNewEnquiry.Visible = True
                chkUsedEnquiry.Visible = True
                chkNote.Visible = False
                chkLostSale.Visible = False
                chkOrderTaken.Visible = True
            End If

            'Set default Salesman if supplied.
            If Salesman <> "" Then
                ' Filling field 5 value 1 here makes Load leave it alone. Field 10 is overwritten
                ' with the current user's staff number in SaveContact.
                dms.set_data("Contact", 5, 1, 0, Salesman)
                dms.set_data("Contact", 10, 0, 0, Salesman)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows text in the user's diagnostic window only when both a user and a diagnostic object
    ''' exist. Any failure is only logged.
    ''' </summary>
    Private Sub Diagnostics(ByVal Text As String)
        Try
            If IsNothing(dmsuser) = False AndAlso IsNothing(DmsObjects.User.Diag) = False Then DmsObjects.User.Diag.ShowMsg(Text)
        Catch ex As Exception

            WriteDiagnostics("JalriTo.frmCustomerContact.Diagnostics - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmCustomerContact_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            'Set contact staff No. to staff No of user
            If dms.get_data("Contact", 5, 1, 0) = "" Then dms.set_data("Contact", 5, 1, 0, dmsuser.StaffNo)
            dms.set_data("Contact", 8, 1, 0, "2") 'contact type (default to customer enquiry)

            ' Checking either box fires the shared CheckedChanged handler. It replaces the default
            ' type with "3" for a follow-up, or writes "2" again for a new enquiry.
            If _followUp Then
                chkFollowUp.Checked = True
            Else
                chkNewEnquiry.Checked = True
            End If

            Me.Tag = dms.get_record("Customer").StringVal 'Assign a customer record to the Tag  property of this form

        Catch ex As Exception

            WriteDiagnostics("JalriTo.frmCustomerContact.frmCustomerContact_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Try
            ' Nothing else re-enables the button except a No answer at the follow-up prompt or a failed save.
            btnSave.Enabled = False 'Prevents user clicking again when slow server

            SaveContact()


        Catch ex As Exception

            WriteDiagnostics("JalriTo.frmCustomerContact.btnSave_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    ''' <summary>
    ''' Returns False when the save must ask about a missing review date: field 3 is empty, lost
    ''' sale is unchecked, and the type in field 8 value 1 is anything but "5". Despite its name,
    ''' isNote is True for every type except 5, so a note never needs a date. For example, type "3"
    ''' with an empty date gives False, while type "5" gives True. An exception also gives False,
    ''' which leads to the prompt.
    ''' </summary>
    Private Function CheckForFollowUpDate() As Boolean
        Try


            ' Enforce re-schedule follow-up date, unless it is a lost sale.

            Dim res As String = dms.get_data("Contact", 3, 0, 0)
            Dim isLostSale As Boolean = chkLostSale.Checked
            Dim isNote As Boolean = (dms.get_data("Contact", 8, 1, 0) <> "5")

            If res.Equals(String.Empty) And isLostSale = False And isNote = True Then Return False
            Return True
        Catch ex As Exception

            WriteDiagnostics("JalriTo.frmCustomerContact.CheckForFollowUpDate - Error: " & ex.Message, Nothing)
            Return False
        End Try
    End Function

    Private Sub SaveContact()
        Dim contactSaved As Boolean = False
        Try


            WriteDiagnostics("Saving Contact...", Nothing)
            ' When called from the Closing handler, _isClosing is already True. A missing date
            ' then ends the method without prompting or saving, and the close goes ahead without
            ' the contact.
            If (CheckForFollowUpDate() = False) Then

                'has not closed dialog popup
                If _isClosing Then Exit Sub

                ' On Yes, the contact is saved below with no review date. Only No turns the Save
                ' button back on.
                If (XtraMessageBox.Show("All non lost sale contacts must have a future review date. The previous reminder will be removed." & vbCrLf & "Continue?", "Customer Contact", Windows.Forms.MessageBoxButtons.YesNo) = DialogResult.No) Then
                    btnSave.Enabled = True
                    Exit Sub
                End If
            End If

            'Contact"/10 is the contact's salesman. Also ensure letters reflect the change
            dms.set_data("Contact", 10, 0, 0, dmsuser.StaffNo)
            dms.set_data("Contact", 11, 0, 0, MainCustomerid) 'the main customer record is "11", sales and finance, or WIP customer
            dms.set_data("Contact", 16, 0, 0, _enquiryNo)
            If ChkCalender.Checked Then dms.set_data("Contact", 12, 0, 0, "1")

            'Insert an FGA Activity here

            Dim fgacct As New DmsManufacturerInterfaces.NavigatorFga(dmsuser.BranchNo, "", "")

            ' Fields 18 and 19 tell the back-end, as "1" or "0", whether the NRCA and sgb updates
            ' further down will run. They must be set before the callprog.
            If dms.hasLicence("NRCA") Then
                dms.set_data("Contact", 18, 0, 0, "1")
            Else
                dms.set_data("Contact", 18, 0, 0, "0")
            End If

            If dms.hasLicence("SUZUKICA") Then
                dms.set_data("Contact", 19, 0, 0, "1")
            Else
                dms.set_data("Contact", 19, 0, 0, "0")
            End If


            ' Creates an empty fgaAct record ahead of the back-end reply that replaces it.
            dms.CreateRecordOnly("fgaAct")
            Dim str As String = dms.get_data("Contact", 1, 0, 0)
            Dim lst As New List(Of String)
            Dim i As Integer = 0

            ' Each line yielded by NoteLines goes into field 1 at value i, counting from 1, and
            ' the Contact record is written after every line.
            For Each part As String In NoteLines(str)
                i += 1
                lst.Add(part)
                dms.set_data("Contact", 1, i, 0, part)
                dms.WriteRecord("Contact")
            Next

            ' The back-end reply becomes the fgaAct record. From here on the contact counts as
            ' stored, so a later exception no longer re-enables Save or keeps the form open for a
            ' retry.
            dms.set_record("fgaAct", dms.callprog("WIN.CUSTOMER.CONTACT", dms.get_record("Contact")))
            contactSaved = True

            ' A status of "0" in reply field 1 ends the dialog as cancelled. It skips the outside
            ' updates and the contactCreated event.
            If dms.get_data("fgaAct", 1, 0, 0) = "0" Then
                Me.DialogResult = DialogResult.Cancel
                Exit Sub
            End If

            If dms.hasLicence("FGAUK") Then

                If fgacct.DealerIsActive Then
                    ' The activity count comes from fgaAct field 3. An empty or non-numeric value
                    ' fails to parse and leaves 0, so nothing is sent.
                    Dim count As Integer = 0
                    Try
                        count = Integer.Parse(dms.get_data("fgaAct", 3, 0, 0))
                    Catch
                    End Try

                    If count > 0 Then
                        dms.PleaseWait("Updating FGAUK with customer contact details...")
                        Try
                            WriteDiagnostics("FGAUK interactions are active for this dealer:", Nothing)
                            WriteDiagnostics("FGAUK end-point url: " & fgacct.EndPointUrl, Nothing)
                            WriteDiagnostics(count & " activities returned", Nothing)
                            Dim fgacodes As Collection = New Collection
                            ' Activity values 1 to count are spread across fgaAct fields 4 to 10,
                            ' one multivalue per activity.
                            For ci As Integer = 1 To count
                                Dim LeadID As String = dms.get_data("fgaAct", 4, ci, 0)
                                Dim ActEvent As String = dms.get_data("fgaAct", 5, ci, 0)
                                Dim DateStamp As String = dms.get_data("fgaAct", 6, ci, 0) '(inserted by BRALADOR when saving a contact)
                                Dim Entry As String = dms.get_data("fgaAct", 7, ci, 0) '(description of the activity, NOT the fgacode)
                                Dim fcode As String = dms.get_data("fgaAct", 8, ci, 0) '(FGA Activity Code)
                                Dim staffno As String = dms.get_data("fgaAct", 9, ci, 0) 'Current staff number
                                Dim SalesTeamID As String = dms.get_data("fgaAct", 10, ci, 0) 'Sales Team ID

                                ' Activities without a code are skipped, and a code already sent
                                ' in this save is not sent again. With codes A, B, A, only the
                                ' first two activities go out. The Collection is 1-based, hence
                                ' the inner loop from 1.
                                If fcode <> "" Then
                                    Dim duplicate As Boolean = False
                                    For iCode As Integer = 1 To fgacodes.Count
                                        If fcode = fgacodes.Item(iCode) Then duplicate = True
                                    Next


                                    If duplicate = False Then
                                        fgacodes.Add(fcode)
                                        Dim logmsg As String = "Sending activity number " & ci & " with FGACODE=" & fcode
                                        logmsg += " described as " & ActEvent & " LEADID=" & LeadID & " DATESTAMP=" & DateStamp
                                        WriteDiagnostics(logmsg, Nothing)
                                        'Call the Activity web service
                                        'methods for each call will support different parameters
                                        Dim fgaact As DmsManufacturerInterfaces.DmsAdf.Activity = fgacct.MakeFgaActivity(LeadID, DmsManufacturerInterfaces.NavigatorFga.GetActivityType(fcode), ActEvent, Entry, staffno, SalesTeamID)
                                        ' Each activity is sent in its own one-element array. The
                                        ' responses are only logged and never change the outcome
                                        ' of the save.
                                        Dim res As DmsManufacturerInterfaces.NavigatorFga.DispositionResult = fgacct.SendActivity(New DmsManufacturerInterfaces.DmsAdf.Activity() {fgaact})
                                        WriteDiagnostics("Response from FGA:", Nothing)
                                        WriteDiagnostics(fgacct.LastResponseText, Nothing)
                                        WriteDiagnostics("Returned from FGAUK send disposition, Result:", Nothing)
                                        WriteDiagnostics("Count of responses = " + res.ResponseCount.ToString(), Nothing)
                                        For Lp As Integer = 1 To res.ResponseCount
                                            WriteDiagnostics("Response Item " & Lp & " Response Code : " & res(Lp).ResponseCode, Nothing)
                                            WriteDiagnostics("Response Item " & Lp & " Success       : " & res(Lp).Successful.ToString(), Nothing)
                                            WriteDiagnostics("Response Item " & Lp & " Message       : " & res(Lp).ErrorMessage, Nothing)
                                        Next Lp


                                    End If
                                End If
                            Next


                            ' Terminate is reached only when the loop throws nothing. The wait
                            ' message is cleared after the Try either way.
                            WriteDiagnostics("Terminating FGA class...", Nothing)
                            fgacct.Terminate()

                        Catch ex As Exception
                            WriteDiagnostics("Error with FGAUK Activity: " & ex.Message, Nothing)
                        End Try


                        dms.PleaseWaitClear()

                    End If
                Else
                    WriteDiagnostics("FGAUK is not active for this dealer", Nothing)
                End If

            End If

            If dms.hasLicence("NRCA") Then
                ' NRCA receives the customer id, an attribute mark, and then the whole fgaAct
                ' reply. The wait message is cleared even if addActivity throws. Such an exception
                ' reaches the outer handler and is only logged, because the contact is already
                ' stored.
                Dim actions() As String = dms.get_record("fgaAct").StringVal.Split(clsDmsData.AM)
                dms.CreateRecordOnly("nrca")
                dms.get_record("nrca").StringVal = customerid & clsDmsData.AM & dms.get_record("fgaAct").StringVal
                Dim Nrca As New DmsManufacturerInterfaces.NavigatorNrca(dmsuser.BranchNo, dmsuser.StaffNo)
                dms.PleaseWait("Updating NRCA with customer contact details...")
                Try
                    Nrca.addActivity(dms.get_record("nrca"))
                Finally
                    dms.PleaseWaitClear()
                End Try

            End If
            If dms.hasLicence("SUZUKICA") Then
                ' The same record layout as the NRCA block, customer id plus the fgaAct reply, is
                ' passed to the sgb object.
                Dim actions() As String = dms.get_record("fgaAct").StringVal.Split(clsDmsData.AM)
                dms.CreateRecordOnly("sgb")
                dms.get_record("sgb").StringVal = customerid & clsDmsData.AM & dms.get_record("fgaAct").StringVal
                Dim sgb As New DmsManufacturerInterfaces.NavigatorSGB(dmsuser.BranchNo, dmsuser.StaffNo)
                dms.PleaseWait("Updating Suzuki with customer contact details...")
                Try
                    sgb.addActivity(dms.get_record("sgb"))
                Finally
                    dms.PleaseWaitClear()
                End Try
            End If

            'call event to update customer overview form
            Diagnostics("Invoking Event: contactCreated()")
            RaiseEvent contactCreated()

            ' Setting the flag before Close stops the Closing handler from running SaveContact a
            ' second time.
            _isClosing = True
            Me.Close()


        Catch ex As Exception

            WriteDiagnostics("JalriTo.frmCustomerContact.SaveContact - Error: " & ex.Message, Nothing)
            ' Only a contact the back-end has not yet stored is kept open for another try.
            If Not contactSaved Then
                ' Resetting the flag lets the Closing handler cancel the close when this save was
                ' triggered by closing the window.
                _isClosing = False
                btnSave.Enabled = True
                clsDmsData.DmsMsgbox("The contact could not be saved: " & ex.Message, MsgBoxStyle.OkOnly, "Customer Contact")
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Returns the part of customerid before the first dot: "1234.2" gives "1234", and "1234" comes
    ''' back unchanged. An exception, such as on a Nothing id, is logged and gives Nothing.
    ''' </summary>
    Private ReadOnly Property MainCustomerid() As String
        Get
            Try
                Dim mainid() As String
                If customerid.IndexOf(".") <> -1 Then
                    mainid = customerid.Split("."c)
                    Return mainid(0)
                Else
                    Return customerid
                End If
            Catch ex As Exception

                WriteDiagnostics("JalriTo.frmCustomerContact.MainCustomerid - Error: " & ex.Message, Nothing)
                Return Nothing
            End Try
        End Get
    End Property

    ''' <summary>
    ''' One handler serves all ten checkboxes, switched on the sender's Name. Cold call, new
    ''' enquiry, used enquiry, follow-up and note write type codes 1, 2, 4, 3 and 5 into field 8
    ''' value 1, but only when checked, so unchecking leaves the last type in place. The others are
    ''' flags in field 8 values 2 to 6, written as 1 or 0 both ways. Lost sale also shows or hides
    ''' the lost sale type box.
    ''' </summary>
    Private Sub chkColdCall_CheckedChanged(sender As Object, e As EventArgs) Handles chkColdCall.CheckedChanged, chkNewEnquiry.CheckedChanged, chkUsedEnquiry.CheckedChanged, chkFollowUp.CheckedChanged, chkProductPresentation.CheckedChanged, chkDemoDrive.CheckedChanged, chkNote.CheckedChanged, chkLostSale.CheckedChanged, chkOrderTaken.CheckedChanged, chkPxAppraisal.CheckedChanged

        Try
            Select Case sender.name
                Case "chkColdCall"
                    If chkColdCall.Checked Then
                        dms.set_data("Contact", 8, 1, 0, "1")
                    End If

                Case "chkNewEnquiry"
                    If chkNewEnquiry.Checked Then
                        dms.set_data("Contact", 8, 1, 0, "2")
                    End If

                Case "chkUsedEnquiry"
                    If chkUsedEnquiry.Checked Then
                        dms.set_data("Contact", 8, 1, 0, "4")
                    End If

                Case "chkFollowUp"
                    If chkFollowUp.Checked Then
                        dms.set_data("Contact", 8, 1, 0, "3")
                    End If

                Case "chkProductPresentation"
                    If chkProductPresentation.Checked Then
                        dms.set_data("Contact", 8, 2, 0, 1)
                    Else
                        dms.set_data("Contact", 8, 2, 0, 0)
                    End If

                Case "chkDemoDrive"
                    If chkDemoDrive.Checked Then
                        dms.set_data("Contact", 8, 3, 0, "1")
                    Else
                        dms.set_data("Contact", 8, 3, 0, 0)
                    End If

                Case "chkLostSale"
                    If chkLostSale.Checked Then
                        dms.set_data("Contact", 8, 4, 0, "1")
                        txtLostSaleType.Visible = True
                    Else
                        dms.set_data("Contact", 8, 4, 0, 0)
                        txtLostSaleType.Visible = False
                    End If
                Case "chkPxAppraisal"
                    If chkPxAppraisal.Checked Then
                        dms.set_data("Contact", 8, 5, 0, "1")
                    Else
                        dms.set_data("Contact", 8, 5, 0, "0")
                    End If

                Case "chkOrderTaken"
                    If Me.chkOrderTaken.Checked Then
                        dms.set_data("Contact", 8, 6, 0, "1")
                    Else
                        dms.set_data("Contact", 8, 6, 0, "0")
                    End If
                Case "chkNote"
                    If chkNote.Checked Then dms.set_data("Contact", 8, 1, 0, "5")
            End Select

        Catch ex As Exception

            WriteDiagnostics("JalriTo.frmCustomerContact.chkColdCall_CheckedChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Closing the window by any route that has not set _isClosing saves the contact first.
    ''' SaveContact resets the flag only when the save failed before the back-end stored it, and the
    ''' close is then cancelled so the user can correct and retry.
    ''' </summary>
    Private Sub frmCustomerContact_Closing(sender As Object, e As CancelEventArgs) Handles MyBase.Closing
        Try
            'check if not already closed
            If _isClosing = False Then
                _isClosing = True
                SaveContact()
                If Not _isClosing Then e.Cancel = True
            End If
        Catch ex As Exception

            WriteDiagnostics("JalriTo.frmCustomerContact.frmCustomerContact_Closing - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            ' Marks the close as intended so the Closing handler does not save the contact.
            _isClosing = True
            Me.Close()
        Catch ex As Exception

            WriteDiagnostics("JalriTo.frmCustomerContact.btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Lets the user pick a letter file and passes it, with the user's and customer's details in
    ''' the tmp record, to WIN.MAILSHOT.SEND.LETTER. The Letters record that program returns is then
    ''' printed. Failures are only logged.
    ''' </summary>
    Private Sub btnSendLetter_Click(sender As Object, e As EventArgs) Handles btnSendLetter.Click
        Try
            Dim wm As New EvlaTo.WordMerge
            Dim filename As String = wm.ChooseLetterFileOnServer("", Nothing)
            dms.CreateRecordOnly("Letters")
            dms.CreateRecordOnly("tmp") 'word template (T2), staff writing letter (T3) and customer (T5), T4=staff name
            dms.set_data("tmp", 1, 0, 0, "")
            dms.set_data("tmp", 2, 0, 0, filename)
            dms.set_data("tmp", 3, 0, 0, dmsuser.StaffNo)
            dms.set_data("tmp", 4, 0, 0, dmsuser.StaffName)
            dms.set_data("tmp", 5, 0, 0, customerid)

            dms.set_record("Letters", dms.callprog("WIN.MAILSHOT.SEND.LETTER", dms.get_record("tmp")))
            wm.PrintLetters(dms.get_record("Letters"))

        Catch ex As Exception

            WriteDiagnostics("JalriTo.frmCustomerContact.btnSendLetter_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Stores the staff list chosen in the staff dialog into field 15 only on OK. The dialog is
    ''' disposed either way.
    ''' </summary>
    Private Sub btnMoreReviews_Click(sender As Object, e As EventArgs) Handles btnMoreReviews.Click
        Try
            Dim StaffLTP As New ChooseStaff
            If StaffLTP.ShowDialog = DialogResult.OK Then
                dms.set_data("Contact", 15, 0, 0, StaffLTP.StaffList)
            End If
            StaffLTP.Dispose()
            StaffLTP = Nothing
        Catch ex As Exception

            WriteDiagnostics("JalriTo.frmCustomerContact.btnMoreReviews_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
