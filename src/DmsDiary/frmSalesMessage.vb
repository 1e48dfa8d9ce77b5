' Composes sales or works emails from server-side templates, or shows a stored message read-only
' with an option to reply. Each constructor prepares dms records: "send" collects recipients and,
' on Send, the outgoing fields; "template" is the argument for the template list report; "message"
' holds a loaded stored message. Picking a report row fills the HTML editor and subject through
' SelectTemplate or selectTemplateWorks, depending on whether an enquiry or a job number is set.
' Several handlers reuse the "tmp" record, so each one recreates it before calling a server
' program.
Imports PrideRel
Imports DorleVo.clsDmsData
Public Class frmSalesMessage
    Inherits TalvoTia.frmDmsBase

    Private ID As String = ""
    Private _enqNo As String = ""
    Private _jobNo As String = ""
    Private _customerName As String = ""
    Private _eAddress As String = ""
    Private fromEnq As String = ""
    ''' <summary>
    ''' Set only by the stored-message constructor. HandleCreated checks it so the template lists
    ''' are not loaded over the message report.
    ''' </summary>
    Private _viewOnly As Boolean = False
    ''' <summary>
    ''' StandardText stores its value here. Assigning this auto-property directly skips the editor
    ''' update that the StandardText setter performs.
    ''' </summary>
    Public Property _standardText As String
    Public Property _subject As String
    ''' <summary>
    ''' True when field 19 of the loaded message is "4". It switches the label to "From" and shows
    ''' the Reply button.
    ''' </summary>
    Private _ReceivedMessage As Boolean = False

    ''' <summary>
    ''' No enquiry or job number is set here, so later row selections in rptSelectTemplate are
    ''' ignored by rptSelectTemplate_RowSelected.
    ''' </summary>
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        dms.CreateRecordOnly("template")
        dms.CreateRecordOnly("send")
        ' Field 1 of "template" is the argument passed to the template list report call.
        dms.data("template", 1, 0, 0) = "0"
        'Setup Template Report
        rptSelectTemplate.PopulateCallAsync("WIN.SALES.EMAIL.TEMPLATE", dms.record("template"), False)

        'Select first template.
        SelectTemplate("SALES.Default-" & dmsuser.BranchNo)
    End Sub

    Public Sub New(ByVal enqNo As String, custName As String, emailAddress As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        _enqNo = enqNo
        _customerName = custName
        _eAddress = emailAddress
        ' Shown as "Name <addr>", e.g. "Pat" and "p@x" give "Pat <p@x>".
        txtRecipient.Text = custName & " <" & emailAddress & ">"
        fromEnq = "1"
        btnInternal.Visible = False
        btnCustomer.Visible = False
        dms.CreateRecordOnly("send")
        dms.data("send", 1, 0, 0) = _customerName
        dms.data("send", 2, 0, 0) = _eAddress
        ' The enquiry number goes in value 3 of field 8. The job constructor uses value 2, and
        ' btnSend_Click rewrites both values.
        dms.data("send", 8, 3, 0) = enqNo
        dms.CreateRecordOnly("template")
        dms.data("template", 1, 0, 0) = "0"
        'select default template
        SelectTemplate("SALES.Default-" & dmsuser.BranchNo)
    End Sub

    ''' <summary>
    ''' The job argument only selects this overload; its value is never read.
    ''' </summary>
    Public Sub New(ByVal jobNo As String, custName As String, emailAddress As String, job As Boolean)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        _jobNo = jobNo
        _customerName = custName
        _eAddress = emailAddress
        txtRecipient.Text = custName & " <" & emailAddress & ">"
        fromEnq = "1"
        btnInternal.Visible = False
        btnCustomer.Visible = False
        dms.CreateRecordOnly("send")
        dms.data("send", 1, 0, 0) = _customerName
        dms.data("send", 2, 0, 0) = _eAddress
        dms.data("send", 8, 2, 0) = jobNo

        dms.CreateRecordOnly("template")
        dms.data("template", 1, 0, 0) = "0"
        'select default template
        SelectTemplate("SALES.Default-" & dmsuser.BranchNo)
    End Sub

    ''' <summary>
    ''' Opens a stored MESSAGES record for viewing. Recipient and subject are disabled, and Send,
    ''' Cancel and the recipient buttons are hidden.
    ''' </summary>
    Public Sub New(ByVal idMessage As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        dms.createrecord("message", "MESSAGES", idMessage, ReadAction.Read)
        ' For a received message, field 13 is the sender. Otherwise field 12 is the name and field
        ' 13 the address.
        If dms.data("message", 19, 0, 0) = "4" Then
            _ReceivedMessage = True
            lblToFrom.Text = "From"
            txtRecipient.Text = dms.data("message", 13, 0, 0)
            Me.Text = "Email from " & dms.data("message", 13, 0, 0)
            lblDate.Visible = True
            lblTime.Visible = True
            txtDate.Visible = True
            txtTime.Visible = True
        Else
            lblToFrom.Text = "To"
            txtRecipient.Text = dms.data("message", 12, 0, 0) & "<" & dms.data("message", 13, 0, 0) & ">"
        End If
        txtSubject.Text = dms.data("message", 10, 0, 0)
        DmsHTMLEmail1.HTMBody = dms.data("message", 1, 0, 0)
        ' An empty stored body is replaced by the branch default template.
        If dms.data("message", 1, 0, 0) = "" Then
            SelectTemplate("SALES.Default-" & dmsuser.BranchNo)
        End If
        txtRecipient.Enabled = False
        txtSubject.Enabled = False
        btnInternal.Visible = False
        btnCustomer.Visible = False
        rptSelectTemplate.Visible = True
        chkAnswerReqd.Visible = False
        btnCancel.Visible = False
        btnReply.Visible = _ReceivedMessage
        btnSend.Visible = False
        chkAnswerReqd.Visible = False
        ' In this mode the report lists WIN.MESSAGE.ENGAGEMENT rows for the message ID instead of
        ' templates.
        dms.CreateRecordOnly("MsgId")
        dms.data("MsgId", 1, 0, 0) = idMessage
        rptSelectTemplate.PopulateCallAsync("WIN.MESSAGE.ENGAGEMENT", dms.record("MsgId"), False)
        _viewOnly = True
    End Sub

    ''' <summary>
    ''' Loads the works template list when a job number is set and the sales list otherwise. Both
    ''' lists use the "template" record, whose field 1 the constructors set to "0".
    ''' </summary>
    Private Sub frmSalesMessage_HandleCreated(sender As Object, e As EventArgs) Handles MyBase.HandleCreated
        Try
            If Not _viewOnly Then
                If _jobNo <> "" Then
                    rptSelectTemplate.PopulateCallAsync("WIN.WORKS.EMAIL.TEMPLATE", dms.record("template"), False)
                    rptSelectTemplate.GridView1.OptionsView.ColumnAutoWidth = True
                Else
                    'Setup Template Report
                    rptSelectTemplate.PopulateCallAsync("WIN.SALES.EMAIL.TEMPLATE", dms.record("template"), False)
                    rptSelectTemplate.GridView1.OptionsView.ColumnAutoWidth = True
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmMessage.frmSalesMessage_HandleCreated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' SelectTemplate appends this text after the template body. Object initializers run after the
    ''' constructor, so a reply's StandardText replaces the default template body set there.
    ''' </summary>
    Public Property StandardText() As String
        Get
            Return _standardText
        End Get
        Set(value As String)
            _standardText = value
            DmsHTMLEmail1.HTMBody = value
        End Set
    End Property

    ''' <summary>
    ''' The setter writes straight to txtSubject, overwriting any subject a template set in the
    ''' constructor.
    ''' </summary>
    Public Property Subject() As String
        Get
            Return _subject
        End Get
        Set(value As String)
            _subject = value
            txtSubject.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Column 0 of the selected row is the template ID. Job mode takes precedence when both numbers
    ''' are set.
    ''' </summary>
    Private Sub rptSelectTemplate_RowSelected(RowNo As Integer) Handles rptSelectTemplate.RowSelected
        If _jobNo <> "" Then
            selectTemplateWorks(rptSelectTemplate(RowNo, 0))
            Exit Sub
        End If
        If _enqNo <> "" Then
            SelectTemplate(rptSelectTemplate(RowNo, 0))

        End If
    End Sub

    ''' <summary>
    ''' Reads the EMAIL.TEMPLATES record into "Data" for its subject in field 6. The server program
    ''' receives the enquiry number and template ID and returns a filled body, which replaces field
    ''' 7.
    ''' </summary>
    Private Sub SelectTemplate(Id As String)
        Try

            dms.createrecord("Data", "EMAIL.TEMPLATES", Id, ReadAction.Read)
            Dim templateText As String = ""

            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = _enqNo
            dms.data("tmp", 2, 0, 0) = Id
            dms.record("tmp") = dms.CallProg("WIN.SALES.RETRIVE.EMAIL.TEMPLATE", dms.record("tmp"))
            dms.data("Data", 7, 0, 0) = dms.data("tmp", 1, 0, 0)
            ' Counts the fields in "Data", so fields 7 up to the last one are joined. For example,
            ' a count of 9 joins fields 7, 8 and 9 in order.
            Dim cnt As Integer = dms.Dcount("Data", 0, 0)
            For r = 7 To cnt
                Dim line As String = dms.data("Data", r, 0, 0)
                ' Each ý character is removed from a field before it is appended.
                Dim p As String = line.Replace("ý", "")
                templateText = templateText & p

            Next
            templateText = templateText & StandardText
            DmsHTMLEmail1.HTMBody = templateText
            txtSubject.Text = dms.data("Data", 6, 0, 0)
        Catch ex As Exception
            WriteDiagnostics("Error sending log: " & ex.Message, Nothing)
        End Try

    End Sub

    ''' <summary>
    ''' Builds the template key from the branch, e.g. branch 2 and ID "X" give "WORKS.2.X". The
    ''' reply's field 1 becomes the subject and field 2 the body, which replaces the editor content
    ''' rather than appending StandardText.
    ''' </summary>
    Private Sub selectTemplateWorks(Id As String)
        Try
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = "WORKS." & dmsuser.BranchNo & "." & Id
            dms.data("tmp", 2, 0, 0) = _jobNo
            dms.data("tmp", 3, 0, 0) = dmsuser.StaffNo
            dms.record("tmp") = dms.CallProg("WIN.WORKS.EMAIL.POPULATE", dms.record("tmp"))
            DmsHTMLEmail1.HTMBody = dms.data("tmp", 2, 0, 0)
            txtSubject.Text = dms.data("tmp", 1, 0, 0)
        Catch ex As Exception
            WriteDiagnostics("Error sending log: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Appends the chosen staff to the recipients without removing existing ones.
    ''' </summary>
    Private Sub btnInternal_Click(sender As Object, e As EventArgs) Handles btnInternal.Click
        Dim i As Integer
        Dim choose As ChooseStaff
        Try
            choose = New ChooseStaff
            choose.Owner = Me
            choose.ShowDialog()
            If choose.DialogResult = Windows.Forms.DialogResult.OK Then
                dms.CreateRecordOnly("tmp")
                dms.data("tmp", 1, 0, 0) = choose.StaffList
                ' enter is the number of staff IDs returned. sent is the number of recipients
                ' already in "send", so new ones go after them: with 1 existing and 2 chosen, they
                ' fill values 2 and 3.
                Dim enter = dms.Dcount("tmp", 1, 0)
                Dim sent = dms.Dcount("send", 1, 0)
                For i = 1 To enter
                    dms.createrecord("staffRec", "STAFF", dms.data("tmp", 1, i, 0), ReadAction.Read)
                    ' Field 1 of the STAFF record is the name and value 3 of field 4 is the
                    ' address.
                    txtRecipient.Text = txtRecipient.Text & dms.data("staffRec", 1, 0, 0) & "<" & dms.data("staffRec", 4, 3, 0) & ">; "
                    dms.data("send", 1, sent + i, 0) = dms.data("staffRec", 1, 0, 0)
                    dms.data("send", 2, sent + i, 0) = dms.data("staffRec", 4, 3, 0)
                Next
                ' Clears the ID list so the "tmp" record is not left holding it.
                dms.data("tmp", 1, 0, 0) = ""
            End If
            choose.Dispose()
            choose = Nothing
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmMessage.Button1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sets a single customer recipient in value 1 of "send" and replaces the recipient text.
    ''' </summary>
    Private Sub btnCustomer_Click(sender As Object, e As EventArgs) Handles btnCustomer.Click
        Try
            Dim frmCustomer As New JalriTo.Customer
            frmCustomer.SearchCustomer("")
            If frmCustomer.EmailAddressList = "" Then
                If DmsMsgbox("No Email addresses on customer, View customer?", MsgBoxStyle.YesNo, "No Email") = MsgBoxResult.Yes Then
                    frmCustomer.DisplayCustomer(False)
                End If
            End If
            ' Checked again because displaying the customer may have added an address. If there is
            ' still none, nothing changes.
            If frmCustomer.EmailAddressList = "" Then Exit Sub
            Try
                dms.data("send", 1, 0, 0) = frmCustomer.CustomerName
                dms.data("send", 2, 0, 0) = frmCustomer.emailAddress
                txtRecipient.Text = dms.data("send", 1, 0, 0) & "<" & dms.data("send", 2, 0, 0) & ">"
            Catch
                dms.data("Message", 1, 0, 0) = ""
            End Try

        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmMessage.Button3_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmMessage.Button2_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnSend_Click(sender As System.Object, e As System.EventArgs) Handles btnSend.Click
        Try
            dms.data("send", 3, 0, 0) = dmsuser.StaffName
            dms.data("send", 4, 0, 0) = dmsuser.Email
            dms.data("send", 5, 0, 0) = txtSubject.Text
            dms.data("send", 6, 0, 0) = ""
            ' Field 7 receives the body with CR and LF removed, and field 10 the body unchanged.
            dms.data("send", 7, 0, 0) = DmsHTMLEmail1.HTMBody.Replace(Chr(13), "").Replace(Chr(10), "")

            dms.data("send", 8, 2, 0) = _jobNo
            dms.data("send", 8, 3, 0) = _enqNo
            dms.data("send", 9, 0, 0) = dmsuser.StaffNo
            dms.data("send", 10, 0, 0) = DmsHTMLEmail1.HTMBody
            dms.CreateRecordOnly("ans")
            ' The form closes only after the send call returns. If it throws, the form stays open
            ' and the error is logged.
            dms.record("ans") = dms.CallProg("WIN.SALES.SEND.HTML.EMAIL", dms.record("send"))
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmMessage.btnSend_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnReply_Click(sender As Object, e As EventArgs) Handles btnReply.Click
        Dim MsgId As String = dms.data("message", 17, 0, 0)
        Dim SalesReturn As String = dms.data("message", 7, 1, 0)
        ' Field 13 must look like "Name <addr>" with text before "<". Otherwise Reply does
        ' nothing.
        If dms.data("message", 13, 0, 0).IndexOf("<") > 0 Then
            Dim customerName As String = dms.data("message", 13, 0, 0).Split("<"c)(0)
            ' For "Pat <p@x>", the name is "Pat " with its trailing space kept, and the address is
            ' "p@x".
            Dim eAddress As String = dms.data("message", 13, 0, 0).Split("<"c)(1).Split(">"c)(0).TrimEnd(" "c)

            ' This form is hidden while the reply dialog is open and closed once the dialog
            ' returns.
            Hide()
            Dim msgForm As New frmSalesMessage(MsgId, customerName, eAddress) With {
                .StandardText = dms.data("message", 1, 0, 0),
                .Subject = "Re: " & dms.data("message", 10, 0, 0)
            }
            msgForm.ShowDialog()
            Me.Close()
        End If
    End Sub

    Private Sub frmSalesMessage_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The suggestion button is enabled only when the AI licence is present.
        If dms.hasLicence("AI") Then
            btnSuggestMessage.Enabled = True
        End If
    End Sub

    Private Sub rptSelectTemplate_Load(sender As Object, e As EventArgs) Handles rptSelectTemplate.Load

    End Sub

    ''' <summary>
    ''' Asks the server for an AI draft based on the enquiry and puts it before the current body.
    ''' Nothing happens when no enquiry number is set.
    ''' </summary>
    Private Async Sub btnSuggestMessage_Click(sender As Object, e As EventArgs) Handles btnSuggestMessage.Click

        Try
            If _enqNo <> "" Then
                dms.CreateRecordOnly("tmp")
                dms.data("tmp", 1, 0, 0) = _enqNo
                dms.CreateRecordOnly("result")
                With dms
                    ' Awaiting keeps the form responsive while the server program runs.
                    .record("result") = Await .CallProgAsync("WIN.ENQUIRY.AI.EMAIL", .record("tmp"))
                End With
                DmsHTMLEmail1.HTMBody = dms.data("result", 1, 0, 0) & DmsHTMLEmail1.HTMBody

            End If
        Catch ex As Exception
            WriteDiagnostics("DmsDiary.frmMessage.btnSuggestMessage_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
