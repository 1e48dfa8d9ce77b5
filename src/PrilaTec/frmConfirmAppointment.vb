Imports DorleVo

''' <summary>
''' Confirms a job's appointment: builds a SalesJob record from the job card, lets staff pick a new
''' diary date, then confirms through the back-office program.
''' </summary>
Public Class frmConfirmAppointment

    Private customer As JalriTo.Customer
    Private JobNo As String

#Region "New"
    ''' <summary>
    ''' Load form with data passed in. Because we're using a frmDmsBase
    ''' then all the controls on the frame that are bound to datafields 
    ''' will be automatically displayed.
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New(JobCard As PrideRel.DynamicArray)

        InitializeComponent()

        'Set up JobCard record for later..
        dms.CreateRecordOnly("Jobcard")
        dms.record("Jobcard") = JobCard

        'Set up SalesJob record for our use later..
        dms.CreateRecordOnly("SalesJob")
        ' SalesJob carries the job number and the first values of JobCard fields 16 to 19; a diary
        ' pick overwrites fields 2 to 5.
        dms.data("SalesJob", 1, 0, 0) = dms.data("Jobcard", 47, 0, 0)
        dms.data("SalesJob", 2, 0, 0) = dms.data("JobCard", 16, 1, 0)
        dms.data("SalesJob", 3, 0, 0) = dms.data("JobCard", 17, 1, 0)
        dms.data("SalesJob", 4, 0, 0) = dms.data("JobCard", 18, 1, 0)
        dms.data("SalesJob", 5, 0, 0) = dms.data("JobCard", 19, 1, 0)

    End Sub

#End Region

#Region "SelectDate"
    ''' <summary>
    ''' Popup diary
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SelectDate()
        Try
            Dim frm As New frmDiaryDisplay
            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' A diary pick books the whole day: both date fields get the chosen date and the
                ' times are fixed at 09:00 to 17:00.
                dms.data("SalesJob", 2, 0, 0) = frm.Date
                dms.dataTime("SalesJob", 3, 0, 0) = "09:00"
                dms.data("SalesJob", 4, 0, 0) = frm.Date
                dms.dataTime("SalesJob", 5, 0, 0) = "17:00"
                dms.data("SalesJob", 6, 0, 0) = frm.Shift
            End If
            frm.Dispose()
            frm = Nothing
        Catch ex As Exception
            WriteDiagnostics("frmConfirmAppointment.vb_SelectDate - Error: " & ex.Message, Nothing)
        End Try
    End Sub
#End Region

#Region "btnChangeDate_Click"
    ''' <summary>
    ''' Popup Diary so we can change the date
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnChangeDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChangeDate.Click
        SelectDate()
    End Sub
#End Region

