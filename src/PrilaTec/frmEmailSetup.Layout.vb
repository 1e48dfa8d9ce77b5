''' <summary>
''' The layout of the workshop e-mail and SMS setup form. Its designer file holds only the control
''' fields, so the controls are created and placed here. The tab order is the box number that
''' tblSubstitution_RowSelected inserts into (tab index + 1): 1 booking e-mail, 2 booking SMS,
''' 3 SMS reminder, 4 standard messages, 5 invoice e-mail, 6 thank-you e-mail, 7 e-mail templates,
''' 8 thank-you SMS, 9 SMS templates, 10 e-mail reminder. Text boxes edit their parameter records
''' directly: Sms 1, SmsReminder 1, StandardNotes 2 (value = the chosen note), SMSThankYou 1,
''' EmailReminder 1 (send time) and 2 (days prior), the e-mail subjects in field 2 of their records.
''' </summary>
Partial Class frmEmailSetup

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabEmailBooking = New DevExpress.XtraTab.XtraTabPage()
        Me.tabSmsBooking = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.tabStandardMessages = New DevExpress.XtraTab.XtraTabPage()
        Me.tabEmailInvoice = New DevExpress.XtraTab.XtraTabPage()
        Me.tabEmailThankYou = New DevExpress.XtraTab.XtraTabPage()
        Me.tabEmailTemplates = New DevExpress.XtraTab.XtraTabPage()
        Me.SMSThankYou = New DevExpress.XtraTab.XtraTabPage()
        Me.smsTemplates = New DevExpress.XtraTab.XtraTabPage()
        Me.tabEmailReminder = New DevExpress.XtraTab.XtraTabPage()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.tblSubstitution = New DorleVo.DmsTable()
        Me.btnSave = New DorleVo.DmsButton()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.txtSms = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.txtStandardNotes = New DorleVo.DmsTextBox()
        Me.EmailEditor = New SpiceLogic.WinHTMLEditor.WinForm.WinFormHtmlEditor()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Fields = New System.Windows.Forms.ToolStripComboBox()
        Me.addfield = New System.Windows.Forms.ToolStripButton()
        Me.insertimage = New System.Windows.Forms.ToolStripButton()
        Me.txtsmsRem = New DorleVo.DmsTextBox()
        Me.EmailEditor2 = New SpiceLogic.WinHTMLEditor.WinForm.WinFormHtmlEditor()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.btnAddEmailTemplate = New DorleVo.DmsButton()
        Me.rptEmailTemplates = New DorleVo.DmsReport()
        Me.EmailThankYouSubjectTextBox = New DorleVo.DmsTextBox()
        Me.EmailThankYouSubject = New DorleVo.DmsLabel()
        Me.EmailThankYouHTMLEditor = New SpiceLogic.WinHTMLEditor.WinForm.WinFormHtmlEditor()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.SMSThankYouTextBox = New DorleVo.DmsTextBox()
        Me.SMSThankYouLabel = New DorleVo.DmsLabel()
        Me.addDayBtn = New DorleVo.DmsButton()
        Me.daysTxt = New DorleVo.DmsTextBox()
        Me.daytimereport = New DorleVo.DmsReport()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.SMSTimeCheck = New DorleVo.DmsCheckBox()
        Me.SMSHours = New System.Windows.Forms.NumericUpDown()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.tbxDaysPrior = New DorleVo.DmsTextBox()
        Me.DmsLabel5 = New DorleVo.DmsLabel()
        Me.tbxTime = New DorleVo.DmsTextBox()
        Me.DmsLabel4 = New DorleVo.DmsLabel()
        Me.WinFormHtmlEditor1 = New SpiceLogic.WinHTMLEditor.WinForm.WinFormHtmlEditor()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripComboBox3 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.cbxEnabled = New DorleVo.DmsCheckBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.SuspendLayout()

        ' Tabs, in the order that gives each box its number.
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Size = New System.Drawing.Size(760, 520)
        Me.TabControl1.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabEmailBooking, Me.tabSmsBooking, Me.XtraTabPage1, Me.tabStandardMessages, Me.tabEmailInvoice, Me.tabEmailThankYou, Me.tabEmailTemplates, Me.SMSThankYou, Me.smsTemplates, Me.tabEmailReminder})
        Me.tabEmailBooking.Text = "Booking E-mail"
        Me.tabSmsBooking.Text = "Booking SMS"
        Me.XtraTabPage1.Text = "SMS Reminder"
        Me.tabStandardMessages.Text = "Standard Messages"
        Me.tabEmailInvoice.Text = "Invoice E-mail"
        Me.tabEmailThankYou.Text = "Thank You E-mail"
        Me.tabEmailTemplates.Text = "E-mail Templates"
        Me.SMSThankYou.Text = "Thank You SMS"
        Me.smsTemplates.Text = "SMS Templates"
        Me.tabEmailReminder.Text = "E-mail Reminder"

        ' 1 Booking e-mail: subject (Email 2) and the HTML body.
        SetLabel(Me.Label4, "Subject", 8, 12)
        SetText(Me.DmsTextBox1, "Email", 2, 90, 10, 400)
        SetEditor(Me.EmailEditor, 40, Me.ToolStripSeparator1, Me.ToolStripSeparator2, Me.Fields, Me.addfield, Me.insertimage)
        Me.tabEmailBooking.Controls.AddRange(New Control() {Me.Label4, Me.DmsTextBox1, Me.EmailEditor})

        ' 2 Booking SMS.
        SetLabel(Me.Label1, "SMS text", 8, 12)
        SetText(Me.txtSms, "Sms", 1, 90, 10, 600, 200)
        Me.tabSmsBooking.Controls.AddRange(New Control() {Me.Label1, Me.txtSms})

        ' 3 SMS reminder: the text, the days before the booking it goes, and the send hour.
        SetText(Me.txtsmsRem, "SmsReminder", 1, 8, 10, 600, 150)
        SetText(Me.daysTxt, "daytmp", 1, 8, 170, 80)
        Me.addDayBtn.Text = "Add Day"
        Me.addDayBtn.SetBounds(96, 168, 90, 26)
        Me.DmsButton1.Text = "Delete Day"
        Me.DmsButton1.SetBounds(192, 168, 90, 26)
        Me.daytimereport.SetBounds(8, 200, 400, 200)
        Me.SMSTimeCheck.Text = "Send at a set hour"
        Me.SMSTimeCheck.SetBounds(420, 170, 160, 22)
        SetLabel(Me.DmsLabel3, "Hour", 420, 200)
        Me.SMSHours.SetBounds(470, 198, 60, 22)
        Me.SMSHours.Minimum = 0
        Me.SMSHours.Maximum = 23
        Me.SMSHours.Value = 17
        Me.XtraTabPage1.Controls.AddRange(New Control() {Me.txtsmsRem, Me.daysTxt, Me.addDayBtn, Me.DmsButton1, Me.daytimereport, Me.SMSTimeCheck, Me.DmsLabel3, Me.SMSHours})

        ' 4 Standard messages: the note picked in the lookup (StandardNoteNo 1) and its text.
        SetLabel(Me.Label6, "Message", 8, 12)
        Me.DmsLookup1.DmsRecordName = "StandardNoteNo"
        Me.DmsLookup1.Amc = 1
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = "WORKSHOP.STANDARD.NOTES"
        Me.DmsLookup1.LookupAmc = "1"
        Me.DmsLookup1.SetBounds(90, 10, 400, 24)
        SetLabel(Me.Label7, "Text", 8, 44)
        SetText(Me.txtStandardNotes, "StandardNotes", 2, 90, 42, 600, 200)
        Me.tabStandardMessages.Controls.AddRange(New Control() {Me.Label6, Me.DmsLookup1, Me.Label7, Me.txtStandardNotes})

        ' 5 Invoice e-mail: subject (EmailInvoice 2) and body.
        SetLabel(Me.DmsLabel2, "Subject", 8, 12)
        SetText(Me.DmsTextBox2, "EmailInvoice", 2, 90, 10, 400)
        SetEditor(Me.EmailEditor2, 40, Me.ToolStripSeparator3, Me.ToolStripSeparator4, Me.ToolStripComboBox1, Me.ToolStripButton1, Me.ToolStripButton2)
        Me.tabEmailInvoice.Controls.AddRange(New Control() {Me.DmsLabel2, Me.DmsTextBox2, Me.EmailEditor2})

        ' 6 Thank-you e-mail: subject (EmailThankYou 2) and body.
        SetLabel(Me.EmailThankYouSubject, "Subject", 8, 12)
        SetText(Me.EmailThankYouSubjectTextBox, "EmailThankYou", 2, 90, 10, 400)
        SetEditor(Me.EmailThankYouHTMLEditor, 40, Me.ToolStripSeparator5, Me.ToolStripSeparator6, Me.ToolStripComboBox2, Me.ToolStripButton3, Me.ToolStripButton4)
        Me.tabEmailThankYou.Controls.AddRange(New Control() {Me.EmailThankYouSubject, Me.EmailThankYouSubjectTextBox, Me.EmailThankYouHTMLEditor})

        ' 7 E-mail templates.
        Me.btnAddEmailTemplate.Text = "Add Template"
        Me.btnAddEmailTemplate.SetBounds(8, 8, 120, 26)
        Me.rptEmailTemplates.SetBounds(8, 40, 730, 440)
        Me.rptEmailTemplates.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Me.tabEmailTemplates.Controls.AddRange(New Control() {Me.btnAddEmailTemplate, Me.rptEmailTemplates})

        ' 8 Thank-you SMS.
        SetLabel(Me.SMSThankYouLabel, "SMS text", 8, 12)
        SetText(Me.SMSThankYouTextBox, "SMSThankYou", 1, 90, 10, 600, 200)
        Me.SMSThankYou.Controls.AddRange(New Control() {Me.SMSThankYouLabel, Me.SMSThankYouTextBox})

        ' 10 E-mail reminder: send time (EmailReminder 1), days prior (2), enabled (3) and body (4, set in code).
        Me.cbxEnabled.Text = "Enabled"
        Me.cbxEnabled.RecordName = "EmailReminder"
        Me.cbxEnabled.Amc = 3
        Me.cbxEnabled.SetBounds(8, 10, 100, 22)
        SetLabel(Me.DmsLabel5, "Days prior", 120, 12)
        SetText(Me.tbxDaysPrior, "EmailReminder", 2, 200, 10, 50)
        SetLabel(Me.DmsLabel4, "Time", 270, 12)
        SetText(Me.tbxTime, "EmailReminder", 1, 320, 10, 80)
        Me.tbxTime.Type = DorleVo.DmsTextBox.DataType.Time
        SetLabel(Me.DmsLabel1, "", 420, 12)
        SetEditor(Me.WinFormHtmlEditor1, 40, Me.ToolStripSeparator7, Me.ToolStripSeparator8, Me.ToolStripComboBox3, Me.ToolStripButton5, Me.ToolStripButton6)
        Me.tabEmailReminder.Controls.AddRange(New Control() {Me.cbxEnabled, Me.DmsLabel5, Me.tbxDaysPrior, Me.DmsLabel4, Me.tbxTime, Me.DmsLabel1, Me.WinFormHtmlEditor1})

        ' The substitution fields beside the tabs, and Save.
        SetLabel(Me.Label3, "Insert field", 784, 12)
        Me.tblSubstitution.SetBounds(784, 34, 180, 440)
        Me.tblSubstitution.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Right
        Me.btnSave.Text = "Save"
        Me.btnSave.SetBounds(864, 500, 100, 30)
        Me.btnSave.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right

        Me.ClientSize = New System.Drawing.Size(976, 544)
        Me.Controls.AddRange(New Control() {Me.TabControl1, Me.Label3, Me.tblSubstitution, Me.btnSave})
        Me.Name = "frmEmailSetup"
        Me.Text = "Workshop E-mail and SMS Setup"
        Me.ResumeLayout(False)
    End Sub

    Private Shared Sub SetLabel(lbl As DorleVo.DmsLabel, text As String, x As Integer, y As Integer)
        lbl.Text = text
        lbl.Location = New System.Drawing.Point(x, y)
        lbl.AutoSize = True
    End Sub

    ''' <summary>
    ''' A height above zero makes the box multi-line and sized width by height, e.g. 600 by 200 for
    ''' the booking SMS; the default 0 keeps one line and sets only the width.
    ''' </summary>
    Private Shared Sub SetText(box As DorleVo.DmsTextBox, recordName As String, amc As Integer, x As Integer, y As Integer, width As Integer, Optional height As Integer = 0)
        box.RecordName = recordName
        box.Amc = amc
        box.Location = New System.Drawing.Point(x, y)
        If height > 0 Then
            box.MultiLine = True
            box.Size = New System.Drawing.Size(width, height)
        Else
            box.Width = width
        End If
    End Sub

    ''' <summary>
    ''' The editor's bottom edge is always at y 440, so a top of 40 gives a height of 400; the
    ''' passed toolbar items are appended to Toolbar1.
    ''' </summary>
    Private Shared Sub SetEditor(editor As SpiceLogic.WinHTMLEditor.WinForm.WinFormHtmlEditor, top As Integer, ParamArray items As ToolStripItem())
        editor.SetBounds(8, top, 730, 440 - top)
        editor.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        editor.Toolbar1.Items.AddRange(items)
    End Sub
End Class
