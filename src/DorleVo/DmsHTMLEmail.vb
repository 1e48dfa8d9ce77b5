' Wraps an HTML editor for composing an email body, beside a grid of merge fields read from the
' Fields record when the control loads. Clicking a grid row stores that row's hidden Name value,
' and selecting a row inserts the last stored value into the editor. Toolbar buttons insert the
' HTML strings that UploadFile returns for images and attachments.
Imports System.Media
Imports System.Web
Imports PrideRel
Imports Core.Services
Imports Navigator.Core.Common
Imports EASendMail
Imports SpiceLogic.WinHTMLEditor.WinForm
Imports SpiceLogic.HtmlEditorControl.FrameworkExtensions.Controls
Imports SpiceLogic.HtmlEditorControl
Public Class DmsHTMLEmail
    Inherits DmsControlBase

    Private WithEvents m_DmsControl As New clsDmsData
    Private IDfield As String = ""
    Private _ticked As Boolean 'holds visible

    Public Property ShowFields As Boolean
        Get
            Return _ticked
        End Get
        Set(value As Boolean)
            _ticked = value
            ' The grid's visibility follows the property as soon as it is set.
            FieldsVisible()
        End Set
    End Property

    Public Property HTMBody As String
        Get
            ' Strips every carriage return and line feed, so "<p>a</p>" & vbCrLf & "<p>b</p>"
            ' comes back as "<p>a</p><p>b</p>".
            Return HtmlEditor.Content.GetDocumentHtml.Replace(vbCr, "").Replace(vbLf, "")
        End Get
        Set(value As String)
            HtmlEditor.Content.SetDocumentHtml(value)
        End Set
    End Property

    Private Sub DmsHTMLEmail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Loads the Fields record before RefrashFileds fills the grid from it.
        m_DmsControl.createrecord("Fields", "DMS.TEXT", DmsRecordName, clsDmsData.ReadAction.ReadRecord)
        RefrashFileds()
    End Sub

    Private Sub FieldsVisible()
        DmsFields.Visible = _ticked
    End Sub
    Private Sub RefrashFileds()
        With DmsFields
            .Cols = 2
            .ColWidth(1) = 100
            ' Zero width hides the Name column while it still holds the value that gets inserted.
            .ColWidth(2) = 0
            .ColHeaderDesc(1) = "Description"
            .ColHeaderDesc(2) = "Name"
        End With

        DmsFields.AddMultiRow(m_DmsControl.record("Fields"), False, False)

        m_DmsControl.RefreshControls()
    End Sub

    Private Sub DmsFields_RowClick(ByVal RowNo As Integer) Handles DmsFields.RowClick
        IDfield = DmsFields.data(RowNo, 2)
    End Sub

    Private Sub DmsFields_RowSelected(ByVal RowNo As Integer) Handles DmsFields.RowSelected
        ' Inserts whatever RowClick last stored, which is an empty string if no row has been
        ' clicked yet.
        HtmlEditor.Content.InsertHtml(IDfield, True)
    End Sub

    Private Sub AddImageToolStripButton_Click(sender As Object, e As EventArgs) Handles ToolStripButton1.Click
        Dim Src As String
        Dim oImage As New UploadFile
        Src = oImage.AddImage(True)
        HtmlEditor.Content.InsertHtml(Src, False)
    End Sub
    Private Sub AttachmentButton_Click(sender As Object, e As EventArgs) Handles AttachmentButton.Click
        Dim attach As String
        Dim oImage As New UploadFile
        attach = oImage.AddAttachment
        HtmlEditor.Content.InsertHtml(attach, False)
    End Sub

End Class