#Region "btnConfirm_Click"
    ''' <summary>
    ''' Now insert the record 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnConfirm_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnConfirm.Click
        Try
            'And now, based on a setting, send an email, a text or nothing..
            dms.CreateRecordOnly("Result")
            ' The confirm program receives the current staff number in field 10 on every attempt.
            dms.data("SalesJob", 10, 0, 0) = dmsuser.StaffNo
            dms.record("Result") = dms.CallProg("WIN.WORKS.CONFIRM.APPOINTMENT", dms.record("SalesJob"))

            ' Value 1 of field 28 enables the text and value 2 the email; either one loads
            ' customer details, and each sender checks its own flag again.
            If dms.data("Result", 1, 0, 0) = "1" And (dms.data("JobCard", 28, 1, 0) = "1" Or dms.data("JobCard", 28, 2, 0) = "1") Then
                ' JobNo is set only here, and both senders read it for the {JobNo} token.
                JobNo = dms.data("JobCard", 47, 0, 0)
                customer = New JalriTo.Customer
                customer.CustomerId = dms.data("JobCard", 1, 0, 0)

                ' Both senders read make, model and name from this record's fields 6 and 14.
                dms.createrecord("CustomerDetails", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.RecreateRecord)

                dms.createrecord("Temp2", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.RecreateRecord)
                dms.data("Temp2", 1, 0, 0) = customer.CustomerId
                dms.data("Temp2", 2, 0, 0) = dms.data("Jobcard", 2, 0, 0)
                dms.data("Temp2", 3, 0, 0) = CStr(dmsuser.BranchNo)
                dms.data("Temp2", 4, 0, 0) = dmsuser.StaffNo

                dms.record("CustomerDetails") = dms.CallProg("WIN.WORKS.APPOINTMENT.CHECKS", dms.record("Temp2"))

                SendEmailConfirmation()
                SendSmsConfirmation()
            End If

            ' Result is checked after any email or text has been attempted; a notification goes
            ' out only when the booking succeeded.
            If dms.data("Result", 1, 0, 0) = "1" Then
                Close()
                Exit Sub
            End If

        Catch ex As Exception
            WriteDiagnostics("frmConfirmAppointment.vb_btnConfirm_Click - Error: " & ex.Message, Nothing)
        End Try

        ' Reached after a failed booking and after any exception, in which case Result may hold no
        ' message.
        clsDmsData.DmsMsgbox("Error Booking Sales Job" & vbCrLf & dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Book in Sales Job")
    End Sub
#End Region

#Region "SendEmailConfirmation"
    ''' <summary>
    ''' Send an email confirmation
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SendEmailConfirmation()
        Try

            If dms.data("JobCard", 28, 2, 0) <> "1" Then Exit Sub

            dms.createrecord("EmailText", "PARAMETERS", "WORKS.APPOINTMENT.EMAIL." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.Read)
            Dim text As String
            'Now replace any {items} in the message
            text = dms.data("EmailText", 1, 0, 0)
            text = TextReplace(text, "{Reg}", dms.data("JobCard", 2, 0, 0))
            text = TextReplace(text, "{Make}", dms.data("CustomerDetails", 6, 1, 0))
            text = TextReplace(text, "{Model}", dms.data("CustomerDetails", 6, 2, 0))
            text = TextReplace(text, "{JobNo}", JobNo)
            text = TextReplace(text, "{JobDate}", dms.dataDate("SalesJob", 2, 0, 0))
            text = TextReplace(text, "{JobTime}", dms.dataTime("SalesJob", 3, 0, 0))
            text = TextReplace(text, "{Name}", dms.data("CustomerDetails", 14, 0, 0))
            text = TextReplace(text, "{From}", dmsuser.StaffName)

            dms.CreateRecordOnly("send")

            dms.data("send", 1, 0, 0) = dms.data("CustomerDetails", 14, 0, 0)
            ' The address comes from value 2 of JobCard field 29; the text uses value 1 as the
            ' phone number.
            dms.data("send", 2, 0, 0) = dms.data("JobCard", 29, 2, 0)
            dms.data("send", 3, 0, 0) = dmsuser.StaffName
            dms.data("send", 4, 0, 0) = dmsuser.Email
            dms.data("send", 5, 0, 0) = dms.data("EmailText", 2, 0, 0)
            dms.data("send", 7, 1, 0) = "1" ' Set single email toggle on
            dms.data("send", 8, 2, 0) = JobNo
            dms.data("send", 8, 7, 0) = dms.data("JobCard", 1, 0, 0)
            dms.data("send", 10, 0, 0) = text

            dms.CallProg("WIN.SEND.HTML.EMAIL", dms.record("send"))

        Catch ex As Exception
            WriteDiagnostics("frmCreateAppointment.vb_SendEmailConfirmation - Error: " & ex.Message, Nothing)
        End Try
    End Sub
#End Region

#Region "SendSmsConfirmation"
    ''' <summary>
    ''' Send an sms confirmation
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SendSmsConfirmation()
        Try

            If dms.data("JobCard", 28, 1, 0) <> "1" Then Exit Sub

            dms.createrecord("SmsText", "PARAMETERS", "WORKS.APPOINTMENT.SMS." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.Read)
            ' An empty template for the branch means no text is sent.
            If dms.data("SmsText", 1, 0, 0) = "" Then Exit Sub

            ' Each Chr(253) in the stored template becomes a carriage return before tokens are
            ' filled; the email template gets no such step.
            Dim Text As String

            'Now replace any {items} in the message
            Text = dms.data("SmsText", 1, 0, 0).Replace(Chr(253), vbCr)
            Text = TextReplace(Text, "{Reg}", dms.data("JobCard", 2, 0, 0))
            Text = TextReplace(Text, "{Make}", dms.data("CustomerDetails", 6, 1, 0))
            Text = TextReplace(Text, "{Model}", dms.data("CustomerDetails", 6, 2, 0))
            Text = TextReplace(Text, "{JobNo}", JobNo)
            Text = TextReplace(Text, "{JobDate}", dms.dataDate("SalesJob", 2, 0, 0))
            Text = TextReplace(Text, "{JobTime}", dms.dataTime("SalesJob", 3, 0, 0))
            Text = TextReplace(Text, "{Name}", dms.data("CustomerDetails", 14, 0, 0))
            Text = TextReplace(Text, "{From}", dmsuser.StaffName)

            Dim phone As String = dms.data("JobCard", 29, 1, 0)
            ' The message is built before this check, so a job with no phone number sends nothing
            ' and shows no warning.
            If phone = "" Then Exit Sub

            Dim Func As New DmsObjects.Functions
            ' The diary message class is loaded late-bound by name; a missing DLL or member fails
            ' only at run time and is logged by the catch below.
            Dim ob As Object = Func.LoadMeByName("DMSDiary.dll", "DMSDiary.Message", Nothing)
            ob.sendsms(phone, dms.data("Jobcard", 1, 0, 0), Text)

        Catch ex As Exception
            WriteDiagnostics("frmConfirmAppointment.vb_SendSmsConfirmation - Error: " & ex.Message, Nothing)
        End Try
    End Sub
#End Region

#Region "TextReplace"
    ''' <summary>
    ''' Replace text in the email text from the template
    ''' </summary>
    ''' <param name="OriginalText"></param>
    ''' <param name="TextToReplace"></param>
    ''' <param name="NewText"></param>
    ''' <returns>String</returns>
    ''' <remarks></remarks>
    Private Function TextReplace(OriginalText As String, TextToReplace As String, NewText As String) As String
        Try
            ' The token is used as a regular expression pattern; "{Reg}" and the like match
            ' literally only because braces around letters do not form a quantifier.
            Return System.Text.RegularExpressions.Regex.Replace(OriginalText, TextToReplace, NewText)
        Catch
        End Try
        ' Any regex failure leaves the text unchanged, so the placeholder stays in the message and
        ' the send carries on.
        Return OriginalText
    End Function

#End Region
End Class
