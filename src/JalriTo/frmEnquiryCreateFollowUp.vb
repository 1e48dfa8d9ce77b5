' Records a follow-up contact for a customer enquiry, saves it through the DMS back end and then
' passes the reply on to the manufacturer interfaces the site is licensed for. The load handler
' and the date buttons preset the follow-up date, time and staff in the shared "Contact" record.
' SaveContact adds the ids held by the form, wraps the notes into lines and sends the record to
' WIN.CUSTOMER.CONTACT, keeping the reply as the "fgaAct" record. That reply then drives, licence
' by licence, the FGAUK activity sends and the NRCA and Suzuki updates before the form closes.
Imports TalvoTia
Imports DorleVo
Imports DmsManufacturerInterfaces

Public Class frmEnquiryCreateFollowUp

    ''' <summary>
    ''' These values are written into the Contact record by SaveContact. The properties let a caller
    ''' replace them between construction and saving.
    ''' </summary>
    Private _CustomerId As String
    Private _EnquiryNo As String
    Private _StaffNo As String

    Public Property CustomerId As String
        Get
            Return _CustomerId
        End Get
        Set(value As String)
            _CustomerId = value
        End Set
    End Property

    Public Property EnquiryNo As String
        Get
            Return _EnquiryNo
        End Get
        Set(value As String)
            _EnquiryNo = value
        End Set
    End Property

    Public Property StaffNo As String
        Get
            Return _StaffNo
        End Get
        Set(value As String)
            _StaffNo = value
        End Set
    End Property

    ''' <summary>
    ''' The caller supplies the customer and the enquiry. The staff number always starts as the
    ''' logged-in user's and changes only through StaffNo.
    ''' </summary>
    Public Sub New(CustomerId As String, EnquiryNo As String)

        MyBase.New()

        InitializeComponent()

        _CustomerId = CustomerId
        _EnquiryNo = EnquiryNo
        _StaffNo = dmsuser.StaffNo

    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        SaveContact()
    End Sub

    ''' <summary>
    ''' Any exception below is logged and the form stays open. An error in a later stage, such as
    ''' NRCA, can therefore leave the form open after WIN.CUSTOMER.CONTACT has already been called.
    ''' </summary>
    Private Sub SaveContact()

        Dim nrcaArray As String()

        Try

            WriteDiagnostics("Saving Contact...")

            ' Fields 10, 11 and 16 carry the staff, customer and enquiry, and fields 2 and 12 get
            ' fixed codes. All of these must be set before the record is sent by CallProg below.
            dms.set_data("Contact", 10, 0, 0, _StaffNo)
            dms.set_data("Contact", 11, 0, 0, _CustomerId)
            dms.set_data("Contact", 16, 0, 0, _EnquiryNo)

            dms.set_data("Contact", 2, 0, 0, 6)
            dms.set_data("Contact", 12, 0, 0, 3)

            ' This object is built before the back-end call so that the FGAUK stage can ask
            ' whether the dealer is active. It is terminated only on that stage's active path.
            Dim obj As New NavigatorFga(dmsuser.BranchNo, "", "")

            ' Fields 18 and 19 tell the back end, as "1" or "0", whether the NRCA and Suzuki
            ' licences are held.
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

            ' A fresh fgaAct record is created here. The CallProg reply replaces it at set_record.
            dms.CreateRecordOnly("fgaAct")

            Dim bufferContent As String = dms.get_data("Contact", 1, 0, 0)
            Dim point As Integer = 0
            Dim content As New List(Of String)()
            Dim line As Integer = 0

            'Process bufferContent
            While (point < bufferContent.Length)
                ' Wraps the contact notes in field 1 into lines of at most 60 characters. A rest of
                ' 60 characters or fewer is one line, so "aaa bbb" stays whole; a longer one breaks
                ' at the last space within reach. A run with no space within reach is kept whole
                ' up to the next space, so that line can be longer than 60.
                Dim location As Integer = If(bufferContent.Length - point <= 60, bufferContent.Length, bufferContent.LastIndexOf(" ", point + 60))
                Dim text2 As String = bufferContent.Substring(point, (If(location - point <= 0, If(bufferContent.IndexOf(" ", point) < 0, bufferContent.Length, bufferContent.IndexOf(" ", point)), location) - point))

                point += text2.Length + 1
                line += 1
                content.Add(text2)
                ' Each wrapped line goes into value position 1, 2 and so on of field 1.
                dms.set_data("Contact", 1, line, 0, text2)
            End While


            ' The whole Contact record is sent to WIN.CUSTOMER.CONTACT. In the reply, field 1 is
            ' the status checked next, field 3 is the activity count, and fields 4 to 10 hold one
            ' value per activity.
            dms.set_record("fgaAct", dms.CallProg("WIN.CUSTOMER.CONTACT", dms.get_record("Contact")))

            ' A status of "0" returns Cancel to the caller and skips every manufacturer update.
            If dms.get_data("fgaAct", 1, 0, 0) = "0" Then
                Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
                Exit Sub
            End If

            If dms.hasLicence("FGAUK") Then

                If obj.DealerIsActive Then

                    Dim activityCount As Integer = 0

                    ' A missing or non-numeric count is swallowed and stays 0, so nothing is sent
                    ' and no wait message is shown.
                    Try
                        activityCount = Integer.Parse(dms.get_data("fgaAct", 3, 0, 0))
                    Catch
                    End Try

                    If activityCount > 0 Then

                        dms.PleaseWait("Updating FGAUK with customer contact details...")

                        Try

                            WriteDiagnostics("FGAUK interactions are active for this dealer:")

                            WriteDiagnostics("FGAUK end-point url: " & obj.EndPointUrl)

                            WriteDiagnostics(activityCount & " activities returned")

                            ' This holds the codes already sent during this save, compared as
                            ' strings. The Collection is 1-based, which matches the loop below.
                            Dim ids As New Collection

                            Dim leadId, text, userCode, stamp, actCode, outcome, nextDate As String

                            For i As Integer = 1 To activityCount

                                leadId = dms.get_data("fgaAct", 4, i, 0)
                                outcome = dms.get_data("fgaAct", 5, i, 0)
                                stamp = dms.get_data("fgaAct", 6, i, 0)
                                nextDate = dms.get_data("fgaAct", 7, i, 0)
                                actCode = dms.get_data("fgaAct", 8, i, 0)
                                userCode = dms.get_data("fgaAct", 9, i, 0)
                                text = dms.get_data("fgaAct", 10, i, 0)

                                ' Activities with an empty code are skipped. Example: codes A, B,
                                ' A send only the first A and then B, even if the second A belongs
                                ' to another lead.
                                If actCode <> "" Then


                                    'here, score up the number of times that this activity code has been passed and just send each report back once
                                    Dim found As Boolean = False
                                    For e As Integer = 1 To ids.Count
                                        If actCode = ids.Item(e) Then found = True
                                    Next

                                    If found = False Then

                                        ids.Add(actCode)

                                        Dim trace As String

                                        trace = "Sending activity number " & i & " with FGACODE=" & actCode

                                        trace &= " described as " & outcome & " LEADID=" & leadId & " DATESTAMP=" & stamp

                                        WriteDiagnostics(trace)

                                        Dim activity As DmsAdf.Activity

                                        ' Each distinct code is sent alone, as a one-item array,
                                        ' and the reply to that send is logged item by item.
                                        activity = obj.MakeFgaActivity(leadId, NavigatorFga.GetActivityType(actCode), outcome, nextDate, userCode, text)

                                        Dim dRes As NavigatorFga.DispositionResult
                                        dRes = obj.SendActivity(New DmsAdf.Activity() {activity})

                                        WriteDiagnostics("Response from FGA:")
                                        WriteDiagnostics(obj.LastResponseText)

                                        WriteDiagnostics("Returned from FGAUK send disposition, Result:")
                                        WriteDiagnostics("Count of responses = " & dRes.ResponseCount.ToString)
                                        For R As Integer = 1 To dRes.ResponseCount
                                            WriteDiagnostics("Response Item " & R & " Response Code : " & dRes.Response(R).ResponseCode)
                                            WriteDiagnostics("Response Item " & R & " Success       : " & dRes.Response(R).Successful.ToString)
                                            WriteDiagnostics("Response Item " & R & " Message       : " & dRes.Response(R).ErrorMessage)
                                        Next

                                    End If

                                End If

                            Next

                            WriteDiagnostics("Terminating FGA class...")

                            ' This is reached only when every send ran without an exception.
                            obj.Terminate()

                        Catch ex As Exception
                            ' A failure stops the remaining sends but not the rest of the save.
                            ' The wait message is cleared after this block either way.
                            WriteDiagnostics("Error with FGAUK Activity: " & ex.Message)
                        End Try

                        dms.PleaseWaitClear()

                    End If

                Else
                    WriteDiagnostics("FGAUK is not active for this dealer")
                End If

            End If

            If dms.hasLicence("NRCA") Then

                nrcaArray = dms.get_record("fgaAct").StringVal.Split(clsDmsData.AM)

                dms.CreateRecordOnly("nrca")
                ' The nrca record is the customer id, then the AM separator, then the whole fgaAct
                ' reply, so the interface receives the reply with the customer placed ahead of it.
                dms.get_record("nrca").StringVal = _CustomerId & clsDmsData.AM & dms.get_record("fgaAct").StringVal

                Dim nrcaObject As NavigatorNrca = New NavigatorNrca(dmsuser.BranchNo, dmsuser.StaffNo)

                dms.PleaseWait("Updating NRCA with customer contact details...")

                ' Finally clears the wait message even when addActivity throws. The exception then
                ' reaches the outer handler, so the form stays open.
                Try
                    nrcaObject.addActivity(dms.get_record("nrca"))
                Finally
                    dms.PleaseWaitClear()
                End Try

            End If

            If dms.hasLicence("SUZUKICA") Then

                nrcaArray = dms.get_record("fgaAct").StringVal.Split(clsDmsData.AM)

                dms.CreateRecordOnly("sgb")
                ' This uses the same layout as the NRCA record, for the Suzuki interface. Both
                ' stages run if both licences are held.
                dms.get_record("sgb").StringVal = _CustomerId & clsDmsData.AM & dms.get_record("fgaAct").StringVal

                Dim sgbObject As NavigatorSGB = New NavigatorSGB(dmsuser.BranchNo, dmsuser.StaffNo)

                dms.PleaseWait("Updating Suzuki with customer contact details...")

                Try
                    sgbObject.addActivity(dms.get_record("sgb"))
                Finally
                    dms.PleaseWaitClear()
                End Try

            End If

            ' The form closes only when every licensed stage finished without an exception
            ' reaching the outer handler.
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerContact.SaveContact - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub btnTomorrow_Click(sender As Object, e As EventArgs) Handles btnTomorrow.Click
        ' The quick-date buttons overwrite only the follow-up date in field 3. Time, staff and
        ' type are left as they were.
        dms.set_dataDate("Contact", 3, 0, 0, Now.AddDays(1).ToShortDateString)
    End Sub

    Private Sub frmEnquiryCreateFollowUp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The follow-up defaults to tomorrow at 10:00 for the form's staff number, which the
        ' constructor took from the logged-in user.
        dms.set_dataDate("Contact", 3, 0, 0, Now.AddDays(1).ToShortDateString)
        dms.set_dataTime("Contact", 4, 0, 0, "10:00:00")
        dms.set_data("Contact", 5, 0, 0, StaffNo)
    End Sub

    Private Sub btn3Days_Click(sender As Object, e As EventArgs) Handles btn3Days.Click
        dms.set_dataDate("Contact", 3, 0, 0, Now.AddDays(3).ToShortDateString)
    End Sub

    Private Sub btnWeek_Click(sender As Object, e As EventArgs) Handles btnWeek.Click
        dms.set_dataDate("Contact", 3, 0, 0, Now.AddDays(7).ToShortDateString)
    End Sub

    Private Sub btnSelectType_Click(sender As Object, e As EventArgs) Handles btnSelectType.Click
        Try
            ' The chosen type fills its description into field 7 and field 3 from typeDays
            ' combined with clsDmsData.Date. A time is written only when field 4 is empty, so the
            ' 10:00 default from load is kept.
            Using frm As New frmCustomerSelectFollowUpType
                frm.ShowDialog()
                dms.CreateRecordOnly("tmpType")
                dms.set_data("Contact", 7, 0, 0, frm.typeDescription)
                dms.set_data("Contact", 3, 0, 0, frm.typeDays + clsDmsData.Date)
                If dms.get_data("Contact", 4, 0, 0).IsNullOrEmpty Then
                    dms.set_data("Contact", 4, 0, 0, clsDmsData.Time)
                End If

            End Using
        Catch ex As Exception
            ' A failure here is only logged. Fields already set before the error keep their new
            ' values.
            WriteDiagnostics("frmRecordCustomerContact_btnSelectType_Click - Error: " & ex.Message)
        End Try
    End Sub

End Class
