' Edits one appointment reminder template, held as a record within a branch-specific parameter
' entry loaded through dms, as either an SMS text or an HTML email. Load reads the record's type
' flag (field 1: "S" or "E") and shows the matching editor. Changing TypeMsg rewrites that flag
' and swaps the editors. Picking a row in tblSubstitution inserts a placeholder token at the
' caret. Save validates, copies the email HTML into field 4, writes the record and sets saveit for
' the caller.
Imports DorleVo
Imports DevExpress.XtraEditors
Imports JalriTo.com.cfhdocmail
Imports MinoZa
Public Class frmSMSEMAILAppReminder
    ''' <summary>
    ''' Record number used for every get_data and set_data call and for each bound control's Amc; it
    ''' is one above the constructor's numrec.
    ''' </summary>
    Private _numRec As Integer
    Private isNEW As Boolean
    ''' <summary>
    ''' Read by the caller after closing: True only when Save wrote the record.
    ''' </summary>
    Public saveit As Boolean = False
    Public Sub New(ByVal numrec As Integer, Optional ByVal add As Boolean = False)

        InitializeComponent()

        isNEW = add

        ' The caller's index is shifted by one, so numrec 0 edits record 1.
        _numRec = numrec + 1

        ' The record set is read here, before Load runs, so Load can query field 1 straight away.
        dms.createrecord("SmsReminder", "PARAMETERS", "WORKS.APPOINTMENT.SMS.REMINDERS." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.ReadRecord)

    End Sub

    Private Sub frmSMSEMAILAppReminder_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Email.BtnInsertYouTubeVideo.Visible = False
        Email.BtnNew.Visible = False
        Email.BtnOpen.Visible = False
        Email.BtnSave.Visible = False
        Email.BtnBodyStyle.Visible = False
        Email.BtnImage.Visible = True
        ' For an existing record, a field 1 value other than "S" or "E" matches neither branch, so
        ' no editor is configured.
        If isNEW = False Then
            If dms.get_data("SmsReminder", _numRec, 1, 0) = "S" Then
                Email.Visible = False
                GroupSMS.Text = "SMS Appointment Reminder"
                GroupSMS.Visible = True
                txtSmsReminder.Amc = _numRec
                txtSmsReminder.Refresh()
                TxtDays.Amc = _numRec
                TxtDays.Refresh()
                TitleBox.Amc = _numRec
                TitleBox.Refresh()
                ' Index 1 means SMS and 0 means email, the same in every handler. If this
                ' assignment changes the index, TypeMsg_SelectedIndexChanged runs and writes the
                ' flag back into field 1.
                TypeMsg.SelectedIndex = 1
                TypeMsg.Refresh()
            End If

            If dms.get_data("SmsReminder", _numRec, 1, 0) = "E" Then
                txtSmsReminder.Visible = False
                Email.Visible = True
                GroupSMS.Text = "Email Appointment Reminder"
                GroupSMS.Visible = True
                ' Field 4 holds the email body as HTML.
                Email.Content.SetDocumentHtml(dms.get_data("SmsReminder", _numRec, 4, 0))
                TxtDays.Amc = _numRec
                TxtDays.Refresh()
                TitleBox.Amc = _numRec
                TitleBox.Refresh()
                TypeMsg.SelectedIndex = 0
                TypeMsg.Refresh()
            End If
        Else
            Email.Visible = False
            GroupSMS.Text = "SMS Appointment Reminder"
            GroupSMS.Visible = True
            txtSmsReminder.Amc = _numRec
            txtSmsReminder.Refresh()
            TxtDays.Amc = _numRec
            TxtDays.Refresh()
            TitleBox.Amc = _numRec
            TitleBox.Refresh()
            ' A new record starts as SMS; the resulting index change can also store "S" in field
            ' 1.
            TypeMsg.SelectedIndex = 1
            TypeMsg.Refresh()
        End If

        With tblSubstitution
            .Cols = 2
            ' Column 1 has zero width, so the placeholder token is hidden and only the description
            ' shows, yet RowSelected still reads column 1.
            .ColWidth(1) = 0
            .ColHeaderDesc(1) = "Data"
            .ColWidth(2) = 100
            .ColHeaderDesc(2) = "Description"
            .resizeTable()
            .AddRow({"{Reg}", "Reg No"}, False, False)
            .AddRow({"{Make}", "Vehicle Make"}, False, False)
            .AddRow({"{Model}", "Vehicle Model"}, False, False)
            .AddRow({"{JobNo}", "Job No"}, False, False)
            .AddRow({"{JobTime}", "Appointment Time"}, False, False)
            .AddRow({"{JobDate}", "Appointment Date"}, False, False)
            .AddRow({"{Name}", "Customer Name"}, False, False)
            .AddRow({"{From}", "Staff Name"}, False, False)
        End With
        TypeMsg.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor

    End Sub

    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        If TitleBox.Text = "" Then
            dms.DmsMsgbox("Please enter a title for this tamplate.", MsgBoxStyle.Exclamation, "Tamplate")
            Exit Sub
        End If
        If TxtDays.Text = "" Then
            dms.DmsMsgbox("Please enter a day for this tamplate.", MsgBoxStyle.Exclamation, "Tamplate")
            Exit Sub
        End If

        ' The email body lives in the editor rather than a bound control, so it is copied into
        ' field 4 only when the record is an email.
        If dms.get_data("SmsReminder", _numRec, 1, 0) = "E" Then
            ' Carriage returns and line feeds are removed, so the HTML is stored as one line.
            Dim body As String = Email.Content.GetDocumentHtml().Replace(vbCr, "").Replace(vbLf, "")
            dms.set_data("SmsReminder", _numRec, 4, 0, body)
        End If

        dms.WriteRecord("SmsReminder")
        saveit = True
        Me.Close()
    End Sub

    Private Sub tblSubstitution_RowSelected(ByVal RowNo As Integer) Handles tblSubstitution.RowSelected
        Dim details As String = ""
        details = tblSubstitution.get_data(RowNo, 1, 1)
        If TypeMsg.SelectedIndex = 1 Then
            ' For SMS, the token is spliced in at the caret, which then moves past it: with the
            ' caret at 6, inserting "{Name}" leaves it at 12.
            Dim Curs As Integer = CInt(txtSmsReminder.SelectionStart)
            txtSmsReminder.Text = txtSmsReminder.Text.Insert(Curs, details)
            txtSmsReminder.Select()
            txtSmsReminder.SelectionStart = Curs + details.Length
        End If
        If TypeMsg.SelectedIndex = 0 Then
            ' For email, the token goes into the HTML editor at its own cursor.
            Email.Content.InsertHtml(details, True)
            Email.Focus()
        End If

    End Sub

    Private Sub TypeMsg_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TypeMsg.SelectedIndexChanged
        If TypeMsg.SelectedIndex = 1 Then
            dms.set_data("SmsReminder", _numRec, 1, 0, "S")
            Email.Visible = False
            GroupSMS.Text = "SMS Appointment Reminder"
            GroupSMS.Visible = True
            txtSmsReminder.Visible = True
            txtSmsReminder.Amc = _numRec
            txtSmsReminder.Refresh()
            TxtDays.Amc = _numRec
            TxtDays.Refresh()
        End If
        If TypeMsg.SelectedIndex = 0 Then
            dms.set_data("SmsReminder", _numRec, 1, 0, "E")
            txtSmsReminder.Visible = False
            Email.Visible = True
            GroupSMS.Text = "Email Appointment Reminder"
            GroupSMS.Visible = True
            Email.Content.SetDocumentHtml(dms.get_data("SmsReminder", _numRec, 4, 0))
            TxtDays.Amc = _numRec
            TxtDays.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Closes without writing the record; saveit False tells the caller nothing was saved.
    ''' </summary>
    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        saveit = False
        Me.Close()
    End Sub
End Class
