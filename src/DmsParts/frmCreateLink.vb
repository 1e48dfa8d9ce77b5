''' <summary>
''' Written here (its own file is not in the tree; JalriTo's frmCreateLink is the marketing link
''' editor): the dialog frmViewPart opens to add an external link to a part. The caller reads Link
''' (the linked file) and Description after OK.
''' </summary>
Public Class frmCreateLink
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Field initializers run before the constructor body, so these controls already exist when New
    ''' adds them. Positions are fixed pixels: Link is 30 pixels narrower than Description, which
    ''' leaves room for the browse button at x 365, and both rows end at x 390.
    ''' </summary>
    Private WithEvents txtDescription As New System.Windows.Forms.TextBox With {.Location = New System.Drawing.Point(90, 10), .Width = 300}
    Private WithEvents txtLink As New System.Windows.Forms.TextBox With {.Location = New System.Drawing.Point(90, 40), .Width = 270}
    Private WithEvents btnBrowse As New System.Windows.Forms.Button With {.Text = "...", .Location = New System.Drawing.Point(365, 39), .Width = 25}
    ''' <summary>
    ''' A button with a DialogResult closes the modal dialog with that result when clicked, so OK
    ''' and Cancel need no Click handlers.
    ''' </summary>
    Private WithEvents btnOK As New System.Windows.Forms.Button With {.Text = "OK", .Location = New System.Drawing.Point(234, 75), .DialogResult = DialogResult.OK}
    Private WithEvents btnCancel As New System.Windows.Forms.Button With {.Text = "Cancel", .Location = New System.Drawing.Point(315, 75), .DialogResult = DialogResult.Cancel}

    Public Sub New()
        MyBase.New()
        Me.Controls.Add(New System.Windows.Forms.Label With {.Text = "Description", .Location = New System.Drawing.Point(10, 13), .AutoSize = True})
        Me.Controls.Add(New System.Windows.Forms.Label With {.Text = "Link", .Location = New System.Drawing.Point(10, 43), .AutoSize = True})
        Me.Controls.AddRange(New System.Windows.Forms.Control() {txtDescription, txtLink, btnBrowse, btnOK, btnCancel})
        ' These two settings map Enter to OK and Esc to Cancel.
        Me.AcceptButton = btnOK
        Me.CancelButton = btnCancel
        Me.ClientSize = New System.Drawing.Size(400, 110)
        Me.Name = "frmCreateLink"
        Me.Text = "Add External Link"
    End Sub

    ''' <summary>
    ''' Both properties read and write the text boxes directly, so a caller can preset them before
    ''' ShowDialog and read them afterwards.
    ''' </summary>
    Public Property Link As String
        Get
            Return txtLink.Text
        End Get
        Set(ByVal value As String)
            txtLink.Text = value
        End Set
    End Property

    Public Property Description As String
        Get
            Return txtDescription.Text
        End Get
        Set(ByVal value As String)
            txtDescription.Text = value
        End Set
    End Property

    Private Sub btnBrowse_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBrowse.Click
        Using dlg As New System.Windows.Forms.OpenFileDialog
            ' Only OK in the file dialog replaces the link with the chosen file's full path;
            ' cancelling keeps any text already typed.
            If dlg.ShowDialog(Me) = DialogResult.OK Then txtLink.Text = dlg.FileName
        End Using
    End Sub

End Class
