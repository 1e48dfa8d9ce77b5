''' <summary>
''' A form for composing and sending one SMS to a customer, opened from an enquiry, a job card or an
''' enquiry with a vehicle link. Each constructor fills different fields, and later handlers branch
''' on which ones are non-empty. On Load the customer's two numbers fill the number picker. On Shown
''' the template list is fetched asynchronously. Picking a row runs retrieveTemplate, which merges
''' the template and writes the text to the "SendSms" record. Send then validates the number, calls
''' two server programs and closes only if both calls succeed.
''' </summary>
Public Class frmSalesSms


#Region "Constructors"
    Const VhcUrlToken As String = "/VHCURL/"
    Dim _custID As String = ""
    Dim _telNo As String = ""
    Dim _enqID As String = ""
    Dim jobNo As String = ""
    Dim _templateId As String = ""
    ''' <summary>
    ''' Stays "" unless the link constructor is used; retrieveTemplate substitutes the token only
    ''' when this is non-empty.
    ''' </summary>
    Dim _vhcLink As String = ""  ' Optional vehicle link for follow-up enquiry (API-safe)

    Public Sub New(ByVal TelNo As String, ByVal CustomerId As String, ByVal CustomerName As String, Optional ByVal enqID As Integer = 0)
        MyBase.new()
        InitializeComponent()
        dms.CreateRecordOnly("SendSms")
        _telNo = TelNo
        _custID = CustomerId
        ' The Integer becomes a String, so the default 0 gives "0", not "". Any use of this
        ' constructor therefore counts as an enquiry in frmSalesSms_Shown.
        _enqID = enqID
        dms.CreateRecordOnly("template")
        dms.set_data("template", 1, 0, 0, "11")
        Me.Text = "Send SMS - " + CustomerName + " (" + TelNo + ")"
    End Sub

    ''' <summary>
    ''' Leaves _enqID as "", so SendSMSMessage passes an empty enquiry field for job cards.
    ''' </summary>
    Public Sub New(ByVal TelNo As String, ByVal CustomerId As String, ByVal CustomerName As String, ByVal jobNo As String, ByVal isJob As Boolean) ' job card created
        MyBase.new()
        InitializeComponent()
        dms.CreateRecordOnly("SendSms")
        _telNo = TelNo
        _custID = CustomerId
        Me.jobNo = jobNo
        dms.CreateRecordOnly("template")
        dms.set_data("template", 1, 0, 0, "11")
        Me.Text = "Send SMS - " + CustomerName + " (" + TelNo + ")"
    End Sub

    ' Enquiry screen (VehicleEnq / NewEnq) — same template list as job-card send. If VhcLink is set, /VHCURL/ in template text is replaced before edit/send.
    Public Sub New(ByVal TelNo As String, ByVal CustomerId As String, ByVal CustomerName As String, ByVal jobNo As String, ByVal VhcLink As String)
        MyBase.new()
        InitializeComponent()
        dms.CreateRecordOnly("SendSms")
        _telNo = TelNo
        _custID = CustomerId
        Me.jobNo = jobNo
        ' Encoded once here, so every later template pick reuses the same encoded value.
        _vhcLink = EncodeLink(VhcLink)
        dms.CreateRecordOnly("template")
        dms.set_data("template", 1, 0, 0, "11")
        Me.Text = "Send SMS - " + CustomerName + " (" + TelNo + ")"
    End Sub

    ' URL-encode for API: escape spaces, quotes, backslashes and reserved chars only (not % so ? remains readable; replace ? with %3F when embedding or use API layer)
    Private Shared Function EncodeLink(Link As String) As String
        If Link Is Nothing Then Return ""
        ' Listed characters become %XX from their character code. For example "a b" gives "a%20b"
        ' and a double quote gives "%22". Any character not listed passes through unchanged.
        Dim unsafeChars As String = " \""#<>|^`{}[]"
        Dim sb As New System.Text.StringBuilder()
        ' Leading and trailing blanks are trimmed first, so they are dropped rather than encoded.
        For Each c As Char In Link.Trim()
            If unsafeChars.IndexOf(c) >= 0 Then
                sb.Append("%"c).Append(Hex(Asc(c)).PadLeft(2, "0"c))
            Else
                sb.Append(c)
            End If
        Next
        Return sb.ToString()
    End Function

    ' Replace every occurrence of Token with Value (Value inserted as-is). Used for /VHCURL/ in template after template text is read.
    Private Shared Function ReplaceToken(Text As String, Token As String, Value As String) As String
        If Text Is Nothing OrElse Text = "" Then Return Text
        Dim s As String = Text
        ' The match ignores case, so "/vhcurl/" is replaced as well.
        Dim i As Integer = s.IndexOf(Token, StringComparison.OrdinalIgnoreCase)
        While i >= 0
            s = s.Substring(0, i) + Value + s.Substring(i + Token.Length)
            ' The search resumes after the inserted text, so a Value that contains Token cannot be
            ' matched again. For example, "Go /VHCURL/ now" with "x" gives "Go x now".
            i = s.IndexOf(Token, i + Value.Length, StringComparison.OrdinalIgnoreCase)
        End While
        Return s
    End Function
#End Region

    Private Sub frmSalesSms_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            rptSelectTemplate.GridView1.OptionsView.ColumnAutoWidth = True
            ' The job number is tested first, so a job sets template field 9 to "2" even if an
            ' enquiry id is also set. If neither is set, field 9 stays unset.
            If jobNo <> "" Then
                dms.set_data("template", 9, 0, 0, "2")
            ElseIf _enqID <> "" Then
                dms.set_data("template", 9, 0, 0, "1")
            End If

            rptSelectTemplate.PopulateCallAsync("WIN.EMAIL.TEMPLATE.MANAGE", dms.get_record("template"), False)

        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmMessage.frmSalesSms_HandleCreated - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub rptSelectTemplate_RowSelected(ByVal RowNo As Integer) Handles rptSelectTemplate.RowSelected
        ' Column 0 of the chosen row is the template id, which retrieveTemplate uses to read the
        ' stored template.
        _templateId = rptSelectTemplate(RowNo, 0)
        retrieveTemplate(_templateId)
    End Sub

    Private Sub retrieveTemplateWorks(row As Integer)
        Try

            ' Copies column 1 of the row straight into the message, with no merge and no link
            ' substitution.
            dms.set_data("SendSms", 1, 0, 0, rptSelectTemplate(row, 1))
        Catch ex As Exception

        End Try
    End Sub
    Private Sub retrieveTemplate(ByVal _templateId As String)
        Try
            dms.CreateRecord("smsTempate", "EMAIL.TEMPLATES", _templateId, DorleVo.clsDmsData.ReadAction.Read)

            Dim msg As String = ""
            Dim cnt As Integer
            cnt = dms.get_Dcount("smsTempate", 0, 0)

            ' Replaces the tokens in email template with actual values
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, _enqID)
            dms.set_data("tmp", 2, 0, 0, _templateId)
            dms.set_data("tmp", 3, 0, 0, jobNo)
            dms.set_data("tmp", 4, 0, 0, TalvoTia.frmDmsBase.dmsuser.StaffNo)
            ' The server program receives the enquiry, template, job and staff numbers and returns
            ' the merged result. Its field 1 is then written into field 7 of the template record.
            dms.set_record("tmp", dms.CallProg("WIN.SALES.RETRIVE.EMAIL.TEMPLATE", dms.get_record("tmp")))

            ' It seems that actual message heading is starting from 7th "element"
            dms.set_data("smsTempate", 7, 0, 0, dms.get_data("tmp", 1, 0, 0))

            ' Fields 7 to the field count are joined in order. If the count is below 7, the loop
            ' does not run and the message is empty.
            For i As Integer = 7 To cnt
                ' Every "ý" character is stripped from each field before joining.
                Dim str = dms.get_data("smsTempate", i, 0, 0).Replace("ý", "")
                msg = msg + str
            Next

            ' Optional vehicle link: replace /VHCURL/ in template text so final SMS contains the URL
            If _vhcLink <> "" Then
                ' Substitution runs after joining, so a token spread across two fields is still
                ' found.
                msg = ReplaceToken(msg, VhcUrlToken, _vhcLink)
            End If

            dms.set_data("SendSms", 1, 0, 0, msg)

        Catch ex As Exception
            WriteDiagnostics("DmsDiary.Message.rptSelectTemplate_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        Try
            ' The form is hidden while sending. It closes on success or is shown again so the text
            ' or number can be changed and resent.
            Me.Hide()
            If SendSMSMessage() Then
                Me.Close()
            Else
                Me.Show()
            End If


        Catch ex As Exception
            WriteDiagnostics("DmsDiary.Message.btnSend_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ' Attempts to send SMS message and returns the result. 
    Friend Function SendSMSMessage() As Boolean

        ' This check runs before PleaseWait, so the early return leaves no wait indicator to
        ' clear.
        If dms.get_data("tel", 1, 0, 0) = "" Then
            clsDmsData.DmsMsgbox("Telephone should be selected!", MsgBoxStyle.Exclamation, "Send SMS")
            Return False
        End If

        Try
            dms.PleaseWait("Sending SMS Message")

            Dim Msg As String = dms.get_data("SendSms", 1, 0, 0)

            ' Replace any AM, VM and SVM with \r
            Msg = Msg.Replace(clsDmsData.SVM, Chr(13))
            Msg = Msg.Replace(clsDmsData.VM, Chr(13))
            Msg = Msg.Replace(clsDmsData.AM, Chr(13))

            ' URL Encode TextMsg
            Msg = System.Web.HttpUtility.UrlEncode(Msg)

            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, dms.get_data("tel", 1, 0, 0)) ' Destination hand number
            dms.set_data("tmp", 2, 0, 0, Msg) 'msg
            dms.set_data("tmp", 3, 0, 0, TalvoTia.frmDmsBase.dmsuser.BranchNo)
            dms.set_data("tmp", 4, 0, 0, _custID)
            dms.set_data("tmp", 5, 0, 0, TalvoTia.frmDmsBase.dmsuser.StaffNo)
            dms.set_data("tmp", 6, 0, 0, "1") ' Sent by  0 - Email / 1 - From DMS
            ' If this call throws, WIN.SEND.SMS is skipped and the function returns False.
            dms.CallProg("SEND.SMS", dms.get_record("tmp"))

            ' The record is recreated so none of the fields from the first call carry over.
            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, (dms.get_data("tel", 1, 0, 0)))
            ' This call gets the unencoded text straight from the record, plus the enquiry and job
            ' numbers.
            dms.set_data("tmp", 2, 0, 0, dms.get_data("SendSms", 1, 0, 0))
            dms.set_data("tmp", 3, 0, 0, TalvoTia.frmDmsBase.dmsuser.BranchNo)
            dms.set_data("tmp", 4, 0, 0, _custID)
            dms.set_data("tmp", 5, 0, 0, TalvoTia.frmDmsBase.dmsuser.StaffNo)
            dms.set_data("tmp", 6, 0, 0, _enqID)
            dms.set_data("tmp", 7, 0, 0, jobNo)
            dms.CallProg("WIN.SEND.SMS", dms.get_record("tmp"))

            Return True

        Catch ex As Exception
            Dim msg As String = ex.Message
            WriteDiagnostics("DmsDiary.frmMessage.SendSMSMessage - Error: " & ex.Message, Nothing)
            Return False
        Finally
            ' Runs on the success return and on the failure return alike, so the wait indicator is
            ' always cleared.
            dms.PleaseWaitClear()
        End Try
    End Function

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmMessage.btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmSalesSms_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.CreateRecord("customer", "CUSTOMERS", _custID, DorleVo.clsDmsData.ReadAction.Read)
        Dim ds(1) As String
        ' Subvalues 1 and 2 of value 5 in customer field 4 are shown as the two choices, with
        ' values "1" and "2".
        ds(0) = dms.get_data("customer", 4, 5, 1)
        ds(1) = dms.get_data("customer", 4, 5, 2)

        ddlSmsNo.Description = ds

        Dim s(1) As String
        s(0) = "1"
        s(1) = "2"
        ddlSmsNo.Value = s

        ' A number passed to the constructor fills "tel" directly, so the check in SendSMSMessage
        ' passes without a pick from the list.
        If _telNo <> "" Then
            dms.set_data("tel", 1, 0, 0, _telNo)
        End If
    End Sub

    Private Sub ddlSmsNo_DmsChanged() Handles ddlSmsNo.DmsChanged

    End Sub
End Class
