' Records a customer contact against an enquiry, working through named records in the shared dms
' data store. The constructor creates a temporary "Contact" record, the HandleCreated handler
' fills defaults and sets the enquiry check boxes, and the ribbon buttons set the contact method
' in field 2. Saving writes the note lines into "Contact" and passes the record to the
' WIN.CUSTOMER.CONTACT program. The program's reply becomes "fgaAct", which drives the FGAUK, NRCA
' and Suzuki updates that are licensed. An optional follow-up dialog then opens, contactCreated is
' raised and the form closes. "Contact" must exist before the handle is created, and "fgaAct" must
' be filled before the manufacturer steps read it.
Imports DorleVo

Public Class frmEnquiryCustomerContact
    ''' <summary>
    ''' When True, HandleCreated ticks the follow-up box, and with an enquiry number it disables the
    ''' cold-call, new and used boxes.
    ''' </summary>
    Private _followUp As Boolean = False
    Private _enquiryNo As String
    Private _customerid As String
    Private _isClosing As Boolean = False
    Private _calAppointmentLoaded As Boolean = False
    Private _date As String = ""
    ''' <summary>
    ''' Starts as the logged-in user's staff number and is replaced by a non-empty salesman in the
    ''' constructor; SaveContact writes it to field 10.
    ''' </summary>
    Private _staffno As String = ""
    Private _vehId As String = ""
    Private _rptTestDriveLoaded As Boolean = False
    Private _selectedTime As DevExpress.XtraScheduler.TimeInterval
    ''' <summary>
    ''' Stays True until HandleCreated finishes without an exception, so an error there leaves it
    ''' True.
    ''' </summary>
    Dim _isInit As Boolean = True
    Dim _regNo As String
    ''' <summary>
    ''' Raised only after a save that reaches the end of SaveContact, just before the form closes.
    ''' </summary>
    Public Event contactCreated()
    ''' <summary>
    ''' "Contact" is created here, before the window handle exists, so HandleCreated can read and
    ''' fill its fields.
    ''' </summary>
    Public Sub New(custid As String, followUp As Boolean, enquiryNo As String, salesman As String)
        MyBase.New()

        ' This call is required by the designer.
        InitializeComponent()
        _date = clsDmsData.Date

        _staffno = dmsuser.StaffNo
        _customerid = custid

        dms.createrecord("Contact", "PARAMETERS", "TEMP", clsDmsData.ReadAction.LoadActionAttributes)
        ' Field 2 holds the contact method code; "1" is the code checkButtons pairs with
        ' btnTelephone, so telephone is the default until another ribbon button is pressed.
        dms.data("Contact", 2, 0, 0) = "1"


        _followUp = followUp
        _enquiryNo = enquiryNo

        ' Add any initialization after the InitializeComponent() call.
        If salesman = "" Then
        Else
            ' A non-empty salesman fills field 5 (value 1) and field 10 and becomes _staffno, so
            ' HandleCreated does not overwrite field 5 with the logged-in user.
            dms.data("Contact", 5, 1, 0) = salesman
            dms.data("Contact", 10, 0, 0) = salesman
            _staffno = salesman
        End If
    End Sub

    ''' <summary>
    ''' Runs after the constructor, once the window handle exists, so the values set there are
    ''' already in place. Errors are only logged, which leaves the form open with whatever defaults
    ''' were set before the failure.
    ''' </summary>
    Private Sub FrmRecordCustomerContact_HandleCreated(sender As Object, e As EventArgs) Handles Me.HandleCreated
        Try

            If dms.data("Contact", 5, 1, 0) = "" Then
                dms.data("Contact", 5, 1, 0) = _staffno
            End If
            dms.data("Contact", 8, 1, 0) = "2"
            If _followUp = True Then
                chkFollowUp.Checked = True

            Else

                ' Only for a contact that is not a follow-up: the default vehicle type is read
                ' from PARAMETERS, and a first field of "1" ticks used while any other value,
                ' including empty, ticks new.
                dms.createrecord("newOrUsed", "PARAMETERS", "DEFAULT.ENQUIRY.VEHICLE.TYPE", clsDmsData.ReadAction.Read)
                If dms.data("newOrUsed", 1, 0, 0) = "1" Then
                    'used
                    chkUsedEnquiry.Checked = True
                Else
                    'new
                    chkNewEnquiry.Checked = True
                End If

            End If

            ' Tag holds a snapshot of the "Customer" record's string at this moment; later changes
            ' to that record are not reflected.
            Me.Tag = dms.record("Customer").StringVal

            ' With no enquiry number the check boxes keep their designer enabled state.
            If _enquiryNo = "" Then
            Else
                If _followUp = True Then
                    chkColdCall.Enabled = False
                    chkNewEnquiry.Enabled = False
                    chkUsedEnquiry.Enabled = False
                    chkOrderTaken.enabled = True
                Else
                    chkColdCall.Enabled = True
                    chkNewEnquiry.Enabled = True
                    chkUsedEnquiry.Enabled = True
                    chkOrderTaken.enabled = True

                End If
            End If

            _isInit = False

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerContact.frmCustomerContact_Load - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Fills the link fields, writes the notes, calls the server program, then runs the
    ''' manufacturer updates, the follow-up dialog, the event and the close, in that order. An
    ''' exception at any step skips the rest and shows a message, leaving the form open for another
    ''' try.
    ''' </summary>
    Private Sub SaveContact()
        Try
            WriteDiagnostics("Saving Contact...")

            dms.data("Contact", 10, 0, 0) = _staffno
            dms.data("Contact", 11, 0, 0) = MainCustomerId
            dms.data("Contact", 16, 0, 0) = _enquiryNo

            ' Built for the branch here but used only inside the FGAUK block below.
            Dim fgaApi As New DmsManufacturerInterfaces.NavigatorFga(dmsuser.BranchNo, "", "")

            ' Fields 18 and 19 carry "1" or "0" licence flags into the record passed to
            ' WIN.CUSTOMER.CONTACT.
            If dms.hasLicence("NRCA") Then
                dms.data("Contact", 18, 0, 0) = "1"
            Else
                dms.data("Contact", 18, 0, 0) = "0"
            End If

            If dms.hasLicence("SUZUKICA") Then
                dms.data("Contact", 19, 0, 0) = "1"
            Else
                dms.data("Contact", 19, 0, 0) = "0"
            End If

            ' Creates an empty "fgaAct" so that set_record below has a record to fill.
            dms.CreateRecordOnly("fgaAct")

            'check that the contact length of each line is not more than 60 characters
            Dim contactstr = dms.data("Contact", 1, 0, 0)
            Dim newContactLines As New List(Of String)

            Dim linesCount = 0
            ' Splits the notes into lines of at most 60 characters (see NoteLines). For example, 130
            ' characters with spaces at 55 and 110 give lines of 55, 54 and 19 characters. Empty
            ' notes skip the loop.
            For Each line As String In NoteLines(contactstr)

                linesCount += 1
                newContactLines.Add(line)

                ' Each line goes into its own value position of field 1, starting at 1, and the
                ' record is written after every line, so three lines mean three writes.
                dms.data("Contact", 1, linesCount, 0) = line
                dms.WriteRecord("Contact")

            Next

            ' The whole "Contact" record goes to the server program, and the returned string
            ' replaces "fgaAct"; its field 1 is read as a status just below.
            dms.set_record("fgaAct", dms.CallProg("WIN.CUSTOMER.CONTACT", dms.record("Contact")))
            ' A status of "0" sets the dialog result to Cancel and returns, skipping the
            ' manufacturer updates, the follow-up and the event; on a modal form, setting
            ' DialogResult also closes it.
            If dms.data("fgaAct", 1, 0, 0) = "0" Then
                Me.DialogResult = DialogResult.Cancel
                Return
            End If

            'check if is an FGAUK control customer
            ' Sending this activity to FGA
            If dms.hasLicence("FGAUK") Then
                If fgaApi.DealerIsActive Then

                    Dim activityCount As Integer = 0

                    Try
                        ' Field 3 gives the number of activities; empty or non-numeric text leaves
                        ' the count at 0, so nothing is sent.
                        activityCount = Integer.Parse(dms.data("fgaAct", 3, 0, 0))
                    Catch
                    End Try

                    If activityCount > 0 Then
                        dms.PleaseWait("Updating FGAUK with customer contact details...")

                        Try
                            WriteDiagnostics("FGAUK interactions are active for this dealer:")
                            WriteDiagnostics("FGAUK end-point url: " & fgaApi.EndPointUrl)
                            WriteDiagnostics(activityCount & " activities returned")

                            'keep tract of the fguk of the activities sent to prevent duplicate sent
                            Dim nCol As New Collection

                            ' Fields 4 to 10 are parallel value lists read at the same position i;
                            ' a count of 3 reads values 1 to 3 of each.
                            For i As Integer = 1 To activityCount

                                Dim nFGAMasterRefNo = dms.data("fgaAct", 4, i, 0)    'the activity master reference no
                                Dim nActivityDescription = dms.data("fgaAct", 5, i, 0)    'the brief description of this activity

                                Dim nActivityDateStamp = dms.data("fgaAct", 6, i, 0)    'the date and time the activity was created by the dealer
                                Dim nActivityAllocTime = dms.data("fgaAct", 7, i, 0)    'allocated time to this appointment, as string, format is "HH:MM", only applies to appointments

                                Dim nActivityFgaCode = dms.data("fgaAct", 8, i, 0)    'the unique FGA activity code
                                Dim nActivityOutcomeCreditLicense = dms.data("fgaAct", 9, i, 0)    'the activity outcome credit license plate number if applicable or blank if not
                                Dim nActivityOutcomeCreditStock = dms.data("fgaAct", 10, i, 0)   'the activity outcome credit stock number if applicable or blank if not

                                ' Activities with an empty FGA code are skipped, and a repeated
                                ' code is sent only the first time; codes A, B, A send two
                                ' activities.
                                If Not (nActivityFgaCode = "") Then     'ensure there is a fgauk code for this activity
                                    'if already sent this code then do not send it again to fgauk

                                    Dim bAlreadySent As Boolean = False

                                    ' Collection indexes start at 1, so the loop covers every
                                    ' stored code, and an empty collection runs no iterations.
                                    For j As Integer = 1 To nCol.Count   'for every item already in the collection (check each one)
                                        If nActivityFgaCode = nCol(j) Then
                                            bAlreadySent = True
                                        End If

                                    Next

                                    If bAlreadySent = False Then
                                        nCol.Add(nActivityFgaCode)      'add the code to the collection so that next time round it is not resent

                                        'output to log the activity we are about to send
                                        Dim sDiagString As String = "Sending activity number " & i & " with FGACODE=" & nActivityFgaCode
                                        sDiagString &= " described as " & nActivityDescription & " LEADID=" & nFGAMasterRefNo & " DATESTAMP=" & nActivityDateStamp

                                        WriteDiagnostics(sDiagString)

                                        'make the fga activity from the given details returned from NAV
                                        Dim nCurrentFgaActivity = fgaApi.MakeFgaActivity(nFGAMasterRefNo, DmsManufacturerInterfaces.NavigatorFga.GetActivityType(nActivityFgaCode), nActivityDescription, nActivityAllocTime, nActivityOutcomeCreditLicense, nActivityOutcomeCreditStock)
                                        'send the activity
                                        Dim nFgaResult = fgaApi.SendActivity({nCurrentFgaActivity})

                                        WriteDiagnostics("Response from FGA:")
                                        WriteDiagnostics(fgaApi.LastResponseText)
                                        WriteDiagnostics("Returned from FGAUK send disposition, Result:")

                                        ' Each response item is logged; nothing here changes the
                                        ' save result, whatever the response says.
                                        WriteDiagnostics("Count of responses = " & nFgaResult.ResponseCount.ToString)
                                        For rcn As Integer = 1 To nFgaResult.ResponseCount
                                            WriteDiagnostics("Response Item " & rcn & " Response Code : " & nFgaResult(rcn).ResponseCode)
                                            WriteDiagnostics("Response Item " & rcn & " Success       : " & nFgaResult(rcn).Successful.ToString)
                                            WriteDiagnostics("Response Item " & rcn & " Message       : " & nFgaResult(rcn).ErrorMessage)
                                        Next
                                    End If
                                End If
                            Next

                            WriteDiagnostics("Terminating FGA class...")
                            fgaApi.Terminate()
                        Catch ex As Exception
                            ' An FGAUK failure is only logged; the NRCA and Suzuki steps and the
                            ' close still run.
                            WriteDiagnostics("Error with FGAUK Activity: " & ex.Message)
                        End Try

                        dms.PleaseWaitClear()
                    End If
                Else
                    WriteDiagnostics("FGAUK is not active for this dealer")
                End If
            End If

            If dms.hasLicence("NRCA") Then
                'add nrca data

                Dim ss As String = dms.record("fgaAct").StringVal
                Dim tokens As String() = ss.Split(clsDmsData.AM)

                dms.CreateRecordOnly("nrca")

                ' The NRCA record is the customer id, an attribute mark and then the whole
                ' "fgaAct" string, so the customer id is field 1 and every "fgaAct" field moves up
                ' by one.
                dms.record("nrca").StringVal = _customerid & clsDmsData.AM & dms.record("fgaAct").StringVal

                Dim nrcaapi As New DmsManufacturerInterfaces.NavigatorNrca(dmsuser.BranchNo, dmsuser.StaffNo)

                dms.PleaseWait("Updating NRCA with customer contact details...")
                Try
                    nrcaapi.addActivity(dms.record("nrca"))
                Finally
                    ' Clears the wait message even when addActivity throws; that exception then
                    ' reaches the outer catch and the remaining steps are skipped.
                    dms.PleaseWaitClear()
                End Try

            End If
            If dms.hasLicence("SUZUKICA") Then

                Dim ss As String = dms.record("fgaAct").StringVal
                Dim tokens As String() = ss.Split(clsDmsData.AM)

                dms.CreateRecordOnly("sgb")


                ' Same layout as the NRCA record: the customer id in field 1, then the "fgaAct"
                ' fields.
                dms.record("sgb").StringVal = _customerid & clsDmsData.AM & dms.record("fgaAct").StringVal

                Dim sgbapi As New DmsManufacturerInterfaces.NavigatorSGB(dmsuser.BranchNo, dmsuser.StaffNo)

                dms.PleaseWait("Updating Suzuki with customer contact details...")
                Try
                    sgbapi.addActivity(dms.record("sgb"))
                Finally
                    dms.PleaseWaitClear()
                End Try

            End If

            ' The follow-up dialog is modal and is disposed before contactCreated is raised, so
            ' listeners see the contact only after any follow-up has been entered.
            If dms.data("FollowUp", 1, 0, 0) = "1" Then
                Dim followup As New frmEnquiryCreateFollowUp(CustomerId, _enquiryNo)
                followup.ShowDialog()
                followup.Dispose()
            End If
            RaiseEvent contactCreated()
            _isClosing = True
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerContact.SaveContact - Error: " & ex.Message)
            clsDmsData.DmsMsgbox("The contact could not be saved: " & ex.Message, MsgBoxStyle.Critical, Me.Text)
        End Try
    End Sub
    Private Sub frmEnquiryCustomerContact_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

