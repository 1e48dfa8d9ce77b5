' Composes and sends a message from a "Message" record that the constructor creates on dms, either
' as an internal message or email, or as an SMS. Callers fill that record through SendTo, Subject
' or AddEmail, or call a sendSms overload, which switches the form into SMS mode and puts a phone
' number in field 20. btnSend checks the record and then takes the internal-message path or calls
' SendSMSMessage, depending on the Sms flag. Each outgoing call copies values into a fresh "tmp"
' record and passes it to a host program such as WIN.SEND.INTERNAL.MESSAGE or SEND.SMS.
Imports DorleVo
Imports DorleVo.clsDmsData
Imports DorleVo.clsDmsData.ReadAction

Friend Class frmMessage
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Set by sendSms and sent in field 4 of both SMS records.
    ''' </summary>
    Private _CustomerId As String
    ''' <summary>
    ''' Chooses the SMS branch in btnSend_Click; only the sendSms overloads set it.
    ''' </summary>
    Private Sms As Boolean
    ''' <summary>
    ''' When true, SendSMSMessage rethrows errors to the caller instead of showing a message box.
    ''' </summary>
    Private _silent As Boolean = False

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        dms.CreateRecordOnly("Message")
    End Sub

    ''' <summary>
    ''' Replaces the whole recipient field 20 with a single "Int: " entry; AddEmail, Button1 and
    ''' Button3 append to it instead.
    ''' </summary>
    Public WriteOnly Property SendTo() As String
        Set(ByVal Value As String)
            dms.set_data("Message", 20, 0, 0, "Int: " & Value)
            Dim searchrec() As String = dms.get_record("Message").StringVal.Split(AM)
        End Set
    End Property

    Public WriteOnly Property Subject() As String
        Set(ByVal Value As String)
            dms.set_data("Message", 9, 0, 0, Value)
        End Set
    End Property

    ''' <summary>
    ''' Appends an "internet:address;" entry, so several calls build a semicolon-separated recipient
    ''' list in field 20.
    ''' </summary>
    Public Sub AddEmail(ByVal EmailAddress As String)
        Try
            dms.set_data("Message", 20, 0, 0, dms.get_data("Message", 20, 0, 0) & "internet:" & EmailAddress & ";")
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmMessage.AddEmail - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Uses its own "tmp" record and the async program call, so it does not touch the form's
    ''' Message record or its controls.
    ''' </summary>
    Public Sub sendEmailSilent(ByVal nameTo As String, ByVal emailTo As String, ByVal nameFrom As String, ByVal emailFrom As String, ByVal body As String, ByVal subject As String)
        Try
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, nameTo)
            dms.set_data("tmp", 2, 0, 0, emailTo)
            dms.set_data("tmp", 3, 0, 0, nameFrom)
            dms.set_data("tmp", 4, 0, 0, emailFrom)
            dms.set_data("tmp", 5, 0, 0, subject)
            dms.set_data("tmp", 10, 0, 0, body)
            dms.CallProgAsync("WIN.SEND.EMAIL", dms.get_record("tmp"))
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.Message.sendEmail - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Hides the staff and email pickers and the answer checkbox, locks DmsTextBox3, and stores
    ''' telno as the only recipient; the other overloads all start by calling this one.
    ''' </summary>
    Public Sub sendSms(ByVal telno As String, ByVal CustomerId As String)
        Try
            Button1.Visible = False
            Button3.Visible = False
            DmsTextBox1.Visible = False
            _CustomerId = CustomerId
            Sms = True
            chkAnswerReqd.Visible = False
            dms.set_data("Message", 20, 0, 0, telno)
            DmsTextBox3.Enabled = False
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmMessage.sendSms - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The inner sendSms catches its own errors, so the message body is still stored even if the
    ''' setup step fails.
    ''' </summary>
    Public Sub sendSms(ByVal telno As String, ByVal CustomerId As String, ByVal Message As String)
        Try
            sendSms(telno, CustomerId)
            dms.set_data("Message", 10, 0, 0, Message)
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmMessage.sendSms - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The enquiry number goes in field 11, which SendSMSMessage passes as field 6 of the
    ''' WIN.SEND.SMS record.
    ''' </summary>
    Public Sub sendSms(ByVal telNo As String, ByVal customerId As String, ByVal enqNo As Integer)
        Try
            sendSms(telNo, customerId)
            dms.set_data("Message", 11, 0, 0, enqNo)
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmMessage.sendSms - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces dmsuser with a new DmsObjects.User(False) before setup, and records the silent flag
    ''' for SendSMSMessage.
    ''' </summary>
    Public Sub sendSms(ByVal telno As String, ByVal CustomerId As String, ByVal Message As String, ByVal Silently As Boolean)
        Try
            dmsuser = New DmsObjects.User(False)
            _silent = Silently
            sendSms(telno, CustomerId)
            dms.set_data("Message", 10, 0, 0, Message)
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmMessage.sendSms - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub sendSmsMimeto(ByVal telno As String, ByVal CustomerId As String, ByVal Message As String, ByVal Silently As Boolean)
        Try
            dmsuser = New DmsObjects.User(False)
            _silent = Silently
            sendSms(telno, CustomerId)
            dms.set_data("Message", 10, 0, 0, Message)
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmMessage.sendSmsMimeto - Error: " & ex.Message)
        End Try
    End Sub

    Friend Sub SendSMSMessage()
        Dim msgMsg As String
        Dim msgTo As String
        Dim StaffNo As String
        Try
            dms.PleaseWait("Sending SMS Message")
            ' Any character outside ASCII 48 to 57 (0 to 9), including a space or a plus sign,
            ' stops the send with a warning; an empty number passes this loop.
            For Each Value As Char In dms.get_data("Message", 20, 0, 0)
                If Asc(Value) < 48 Or Asc(Value) > 57 Then
                    clsDmsData.DmsMsgbox(dms.get_data("Message", 20, 0, 0) & " is not valid, it contains non numeric values!", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
            Next
            ' A leading 0 becomes the 44 prefix, for example 07700900123 becomes 447700900123; on
            ' an empty number Substring throws and the outer Catch handles it.
            If dms.get_data("Message", 20, 0, 0).Substring(0, 1) = "0" Then
                dms.set_data("Message", 20, 0, 0, "44" & dms.get_data("Message", 20, 0, 0).Remove(0, 1))
            End If
            dms.set_data("Message", 20, 0, 0, dms.get_data("Message", 20, 0, 0).Replace(" ", ""))


            StaffNo = dmsuser.StaffNo

            msgMsg = dms.get_data("Message", 10, 0, 0)
            ' Each SVM, VM and AM mark becomes a carriage return before the text is URL-encoded
            ' for the first program call.
            msgMsg = msgMsg.Replace(SVM, vbCr)
            msgMsg = msgMsg.Replace(VM, vbCr)
            msgMsg = msgMsg.Replace(AM, vbCr)
            msgMsg = System.Web.HttpUtility.UrlEncode(msgMsg)
            dms.createrecord("Staff", "STAFF", StaffNo)
            dms.createrecord("Setup", "PARAMETERS", "MAIL.SETUP")
            ' The branch's SMS.NAME parameter takes priority; field 1 of the staff record is used
            ' only when that is empty.
            dms.createrecord("SmsName", "PARAMETERS", "SMS.NAME." & dmsuser.BranchNo)
            If dms.get_data("SmsName", 1, 0, 0) <> "" Then
                msgTo = dms.get_data("SmsName", 1, 0, 0)
            Else
                msgTo = dms.get_data("Staff", 1, 0, 0)
            End If
            ' Substring throws when the name is shorter than 11 characters; the empty Catch then
            ' keeps the name unchanged.
            Try
                msgTo = msgTo.Substring(0, 11)
            Catch
            End Try
            ' The first record carries the URL-encoded text with 1 in field 6; the second carries
            ' the raw field 10 text with the enquiry number in field 6.
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, dms.get_data("Message", 20, 0, 0))
            dms.set_data("tmp", 2, 0, 0, msgMsg)
            dms.set_data("tmp", 3, 0, 0, dmsuser.BranchNo)
            dms.set_data("tmp", 4, 0, 0, _CustomerId)
            dms.set_data("tmp", 5, 0, 0, dmsuser.StaffNo)
            dms.set_data("tmp", 6, 0, 0, 1)
            dms.CallProg("SEND.SMS", dms.get_record("tmp"))

            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, dms.get_data("Message", 20, 0, 0))
            dms.set_data("tmp", 2, 0, 0, dms.get_data("Message", 10, 0, 0))
            dms.set_data("tmp", 3, 0, 0, dmsuser.BranchNo)
            dms.set_data("tmp", 4, 0, 0, _CustomerId)
            dms.set_data("tmp", 5, 0, 0, dmsuser.StaffNo)
            dms.set_data("tmp", 6, 0, 0, dms.get_data("Message", 11, 0, 0))
            dms.CallProg("WIN.SEND.SMS", dms.get_record("tmp"))
        Catch ex As Exception
            Dim sError As String = ex.Message
            ' The wait message is cleared before rethrowing; in silent mode no message box or
            ' diagnostic is written here.
            If _silent Then
                dms.PleaseWaitClear()
                Throw New Exception("Silent SMS send error: " & ex.Message)
            End If
            DorleVo.clsDmsData.DmsMsgbox("Unable to send SMS Message:" & vbCrLf & sError, MsgBoxStyle.Exclamation, "SMS Message")
            WriteDiagnostics("DmsDiary.frmMessage.SendSMSMessage - Error: " & ex.Message)
        Finally
            dms.PleaseWaitClear()
        End Try
    End Sub

    Private Sub btnSend_Click(ByVal sender As System.Object, _
           ByVal e As System.EventArgs) Handles btnSend.Click
        Try
            ' Only the body (field 10) and the recipient (field 20) are checked, so the subject
            ' may be empty.
            If dms.get_data("Message", 10, 0, 0) = "" Or dms.get_data("Message", 20, 0, 0) = "" Then
                clsDmsData.DmsMsgbox("Must have a Send To, Subject and message", MsgBoxStyle.Exclamation, "Cannot send message")
                Exit Sub
            End If
            If Sms Then
                ' SendSMSMessage reports its own errors unless silent mode is on, so the form
                ' still closes after a failed non-silent send; a silent rethrow lands in this
                ' method's Catch and skips Close.
                SendSMSMessage()
            Else

                ' Internal message layout: field 1 sender staff number, 2 recipients, 3 subject, 4
                ' body, 5 answer-required flag as "1" or "0".
                dms.CreateRecordOnly("tmp")
                dms.set_data("tmp", 1, 0, 0, dmsuser.StaffNo)
                dms.set_data("tmp", 2, 0, 0, dms.get_data("Message", 20, 0, 0))
                dms.set_data("tmp", 3, 0, 0, dms.get_data("Message", 9, 0, 0))
                dms.set_data("tmp", 4, 0, 0, dms.get_data("Message", 10, 0, 0))
                dms.set_data("tmp", 5, 0, 0, If(chkAnswerReqd.Checked, "1", "0"))

                Dim searchrec() As String = dms.get_record("tmp").StringVal.Split(AM)


                dms.CallProg("WIN.SEND.INTERNAL.MESSAGE", dms.get_record("tmp"))
            End If
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmMessage.btnSend_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmMessage.Button2_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            Dim frmcust As New JalriTo.Customer

            ' The empty list is checked again after the optional customer view, and an empty list
            ' then ends the click with nothing added.
            frmcust.SearchCustomer("")
            If frmcust.EmailAddressList = "" Then
                If DmsMsgbox("No Email addresses on customer, View customer?", MsgBoxStyle.YesNo, "No Email") = MsgBoxResult.Yes Then
                    frmcust.DisplayCustomer(False)
                End If
            End If

            If frmcust.EmailAddressList = "" Then
                Exit Sub
            End If

            Try
                ' Only the first comma-separated address is appended; if this fails, the whole
                ' recipient field is cleared, not just the new entry.
                dms.set_data("Message", 20, 0, 0, dms.get_data("Message", 20, 0, 0) & "internet:" & frmcust.EmailAddressList.Split(","c)(0) & ";")
            Catch
                dms.set_data("Message", 20, 0, 0, "")
            End Try


        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmMessage.Button3_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            Dim ChooseStaff As New ChooseStaff
            Dim c As Integer
            ChooseStaff.Owner = Me
            ChooseStaff.ShowDialog()
            If ChooseStaff.DialogResult = Windows.Forms.DialogResult.OK Then
                ' Field 40 holds the chosen staff numbers as values; the PROFILE.TABLES record 6
                ' supplies names, looked up by using each staff number as the value position in
                ' its field 1.
                dms.set_data("Message", 40, 0, 0, ChooseStaff.StaffList)
                dms.createrecord("StaffList", "PROFILE.TABLES", 6)
                For c = 1 To dms.get_Dcount("Message", 40, 0)
                    ' For staff number 12 this appends "Int:12 " followed by the name at position
                    ' 12 of StaffList field 1, and then ";".
                    dms.set_data("Message", 20, 0, 0, dms.get_data("Message", 20, 0, 0) & "Int:" & dms.get_data("Message", 40, c, 0) & " " & dms.get_data("StaffList", 1, dms.get_datanumeric("Message", 40, c, 0), 0) & ";")
                Next
                ' Field 40 is emptied so the staff list does not stay in the Message record after
                ' its entries are copied into field 20.
                dms.set_data("Message", 40, 0, 0, "")
            End If
            ChooseStaff.Dispose()
            ChooseStaff = Nothing
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmMessage.Button1_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub frmMessage_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim searchrec() As String = dms.get_record("Message").StringVal.Split(AM)
    End Sub

End Class
