' Composes and sends an email for the signed-in staff member, keeping a DmsEmail message and a dms
' "Email" record in step so the bound text boxes always show what the message holds. The
' constructor reads the branch's SMTP parameters and the staff record to configure the mail
' manager and set the sender. Callers can prefill recipients, attachments, subject and body before
' showing the form; the user can then edit them. On send, any list-view attachments not yet added
' are attached, the message goes out through the EmailManager and, when a customer id is set, a
' contact note is written by a server program. Disposal releases both mail objects.
Imports System.IO
Imports Extensions
Imports Navigator.Core.Common.Helpers
Imports DorleVo

Public Class frmEmail
  Inherits DorleVo.frmDmsBase

  Private MailMan As New EmailManager
  Private Email As New DmsEmail
  ''' <summary>
  ''' Items already attached to Email, so a second send after a failure does not attach the same
  ''' file again; Contains matches item references.
  ''' </summary>
  Private AttachedItems As New System.Collections.Generic.List(Of ListViewItem)
  Private _BranchNo As String
  Private _StaffNo As String
  Private regkey As Microsoft.Win32.RegistryKey
  ''' <summary>
  ''' Taken from field 1 of the staff record and copied into the "From" field when the form loads.
  ''' </summary>
  Public staffname As String = String.Empty
  Public Sub New()
    MyBase.New()

    'This call is required by the Windows Form Designer.
    InitializeComponent()

    ' Fields of the "Email" record as used below: 1 To text, 2 CC text, 3 attachment names, 4
    ' subject, 5 body.
    dms.CreateRecordOnly("Email")

    ' The key is per branch: branch "01" gives "SMTP.SERVER.01".
    Dim SmtpKey As String = "SMTP.SERVER." & [Global].DmsUser.BranchNo
    dms.createrecord("SmtpServer", "PARAMETERS", SmtpKey, clsDmsData.ReadAction.ReadRecord)

    _StaffNo = [Global].DmsUser.StaffNo
    dms.createrecord("Staff", "STAFF", [Global].DmsUser.StaffNo, clsDmsData.ReadAction.ReadRecord)

    'Set up mailman
    MailMan.SetCidentials(dms.data("SmtpServer", 2, 0, 0), dms.data("SmtpServer", 3, 0, 0))
    ' The SMTP record supplies credentials from fields 2 and 3, the SSL setting from field 4 and
    ' the host from field 1; setPort runs last, after host and SSL are set.
    MailMan.SetSSL(dms.data("SmtpServer", 4, 0, 0))
    MailMan.Host = dms.data("SmtpServer", 1, 0, 0)
    MailMan.setPort()

    'Set useremail
    Email.AddFrom(dms.data("Staff", 1, 0, 0), dms.data("Staff", 4, 3, 0))

    ' The sender is also added as BCC, so the staff member gets a copy; the address comes from
    ' value 3 of field 4.
    Email.AddBCC(dms.data("Staff", 1, 0, 0), dms.data("Staff", 4, 3, 0))
    staffname = dms.data("Staff", 1, 0, 0)

  End Sub
  Private Sub frmEmail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Try
      txtBody.MultiLineSeperator = Chr(13)

      dms.data("From", 1, 0, 0) = staffname

      ' VB compares a Nothing string as equal to "", so an unset enquiry number gives the plain
      ' title.
      If EnquiryNo <> "" Then
        Me.Text = "Send Email [Enquiry Number " & EnquiryNo & "]"
      Else
        Me.Text = "Send Email"
      End If
    Catch ex As Exception
      LogError("frmEmail_frmEmail_Load - Error: " & ex.Message)
    End Try
  End Sub

  Public Sub AddTo(ByVal Name As String, ByVal EmailAddress As String)
    Try

      ' An empty address means the input box was cancelled; Exit Sub also skips the
      ' RefreshControls call below.
      If EmailAddress = "" Then Exit Sub 'Ensure user clicked ok and not cancel

      Email.AddTo(Name, EmailAddress)

      ' Each call appends "Name<address>;", so field 1 lists recipients in the order added.
      dms.data("Email", 1, 0, 0) = dms.data("Email", 1, 0, 0) & Name & "<" & EmailAddress & ">" & ";"
    Catch ex As Exception
      LogError("frmEmail_AddTo - Error: " & ex.Message)
    End Try
    dms.RefreshControls()
  End Sub


  Public Sub Addcc(ByVal Name As String, ByVal EmailAddress As String)
    Try

      If EmailAddress = "" Then Exit Sub 'Ensure user clicked ok and not cancel

      Email.AddCC(Name, EmailAddress)

      dms.data("Email", 2, 0, 0) = dms.data("Email", 2, 0, 0) & Name & "<" & EmailAddress & ">" & ";"
    Catch ex As Exception
      LogError("frmEmail_Addcc - Error: " & ex.Message)
    End Try
    dms.RefreshControls()
  End Sub


  Public Sub AddFileAttachment(ByVal FileName As String)
    Try
      Email.AddFileAttachment(FileName)
      ' Only the names go into field 3, each followed by ";".
      dms.data("Email", 3, 0, 0) = dms.data("Email", 3, 0, 0) & FileName & ";"
    Catch ex As Exception
      LogError("frmEmail_AddFileAttachment - Error: " & ex.Message)
    End Try
  End Sub

  Public Sub AddSubject(ByVal Subject As String)
    Try
      Email.Subject = Subject
      dms.data("Email", 4, 0, 0) = Subject
    Catch ex As Exception
      LogError("frmEmail_AddSubject - Error: " & ex.Message)
    End Try
  End Sub

  Private _CustomerId As String
  Public Property CustomerId() As String
    Get
      Return _CustomerId
    End Get
    Set(ByVal Value As String)
      _CustomerId = Value
    End Set
  End Property
  Public Sub AddBody(ByVal BodyText As String)
    Try
      ' AM and SVM marks are turned into VM, and if any VM is present the text is loaded into a
      ' temporary record and rebuilt one value per line; "A" VM "B" becomes "A", CRLF, "B", CRLF.
      BodyText = BodyText.Replace(clsDmsData.AM, clsDmsData.VM)
      BodyText = BodyText.Replace(clsDmsData.SVM, clsDmsData.VM)
      If BodyText.IndexOf(clsDmsData.VM) >= 0 Then
        dms.CreateRecordOnly("tmpText")
        dms.record("tmpText").StringVal = BodyText

        Dim NoOfLines As Integer = dms.Dcount("tmpText", 1, 0)
        BodyText = ""
        For X As Integer = 1 To NoOfLines
          BodyText = BodyText & dms.data("tmpText", 1, X, 0) & vbCrLf
        Next
      End If

      Email.Body = BodyText

      dms.data("Email", 5, 0, 0) = BodyText
    Catch ex As Exception
      LogError("frmEmail_AddBody - Error: " & ex.Message)
    End Try
  End Sub


  Public Function SendEmail() As Boolean
    Try
      ' Attachments picked in the list view are added here, just before sending, using the full
      ' path kept in Tag.
      For Each item As ListViewItem In lvwAttachments.Items
        If Not AttachedItems.Contains(item) Then
          Email.AddFileAttachment(item.Tag)
          AttachedItems.Add(item)
        End If
      Next

      ' On failure the error text is shown and False keeps the form open.
      If MailMan.SendEmail(Email) = False Then
        clsDmsData.DmsMsgbox(MailMan.LastErrorText, MsgBoxStyle.Exclamation, "Email Sending Failed")
        Return False
      End If

      'Looks like everything went okay so update stuff
      UpdateCustomerHistory()
      ' Contact history is written only after a successful send; its own errors are logged inside
      ' UpdateCustomerHistory, so the result stays True.
      Return True

    Catch ex As Exception
      frmDmsBase.LogError("frmEmail_SendEmail - Error: " & ex.Message)
      Return False
    End Try
  End Function

  Private Sub UpdateCustomerHistory()
    Try
      ' Without a customer id no contact note is written.
      If _CustomerId = "" Then Exit Sub

      ' The loop joins the pieces with single spaces and strips carriage returns, flattening the
      ' body to one line for the note.
      Dim SplitBody As String() = Email.Body.Split(Environment.NewLine)
      Dim FinalBody As String = String.Empty
      For Each line As String In SplitBody
        If FinalBody <> "" Then FinalBody = FinalBody & " "
        FinalBody = FinalBody & line.Replace(vbCr, "")
      Next


      ' Field 1 holds three subvalues: the To line, the subject and the flattened body; the other
      ' fields carry the customer, staff number and enquiry number plus fixed codes.
      dms.CreateRecordOnly("tmp")
      dms.data("tmp", 11, 0, 0) = _CustomerId
      dms.data("tmp", 2, 0, 0) = 3
      dms.data("tmp", 1, 1, 1) = "TO: " & dms.data("Email", 1, 0, 0)
      dms.data("tmp", 1, 1, 2) = "Subject: " & Email.Subject
      dms.data("tmp", 1, 1, 3) = FinalBody
      dms.data("tmp", 13, 0, 0) = "12"
      dms.data("tmp", 10, 0, 0) = _StaffNo
      dms.data("tmp", 5, 0, 0) = _StaffNo
      dms.data("tmp", 16, 0, 0) = EnquiryNo 'Add the Enquiry Number

      dms.CallProg("WIN.CUSTOMER.CONTACT", dms.record("tmp"))
    Catch ex As Exception
      LogError("frmEmail_UpdateCustomerHistory - Error: " & ex.Message)
    End Try
  End Sub


  Private _EnquiryNo As String
  Public Property EnquiryNo() As String
    Get
      Return _EnquiryNo
    End Get
    Set(ByVal Value As String)
      _EnquiryNo = Value
    End Set
  End Property

  Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
    ' The body box text replaces whatever AddBody set, just before sending.
    Email.Body = txtBody.Text
    If SendEmail() Then Me.Close()
  End Sub

  Private Sub btnAddTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddTo.Click
    Dim _Email As String
    ' The typed address is used as the display name too.
    _Email = dms.InputBox("Email Address", "Email Address", "")
    AddTo(_Email, _Email)
  End Sub

  Private Sub btnAddcc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddcc.Click
    Dim _Email As String
    _Email = dms.InputBox("Email Address", "Email Address", "")
    Addcc(_Email, _Email)
  End Sub

  Private Sub DmsTextBox4_DmsUpdated() Handles DmsTextBox4.DmsUpdated
    ' Subject edits in the bound box are pushed into the message.
    AddSubject(dms.data("Email", 4, 0, 0))
  End Sub

  Private Sub DmsTextBox5_DmsUpdated() Handles txtBody.DmsUpdated
    ' Body edits pass through AddBody, so marks are converted to lines.
    AddBody(dms.data("Email", 5, 0, 0))
  End Sub

  Private Sub DmsTextBox1_DmsUpdated() Handles txtTo.DmsUpdated
  End Sub

  Private Sub txtTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTo.Click
  End Sub

  Private Sub txtTo_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTo.GotFocus
  End Sub

  Private Sub btnDelTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelTo.Click
    Try
      Dim EmailList As New frmEmailListEdit
      ' The editor works on the current message; afterwards field 1 is cleared and rebuilt from
      ' Email.To so removed recipients disappear.
      EmailList.Email = Email
      EmailList.SetAsTo()
      EmailList.ShowDialog()

      Email = EmailList.Email

      dms.data("Email", 1, 0, 0) = ""
      If Email.To.Count = 0 Then Exit Sub


      For XX As Integer = 0 To Email.To.Count - 1
        dms.data("Email", 1, 0, 0) = dms.data("Email", 1, 0, 0) & Email.To.Item(XX).DisplayName & "<" & Email.To.Item(XX).Address & ">" & ";"
      Next
    Catch ex As Exception
      LogError("frmEmail_btnDelTo_Click - Error: " & ex.Message)
    End Try
  End Sub

  Private Sub btnDelCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelCC.Click
    Try
      ' Same as the To editor, but for the CC list and field 2.
      Dim EmailList As New frmEmailListEdit
      EmailList.Email = Email
      EmailList.SetAsCC()
      EmailList.ShowDialog()

      Email = EmailList.Email

      dms.data("Email", 2, 0, 0) = ""
      If Email.CC.Count = 0 Then Exit Sub

      For XX As Integer = 0 To Email.CC.Count - 1
        dms.data("Email", 2, 0, 0) = dms.data("Email", 2, 0, 0) & Email.CC.Item(XX).DisplayName & "<" & Email.CC.Item(XX).Address & ">" & ";"
      Next
    Catch ex As Exception
      LogError("frmEmail_btnDelCC_Click - Error: " & ex.Message)
    End Try
  End Sub

  Private Sub CallSaveDialog()
    Try
      ' Runs on its own thread, started by the attach button.
      ofd.ShowDialog()
    Catch ex As Exception
      LogError("frmEmail_CallSaveDialog - Error: " & ex.Message)
    End Try
  End Sub

  Private Sub DmsBtnAttach_Click(sender As Object, e As EventArgs) Handles dmsBtnAttach.Click
    Try
      ofd.InitialDirectory = FolderHelper.TempDocsDirectory
      ' The dialog runs on a separate STA thread, which file dialogs require, so the click handler
      ' returns at once.
      Dim thrDialog = New Threading.Thread(AddressOf CallSaveDialog)
      thrDialog.TrySetApartmentState(Threading.ApartmentState.STA)
      thrDialog.Start()
    Catch ex As Exception
      LogError("frmEmail_dmsBtnAttach_Click - Error: " & ex.Message)
    End Try
  End Sub

  Private Sub ofd_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ofd.FileOk
    Try
      Dim fn As String = ofd.FileName
      ' The item shows only the file name; Tag keeps the full path used when sending.
      Dim aItm As New ListViewItem(System.IO.Path.GetFileName(fn))
      aItm.Tag = fn

      ' FileOk fires on the dialog's thread, so the list view is changed through Invoke on the
      ' form's thread.
      Me.Invoke(New Action(Sub() lvwAttachments.Items.Add(aItm)))
      aItm = Nothing
    Catch ex As Exception
      LogError("frmEmail_ofd_FileOk - Error: " & ex.Message)
    End Try

  End Sub

  Private Sub lvwAttachments_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvwAttachments.KeyUp
    Try
      If e.KeyCode = System.Windows.Forms.Keys.Delete Then
        ' Removes the first selected item; with no selection the index throws and the error is
        ' logged. A file already attached by an earlier send stays in the message.
        lvwAttachments.Items.Remove(lvwAttachments.SelectedItems(0))
      End If
    Catch ex As Exception
      LogError("frmEmail_lvwAttachments_KeyUp - Error: " & ex.Message)
    End Try
  End Sub

  Private Sub frmEmail_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
    Try
      ' Both mail objects are released when the form is disposed.
      MailMan.Dispose()
      Email.Dispose()
      MailMan = Nothing
      Email = Nothing
    Catch ex As Exception
      frmDmsBase.LogError("frmEmail_frmEmail_Disposed - Error: " & ex.Message)
    End Try
  End Sub

End Class
