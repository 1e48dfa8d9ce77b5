' Captures one customer contact in the shared "Contact" DMS record, which the constructor creates,
' the checkbox handler fills and SaveContact submits. On save, the review date is checked, staff
' and customer fields are stamped, and the record goes to WIN.CUSTOMER.CONTACT. The returned
' "fgaAct" record is then sent to FGA as activities, to contact advantage, or to both, depending
' on the licences held. The isClosing flag links save, cancel and the Closing event, so closing
' the form by any other route triggers a save at most once.
#If Not Before_2024 Then

Imports TalvoTia
Imports DmsObjects
Imports DorleVo
Imports Extensions
Imports DmsManufacturerInterfaces
Imports System.Drawing

Public Class frmCustomerContactCA
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Decides which checkboxes the constructor shows, and which type checkbox Load ticks:
    ''' chkFollowUp when True, chkNewEnquiry otherwise.
    ''' </summary>
    Private _FollowUp As Boolean = False
    ''' <summary>
    ''' Written to Contact field 16 on save. When it is empty, the constructor leaves checkbox
    ''' visibility at its designer settings and ignores the Salesman argument.
    ''' </summary>
    Private _EnquiryNo As String
    ''' <summary>
    ''' Kept whole for contact advantage and letters, while MainCustomerid strips anything from the
    ''' first dot for Contact field 11.
    ''' </summary>
    Private customerid As String
    ' Raised once the customer contact has been saved.
    Public Event contactCreated()
    ''' <summary>
    ''' Set before every Me.Close so the Closing handler does not start a second save. Also read by
    ''' SaveContact to skip the reject prompt when the save was started by closing.
    ''' </summary>
    Dim isClosing As Boolean = False


    ''' <summary>
    ''' The Salesman argument is written only when an enquiry number is given. Load then fills field
    ''' 5 value 1 with the current staff number only if it is still empty.
    ''' </summary>
    Public Sub New(ByVal custid As String, ByVal FollowUp As Boolean, ByVal EnquiryNo As String, ByVal Salesman As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        customerid = custid


        ' Add any initialization after the InitializeComponent() call.
        dms.createrecord("Contact", "PARAMETERS", "TEMP", clsDmsData.ReadAction.None)

        _FollowUp = FollowUp
        _EnquiryNo = EnquiryNo

        If _EnquiryNo <> "" Then
            If _FollowUp Then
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

            ' The salesman goes into field 5 value 1 and field 10 value 0. SaveContact defaults
            ' field 10 to the current staff number only when it is empty.
            If Salesman <> "" Then
                dms.data("Contact", 5, 1) = Salesman
                dms.data("Contact", 10, 0) = Salesman
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows text in the user's diagnostics window only when both a user and its Diag object exist.
    ''' Any failure is logged through WriteDiagnostics and is not rethrown.
    ''' </summary>
    Private Sub Diagnostics(ByVal Text As String)
        Try
            If Not IsNothing(dmsuser) Then
                If Not IsNothing(DmsObjects.User.Diag) Then
                    DmsObjects.User.Diag.ShowMsg(Text)
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerContact.Diagnostics - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub frmCustomerContact_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            If dms.data("Contact", 5, 1) = "" Then
                dms.data("Contact", 5, 1) = dmsuser.StaffNo
            End If
            ' "2" is the value chkNewEnquiry writes. When _FollowUp is True, ticking chkFollowUp
            ' below fires the checkbox handler, which overwrites it with "3".
            dms.data("Contact", 8, 1) = "2"

            If _FollowUp Then
                chkFollowUp.Checked = True
            Else
                chkNewEnquiry.Checked = True
            End If

            ' The form's Tag holds the customer record's raw string.
            Tag = dms.record("Customer").StringVal
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerContact.frmCustomerContact_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            ' Stays disabled to block a second save. It is re-enabled only when the user answers
            ' No at the reject prompt.
            btnSave.Enabled = False
            SaveContact()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerContact.btnSave_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns True when a review date is entered, lost sale is ticked, or the contact type in
    ''' field 8 value 1 is "5" (set by chkNote). Example: empty date, lost sale unticked and type
    ''' "3" gives False. An exception also returns False, so an error counts as a missing date.
    ''' </summary>
    Private Function CheckForFollowUpDate() As Boolean
        Try
            Dim Date1 As String = dms.data("Contact", 3)
            Dim LostSale As Boolean = chkLostSale.Checked
            Dim NoAppointment As Boolean = dms.data("Contact", 8, 1) <> "5"

            ' if date is empty, lost sale is not ticked and the contact is not a note
            If Date1.Equals(String.Empty) And Not LostSale And NoAppointment Then
                Return False
            Else
                Return True
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerContact.CheckForFollowUpDate - Error: " & ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Validates the contact, completes and submits it to the server, forwards any returned
    ''' activities, then raises contactCreated and closes. It returns early without raising the
    ''' event when validation fails or the server rejects the contact.
    ''' </summary>
    Private Sub SaveContact()
        Try
            Dim Nfga As NavigatorFga
            Dim X As Integer
            Dim fgaleadid As String
            Dim fgacode As String
            Dim fgadescription As String
            Dim fgaowner As String
            Dim fgascheduleddate As String
            Dim fgastampdate As String
            Dim fgadisposition As String
            Dim ActTaken As Collection
            Dim activity As DmsAdf.Activity
            Dim disposeResult As NavigatorFga.DispositionResult
            Dim I As Integer
            Dim N As Integer
            Dim ActExists As Boolean
            Dim X1 As Integer
            Dim msg As String

            WriteDiagnostics("Saving Contact...")
            ' if date is empty, lost sale is not ticked and the contact is not a note
            If Not CheckForFollowUpDate() Then
                ' During a save started by closing the form, a missing review date discards the
                ' contact silently instead of asking.
                If isClosing Then
                    Exit Sub
                End If
                Dim decision As MsgBoxResult = Nothing
                decision = DorleVo.clsDmsData.DmsMsgbox("All non lost sale contacts must have a future review date, reject this Contact?", MsgBoxStyle.YesNo, "Customer Contact")

                ' No keeps the form open for editing. Yes closes without saving, and isClosing
                ' stops the Closing handler from trying again.
                If decision = MsgBoxResult.No Then
                    btnSave.Enabled = True
                    Exit Sub
                Else
                    isClosing = True
                    Me.Close()
                    Exit Sub
                End If

            End If

            If dms.data("Contact", 10) = "" Then
                dms.data("Contact", 10) = dmsuser.StaffNo
            End If
            ' Stores only the part of the customer id before the first dot, for example "1234"
            ' from "1234.2".
            dms.data("Contact", 11) = MainCustomerid
            dms.data("Contact", 16) = _EnquiryNo

            If ChkCalender.Checked = True Then
                dms.data("Contact", 12) = "1"
            End If

            Nfga = New NavigatorFga(dmsuser.BranchNo, "", "")

            ' Field 18 records whether the CONTACTADVANTAGE licence is held when the contact is
            ' saved.
            If dms.hasLicence("CONTACTADVANTAGE") Then
                dms.data("Contact", 18) = "1"
            Else
                dms.data("Contact", 18) = "0"
            End If

            dms.CreateRecordOnly("fgaAct")
            dms.record("Contact").StringVal.Split(clsDmsData.AM)
            ' The server's reply becomes the "fgaAct" record. Field 1 is checked for rejection,
            ' field 3 holds the activity count, and fields 4 to 10 hold one multivalue per
            ' activity.
            dms.record("fgaAct") = dms.CallProg("WIN.CUSTOMER.CONTACT", dms.record("Contact"))

            ' rejected by IS
            If dms.data("fgaAct", 1) = "0" Then
                ' For a modal form, setting DialogResult closes it, so isClosing is set first to
                ' keep the Closing handler from saving again. contactCreated is not raised on
                ' rejection.
                If Modal Then isClosing = True
                DialogResult = Windows.Forms.DialogResult.Cancel
                Exit Sub
            End If
            ' There are 2 ways to handle activities.
            ' With the FGAUK licence each activity returned in the fgaAct record is sent to FGA as a disposition.
            ' With the CONTACTADVANTAGE licence IS writes the fgaAct record, which is passed on to contact advantage.
            If dms.hasLicence("FGAUK") Then
                ' The dealer must enter a FGA number in the parameter file, then the activity
                ' records from the fgaAct array are sent to FGA.
                If Nfga.DealerIsActive Then
                    ' The number of activities returned
                    N = 0
                    ' A missing or non-numeric count leaves N at 0, so nothing is sent.
                    Try
                        N = Integer.Parse(dms.data("fgaAct", 3))
                    Catch
                    End Try
                    If N > 0 Then

                        dms.PleaseWait("Updating FGAUK with customer contact details...")

                        Try
                            WriteDiagnostics("FGAUK interactions are active for this dealer:")
                            WriteDiagnostics("FGAUK end-point url: " & Nfga.EndPointUrl)
                            WriteDiagnostics(N & " activities returned")
                            ActTaken = New Collection
                            For X = 1 To N
                                ' Send current activity.
                                fgaleadid = dms.data("fgaAct", 4, X)
                                fgadescription = dms.data("fgaAct", 5, X)
                                fgastampdate = dms.data("fgaAct", 6, X)
                                fgadisposition = dms.data("fgaAct", 7, X)
                                fgacode = dms.data("fgaAct", 8, X)
                                fgascheduleddate = dms.data("fgaAct", 9, X)
                                fgaowner = dms.data("fgaAct", 10, X)
                                ' Find out if FGA code has been sent before.
                                If fgacode <> "" Then
                                    ActExists = False
                                    For X1 = 1 To ActTaken.Count
                                        If fgacode = ActTaken(X1) Then
                                            ActExists = True
                                        End If
                                    Next
                                    ' Build up a new array of activity codes if necessary.
                                    If ActExists = False Then
                                        ActTaken.Add(fgacode)
                                        msg = "Sending activity number " & X & " with FGACODE=" & fgacode
                                        msg = msg & " described as " & fgadescription & " LEADID=" & fgaleadid & " DATESTAMP=" & fgastampdate
                                        WriteDiagnostics(msg)

                                        activity = Nfga.MakeFgaActivity(fgaleadid, NavigatorFga.GetActivityType(fgacode), fgadescription, fgadisposition, fgascheduleddate, fgaowner)
                                        ' Each call sends one activity, and the result's responses
                                        ' are numbered from 1.
                                        disposeResult = Nfga.SendActivity(New DmsAdf.Activity() {activity})
                                        WriteDiagnostics("Response from FGA:")
                                        WriteDiagnostics(Nfga.LastResponseText)

                                        WriteDiagnostics("Returned from FGAUK send disposition, Result:")
                                        WriteDiagnostics("Count of responses = " & disposeResult.ResponseCount.ToString)
                                        For I = 1 To disposeResult.ResponseCount
                                            WriteDiagnostics("Response Item " & I & " Response Code : " & disposeResult(I).ResponseCode)
                                            WriteDiagnostics("Response Item " & I & " Success       : " & disposeResult(I).Successful.ToString)
                                            WriteDiagnostics("Response Item " & I & " Message       : " & disposeResult(I).ErrorMessage)

                                        Next
                                    End If
                                End If
                            Next
                            WriteDiagnostics("Terminating FGA class...")
                            Nfga.Terminate()
                        Catch ex As Exception
                            WriteDiagnostics("Error with FGAUK Activity: " & ex.Message)
                        End Try
                        dms.PleaseWaitClear()
                    End If

                Else
                    WriteDiagnostics("FGAUK is not active for this dealer")
                End If
            End If
            ' Runs independently of the FGAUK branch, so with both licences the same activities go
            ' to both services.
            If dms.hasLicence("CONTACTADVANTAGE") Then
                dms.record("fgaAct").StringVal.Split(clsDmsData.AM)
                dms.CreateRecordOnly("CA")
                ' The CA record is the full customer id, including any dot suffix, followed by the
                ' attributes of the fgaAct record.
                dms.record("CA").StringVal = customerid & clsDmsData.AM & dms.record("fgaAct").StringVal
                Dim Nrca As New NavigatorNrca(dmsuser.BranchNo, dmsuser.StaffNo)
                dms.PleaseWait("Updating contact advantage with customer contact details...")
                Nrca.addActivity(dms.record("CA"))
                dms.PleaseWaitClear()
            End If

            ' Reached only after the server accepted the contact. isClosing is set so the Close
            ' below does not save again through the Closing handler.
            Diagnostics("Invoking Event: contactCreated()")
            RaiseEvent contactCreated()
            isClosing = True
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerContact.SaveContact - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns the id up to the first dot, or the whole id when there is no dot. If customerid is
    ''' Nothing, the exception is logged and Nothing is returned.
    ''' </summary>
    Private ReadOnly Property MainCustomerid As String
        Get
            Try
                If customerid.IndexOf(".") <> -1 Then
                    Return (customerid.Split("."c)(0))
                Else
                    Return (customerid)
                End If
            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmCustomerContact.MainCustomerid - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
    End Property

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProductPresentation.CheckedChanged

    End Sub

    ''' <summary>
    ''' One handler serves every checkbox and branches on the sender's name. The type boxes write
    ''' value 1 of field 8 only when ticked, so the last one ticked wins and unticking leaves the
    ''' code in place. The flag boxes write values 2 to 6 on both tick and untick.
    ''' </summary>
    Private Sub chkColdCall_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProductPresentation.CheckedChanged, chkDemoDrive.CheckedChanged, chkNote.CheckedChanged, chkLostSale.CheckedChanged, chkUsedEnquiry.CheckedChanged, chkOrderTaken.CheckedChanged, chkNewEnquiry.CheckedChanged, chkPxAppraisal.CheckedChanged, chkFollowUp.CheckedChanged, chkColdCall.CheckedChanged
        Try
            Select Case sender.name
                Case "chkColdCall"
                    If chkColdCall.Checked Then
                        dms.data("Contact", 8, 1) = "1"
                    End If
                Case "chkNewEnquiry"
                    If chkNewEnquiry.Checked Then
                        dms.data("Contact", 8, 1) = "2"
                    End If
                Case "chkUsedEnquiry"
                    If chkUsedEnquiry.Checked Then
                        dms.data("Contact", 8, 1) = "4"
                    End If
                Case "chkFollowUp"
                    If chkFollowUp.Checked Then
                        dms.data("Contact", 8, 1) = "3"
                    End If
                Case "chkProductPresentation"
                    If chkProductPresentation.Checked Then
                        dms.data("Contact", 8, 2) = 1
                    Else
                        dms.data("Contact", 8, 2) = 0
                    End If
                Case "chkDemoDrive"
                    If chkDemoDrive.Checked Then
                        dms.data("Contact", 8, 3) = "1"
                    Else
                        dms.data("Contact", 8, 3) = 0
                    End If
                Case "chkLostSale"
                    If chkLostSale.Checked Then
                        dms.data("Contact", 8, 4) = "1"
                        ' The lost-sale type box is visible only while lost sale is ticked.
                        txtLostSaleType.Visible = True
                    Else
                        dms.data("Contact", 8, 4) = 0
                        txtLostSaleType.Visible = False
                    End If
                Case "chkPxAppraisal"
                    If chkPxAppraisal.Checked Then
                        dms.data("Contact", 8, 5) = "1"
                    Else
                        dms.data("Contact", 8, 5) = "0"
                    End If
                Case "chkOrderTaken"
                    If chkOrderTaken.Checked Then
                        dms.data("Contact", 8, 6) = "1"
                    Else
                        dms.data("Contact", 8, 6) = "0"
                    End If
                Case "chkNote"
                    If chkNote.Checked Then
                        dms.data("Contact", 8, 1) = "5"
                    End If
            End Select
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerContact.chkColdCall_CheckedChanged - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Closing by any route other than Save, Cancel or a completed save runs SaveContact once.
    ''' isClosing is set first so the Close inside SaveContact does not re-enter.
    ''' </summary>
    Private Sub frmCustomerContact_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            If Not isClosing Then
                isClosing = True
                SaveContact()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerContact.frmCustomerContact_Closing - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Setting isClosing makes the Closing handler skip the save, so the contact is discarded.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            isClosing = True
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerContact.btnCancel_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a "tmp" record: field 1 empty, field 2 the letters chosen on the server, fields 3 and
    ''' 4 the staff number and name, and field 5 the full customer id. WIN.MAILSHOT.SEND.LETTER
    ''' returns the "Letters" record, which is then printed.
    ''' </summary>
    Private Sub btnSendLetter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendLetter.Click
        Try
            Dim N1 As EvlaTo.WordMerge
            Dim Newletters As String

            N1 = New EvlaTo.WordMerge
            Newletters = N1.ChooseLetterFileOnServer("", Nothing)
            dms.CreateRecordOnly("Letters")
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = ""
            dms.data("tmp", 2) = Newletters
            dms.data("tmp", 3) = dmsuser.StaffNo
            dms.data("tmp", 4) = dmsuser.StaffName
            dms.data("tmp", 5) = customerid
            dms.record("Letters") = dms.CallProg("WIN.MAILSHOT.SEND.LETTER", dms.record("tmp"))
            N1.PrintLetters(dms.record("Letters"))
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerContact.btnSendLetter_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub ChkCalender_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkCalender.CheckedChanged

    End Sub

    ''' <summary>
    ''' Stores the chosen staff list in Contact field 15 only when the dialog returns OK. The dialog
    ''' is disposed in either case.
    ''' </summary>
    Private Sub btnMoreReviews_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMoreReviews.Click
        Try
            Dim C As New DorleVo.ChooseStaff
            If C.ShowDialog = DialogResult.OK Then
                dms.data("Contact", 15) = C.StaffList
            End If
            C.Dispose()
            C = Nothing
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerContact.btnMoreReviews_Click - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Points the next-contact lookup at the task or diary type list according to field 1 of
    ''' CACONTACT. Any other value leaves the current list in place.
    ''' </summary>
    Private Sub lupTaskDiary_DmsChanged() Handles lupTaskDiary.DmsChanged
        Select Case dms.data("CACONTACT", 1)

            Case "TASK"

                lupNextContact.LookupItemName = "CA.CUSTOMER.CONTACT.TASK.TYPES"

            Case "DIARY"

                lupNextContact.LookupItemName = "CA.CUSTOMER.CONTACT.DIARY.TYPES"

        End Select

    End Sub

End Class
#End If
