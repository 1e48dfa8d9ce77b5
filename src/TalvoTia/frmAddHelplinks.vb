Imports Navigator.Core.Common.Helpers
Imports Newtonsoft.Json.Linq

''' <summary>
''' Lets staff 1 set the help video and help page of one form. Save replaces the form's entry in
''' the session's help-link list and sends the whole list back to the server in the layout that
''' WIN.GET.FORM.HELPLINK.URLS returns at login; the dialog then closes with OK.
''' </summary>
Public Class frmAddHelplinks
    Inherits DevExpress.XtraEditors.XtraForm

    Private ReadOnly lblForm As New Label()
    Private ReadOnly lblVideo As New Label()
    Private ReadOnly txtVideoURL As New TextBox()
    Private ReadOnly lblPage As New Label()
    Private ReadOnly txtPageURL As New TextBox()
    Private ReadOnly btnSave As New Button()
    Private ReadOnly btnCancel As New Button()
    Private _formName As String = ""

    Public Sub New()
        Me.Name = "frmAddHelplinks"
        Me.Text = "Form Helplinks"
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ShowInTaskbar = False
        Me.ClientSize = New Size(520, 150)

        lblForm.SetBounds(12, 12, 496, 20)
        lblVideo.Text = "Video URL"
        lblVideo.SetBounds(12, 44, 80, 20)
        txtVideoURL.SetBounds(96, 42, 412, 20)
        lblPage.Text = "Page URL"
        lblPage.SetBounds(12, 74, 80, 20)
        txtPageURL.SetBounds(96, 72, 412, 20)
        btnSave.Text = "Save"
        btnSave.SetBounds(352, 112, 75, 25)
        btnCancel.Text = "Cancel"
        btnCancel.DialogResult = Windows.Forms.DialogResult.Cancel
        btnCancel.SetBounds(433, 112, 75, 25)
        AddHandler btnSave.Click, AddressOf btnSave_Click

        Me.Controls.AddRange(New Control() {lblForm, lblVideo, txtVideoURL, lblPage, txtPageURL, btnSave, btnCancel})
        Me.AcceptButton = btnSave
        Me.CancelButton = btnCancel
    End Sub

    ''' <summary>
    ''' Full type name of the form the links belong to; the current links of that form are shown.
    ''' </summary>
    Public Property FormName As String
        Get
            Return _formName
        End Get
        Set(value As String)
            _formName = value
            lblForm.Text = value
            Dim link As Helplink = Helplinks.Links.FirstOrDefault(Function(l) l.Form = value)
            txtVideoURL.Text = If(link?.VideoURL, "")
            txtPageURL.Text = If(link?.PageURL, "")
        End Set
    End Property

    Private Sub btnSave_Click(sender As Object, e As EventArgs)
        Dim link As Helplink = Helplinks.Links.FirstOrDefault(Function(l) l.Form = _formName)
        If link Is Nothing Then
            link = New Helplink With {.Form = _formName}
            Helplinks.Links.Add(link)
        End If
        link.VideoURL = txtVideoURL.Text.Trim()
        link.PageURL = txtPageURL.Text.Trim()

        Dim list As New JArray()
        For Each l As Helplink In Helplinks.Links
            list.Add(New JObject(New JProperty("Form", l.Form), New JProperty("VideoURL", If(l.VideoURL, "")), New JProperty("PageURL", If(l.PageURL, ""))))
        Next
        Dim json As String = New JObject(New JProperty("Helplinks", list)).ToString(Newtonsoft.Json.Formatting.None)

        Using dms As New DorleVo.clsDmsData()
            dms.CreateRecordOnly("Helplinks")
            dms.data("Helplinks", 1, 0, 0) = "FORMS_URL_HELPLINKS"
            dms.data("Helplinks", 2, 0, 0) = json
            dms.CallProg("WIN.SET.FORM.HELPLINK.URLS", dms.record("Helplinks"))
        End Using

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

End Class
