' Loads the branch's bumper settings with a GET call to BUMPER.SETTINGS, and validates and sends
' them back with SET when the save button is clicked. The same form edits three HTML email
' templates, each stored in PARAMETERS under a key ending in the branch number. The combo box
' chooses which template is read into the shared "htmleditor" record, and the template save writes
' that record back. Clicking a field row stores its ID, and selecting the row inserts that ID into
' the editor.
Imports DevExpress.XtraEditors

Public Class frmBumperSettings
    ''' <summary>
    ''' Holds column 1 of the last clicked field row until a row selection inserts it; it stays
    ''' empty until a row is clicked.
    ''' </summary>
    Private IDfield As String = ""
    Private Sub frmBumperSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.CreateRecordOnly("bumperSend")
        dms.data("bumperSend", 1, 0, 0) = dmsuser.BranchNo
        dms.data("bumperSend", 2, 0, 0) = "GET"
        ' The reply is kept as BumperData, which the save button later sends back after
        ' overwriting attributes 1 and 2 with the branch and "SET".
        dms.Record("BumperData") = dms.CallProg("BUMPER.SETTINGS", dms.Record("bumperSend"))
        dms.CreateRecordOnly("tmpA")
        dms.data("tmpA", 1, 0, 0) = "5"
        Me.DmsFields.PopulateCall("WIN.GET.EMAIL.FIELDS", dms.record("tmpA"))
        ' If this changes the selection, SelectedIndexChanged runs and loads the first template.
        TemplateComboBox.SelectedIndex = 0
    End Sub


    Private Sub SimpleButton3_Click(sender As Object, e As EventArgs) Handles SimpleButton3.Click
        If BumperSettingsCheck() Then
            dms.data("BumperData", 1, 0, 0) = dmsuser.BranchNo
            dms.data("BumperData", 2, 0, 0) = "SET"
            ' The reply is not checked, and the form closes once the call returns.
            dms.CallProg("BUMPER.SETTINGS", dms.record("BumperData"))
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Checks values 1 to 5 of attribute 3 in order and returns at the first failure, so only one
    ''' message is shown.
    ''' </summary>
    Private Function BumperSettingsCheck() As Boolean
        If dms.data("BumperData", 3, 1, 0).IsNullOrEmpty() Then
            XtraMessageBox.Show("The bumper account cannot be empty!", "Error!", MessageBoxButtons.OK)
            Return False
        End If
        If dms.data("BumperData", 3, 2, 0).IsNullOrEmpty() Then
            XtraMessageBox.Show("The internal account cannot be empty!", "Error!", MessageBoxButtons.OK)
            Return False
        End If
        If dms.data("BumperData", 3, 3, 0).IsNullOrEmpty() Then
            XtraMessageBox.Show("The percentage cannot be empty!", "Error!", MessageBoxButtons.OK)
            Return False
        Else
            Dim perc As Integer
            ' The parsed number is not used; a value such as "12.5" fails here.
            If Not Integer.TryParse(dms.data("BumperData", 3, 3, 0), perc) Then
                XtraMessageBox.Show("The percentage must be a number!", "Error!", MessageBoxButtons.OK)
                Return False
            End If
        End If
        If dms.data("BumperData", 3, 4, 0).IsNullOrEmpty() Then
            XtraMessageBox.Show("The API key cannot be empty!", "Error!", MessageBoxButtons.OK)
            Return False
        End If
        If dms.data("BumperData", 3, 5, 0).IsNullOrEmpty() Then
            XtraMessageBox.Show("The Secret key cannot be empty!", "Error!", MessageBoxButtons.OK)
            Return False
        End If

        Return True
    End Function

    Private Sub DmsFields_RowClick(RowNo As Integer) Handles DmsFields.RowClick
        Me.IDfield = Me.DmsFields.data(RowNo, 1, 1)
    End Sub

    Private Sub DmsFields_RowSelected(RowNo As Integer) Handles DmsFields.RowSelected
        ' If no row has been clicked yet, an empty string is inserted.
        Me.HtmlEditor.Content.InsertHtml(Me.IDfield, False)
    End Sub

    Private Sub SaveTemplateButton_Click(sender As Object, e As EventArgs) Handles SaveTemplateButton.Click
        ' Removes line breaks so the stored HTML is on one line, e.g. "<p>" CR LF "Hi</p>" becomes
        ' "<p>Hi</p>".
        Dim Html = Me.HtmlEditor.Content.GetDocumentHtml.Replace(vbCr, "").Replace(vbLf, "")
        dms.data("htmleditor", 1, 0, 0) = Html
        ' The record's key comes from the last combo selection, so this saves whichever template
        ' was loaded.
        dms.WriteRecord("htmleditor")
        Me.HtmlEditor.Content.ClearContent()
    End Sub

    Private Sub TemplateComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TemplateComboBox.SelectedIndexChanged
        Select Case TemplateComboBox.SelectedIndex
            Case 0
                dms.createrecord("htmleditor", "PARAMETERS", "BUMPER.EMAIL.TEMPLATE." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.ReadRecord)
                HtmlEditor.Content.ClearContent()
                ' Index 0 replaces the whole document, while indexes 1 and 2 insert the stored
                ' HTML into the cleared editor.
                HtmlEditor.Content.SetDocumentHtml(dms.data("htmleditor", 1, 0, 0))
            Case 1
                dms.createrecord("htmleditor", "PARAMETERS", "BUMPER.SUCCESS.TEMPLATE." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.ReadRecord)
                HtmlEditor.Content.ClearContent()
                HtmlEditor.Content.InsertHtml(dms.data("htmleditor", 1, 0, 0), False)
            Case 2
                dms.createrecord("htmleditor", "PARAMETERS", "BUMPER.FAILURE.TEMPLATE." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.ReadRecord)
                HtmlEditor.Content.ClearContent()
                HtmlEditor.Content.InsertHtml(dms.data("htmleditor", 1, 0, 0), False)
        End Select
    End Sub
End Class
