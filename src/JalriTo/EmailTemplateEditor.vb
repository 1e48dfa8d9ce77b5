' Lets the user edit an HTML email template, send a test copy and save it back to a DMS record. On
' load, the field list is filled from WIN.GET.EMAIL.FIELDS and the template body is read into the
' editor. Clicking and then selecting a field row inserts its value into the editor. A test send
' swaps placeholders for sample values before calling WIN.SEND.HTML.EMAIL. Saving writes the
' edited body back to the record and closes the form.
Imports DorleVo.clsDmsData
Imports System.ComponentModel

Public Class EmailTemplateEditor

  ''' <summary>
  ''' Selector compared with numbers in LoadTemplate: 4 and 5 pick a template record, while 1 to 3
  ''' leave nothing to save.
  ''' </summary>
  Dim _emailFields As String

  Public Sub New(fields As String)

    _emailFields = fields

    ' This call is required by the designer.
    InitializeComponent()

    ' Add any initialization after the InitializeComponent() call.

  End Sub

  Private _fileToSave As String = ""

  Private _idOfFile As String = ""

  Private Sub EmailTemplateEditor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    HtmlEditor.BtnInsertYouTubeVideo.Visible = False
    HtmlEditor.BtnNew.Visible = False
    HtmlEditor.BtnOpen.Visible = False
    HtmlEditor.BtnSave.Visible = False
    HtmlEditor.BtnBodyStyle.Visible = False
    HtmlEditor.BtnHorizontalRule.Visible = False
    HtmlEditor.BtnImage.Visible = False
    HtmlEditor.BtnHyperlink.Visible = False
    HtmlEditor.BtnPasteFromMSWord.Visible = False

    dms.CreateRecordOnly("tmpA")
    dms.data("tmpA", 1, 0, 0) = _emailFields
    DmsFields.PopulateCall("WIN.GET.EMAIL.FIELDS", dms.record("tmpA"))

    dms.createrecord("Fields", "DMS.TEXT", "EMAIL.FIELDS", ReadAction.DontRead)

    LoadTemplate()

  End Sub

  Private Sub LoadTemplate()

    Select Case _emailFields
      Case Is = 1
        Exit Sub

      Case Is = 2
        Exit Sub

      Case Is = 3
        Exit Sub

      Case Is = 4
        _fileToSave = "PARAMETERS"
        _idOfFile = "VEHICLE.PAYMENT.LINK.EMAIL.TEMPLATE."

      Case Is = 5
        _fileToSave = "PARAMETERS"
        _idOfFile = "BUMPER.EMAIL.TEMPLATE."

    End Select

    ' The record id is the prefix plus the user's branch number, so each branch keeps its own
    ' template.
    dms.createrecord("EmailTemplate", _fileToSave, _idOfFile & TalvoTia.frmDmsBase.dmsuser.BranchNo, ReadAction.DontRead)

    Dim txtBody As String = ""

    ' The body starts at attribute 7, and later attributes are joined after stripping "ý"; for
    ' example, 7="<p>Hi" and 8="</p>" give "<p>Hi</p>".
    For count2 As Integer = 7 To dms.Dcount("EmailTemplate", 0, 0)

      Dim dataOfRow As String = dms.data("EmailTemplate", count2, 0, 0).Replace("ý", "")
      txtBody += dataOfRow

    Next
    HtmlEditor.Content.SetDocumentHtml(txtBody)


  End Sub

  Private Sub TestButton_Click(sender As Object, e As EventArgs) Handles TestButton.Click

    If EmlTextBox.Text <> "" Then

      dms.CreateRecordOnly("SendEmail")
      dms.data("SendEmail", 1, 0, 0) = "Test"
      dms.data("SendEmail", 2, 0, 0) = EmlTextBox.Text
      dms.data("SendEmail", 3, 0, 0) = "From Test"
      dms.data("SendEmail", 4, 0, 0) = TalvoTia.frmDmsBase.dmsuser.Email
      dms.data("SendEmail", 5, 0, 0) = subject.Text
      dms.data("SendEmail", 6, 0, 0) = ""

      ' Line breaks are removed before placeholders are replaced with sample data, so the test
      ' shows how a filled-in email looks.
      dms.data("SendEmail", 10, 0, 0) = ChangeFiledls(HtmlEditor.Content.GetDocumentHtml.Replace(vbCr, "").Replace(vbLf, ""))

      dms.CreateRecordOnly("Answ")
      dms.record("Answ") = dms.CallProg("WIN.SEND.HTML.EMAIL", dms.record("SendEmail"))
      ' A message appears only when the reply's first attribute is "1"; any other reply shows
      ' nothing.
      If dms.data("Answ", 1, 0, 0) = "1" Then DmsMsgbox("Email was sent.", MsgBoxStyle.Exclamation, "Email")

    End If

  End Sub

  ''' <summary>
  ''' For example, "Dear /TITLE/ /SURNAME/" becomes "Dear Mr Smith".
  ''' </summary>
  Private Function ChangeFiledls(chBody As String) As String

    Return chBody.Replace("/TITLE/", "Mr") _
      .Replace("/NAME/", "John") _
      .Replace("/SURNAME/", "Smith") _
      .Replace("/MODEL/", "New Astra") _
      .Replace("/MAKE/", "Vauxhall") _
      .Replace("/PYML/", "PLink") _
      .Replace("/CNTS/", "CLink")

  End Function

  Private Sub ToolStripButton2_Click(sender As Object, e As EventArgs)

    Dim imagesX As New EmailImages()

    Dim htmlEd As String = imagesX.AddImage(True)

    HtmlEditor.Content.InsertHtml(htmlEd, False)

  End Sub

  Private IDfield As String = ""

  ''' <summary>
  ''' This stores column 1 of the clicked row, which RowSelected then inserts; with no prior click,
  ''' it inserts an empty string.
  ''' </summary>
  Private Sub DmsFields_RowClick(RowNo As Integer) Handles DmsFields.RowClick
    IDfield = DmsFields.data(RowNo, 1, 1)
  End Sub

  Private Sub DmsFields_RowSelected(RowNo As Integer) Handles DmsFields.RowSelected
    HtmlEditor.Content.InsertHtml(IDfield, False)
  End Sub

  Private Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click

    Close()
  End Sub

  Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
    Dim bodyHTML As String = HtmlEditor.Content.GetDocumentHtml.Replace(vbCr, "").Replace(vbLf, "")

    ' Writes only when LoadTemplate chose a record.
    If _fileToSave <> "" Then
      ' Attributes 8 onward are cleared so the whole body sits in attribute 7, which
      ' LoadTemplate's loop reads back from.
      For count2 As Integer = 8 To dms.Dcount("EmailTemplate", 0, 0)
        dms.data("EmailTemplate", count2, 0, 0) = ""
      Next
      dms.data("EmailTemplate", 7, 0, 0) = bodyHTML
      dms.WriteRecord("EmailTemplate")
    End If

    Close()

  End Sub
End Class