#Region "Ribbon Control Code"
    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        SaveContact()
    End Sub
    ''' <summary>
    ''' One handler serves four ribbon buttons and maps them to codes 1 to 4 (telephone, visit,
    ''' email, SMS) in field 2.
    ''' </summary>
    Private Sub btnTelephone_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnTelephone.ItemClick, btnVisis.ItemClick, btnEmail.ItemClick, btnSMS.ItemClick
        Select Case True
            Case e.Item Is btnTelephone
                dms.data("Contact", 2, 0, 0) = "1"
            Case e.Item Is btnVisis
                dms.data("Contact", 2, 0, 0) = "2"
            Case e.Item Is btnEmail
                dms.data("Contact", 2, 0, 0) = "3"
            Case e.Item Is btnSMS
                dms.data("Contact", 2, 0, 0) = "4"
        End Select

        checkButtons()
    End Sub
    ''' <summary>
    ''' Rebuilds all four checked states from field 2, so a code from 1 to 4 checks its matching
    ''' button and any other value leaves all four unchecked; controls are then refreshed from the
    ''' data.
    ''' </summary>
    Private Sub checkButtons()
        If dms.data("Contact", 2, 0, 0) = 1 Then
            btnTelephone.Checked = True
        Else
            btnTelephone.Checked = False
        End If
        If dms.data("Contact", 2, 0, 0) = 2 Then
            btnVisis.Checked = True
        Else
            btnVisis.Checked = False
        End If
        If dms.data("Contact", 2, 0, 0) = 3 Then
            btnEmail.Checked = True
        Else
            btnEmail.Checked = False
        End If
        If dms.data("Contact", 2, 0, 0) = 4 Then
            btnSMS.Checked = True
        Else
            btnSMS.Checked = False
        End If
        dms.refreshcontrols()
    End Sub

#End Region

    ''' <summary>
    ''' When this lookup changes, the ribbon buttons are brought back in line with field 2.
    ''' </summary>
    Private Sub DmsLookup3_DmsChanged() Handles DmsLookup3.DmsChanged
        checkButtons()

    End Sub

End Class
