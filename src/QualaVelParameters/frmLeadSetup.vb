''' <summary>
''' Edits a list of email addresses kept as the values of field 1 of the PARAMETERS record
''' ENQUIRY.EMAIL.LIST: loading fills the list box from the record, Add and Delete change only the
''' list box, and Save writes the list back, so Cancel discards all edits.
''' </summary>
Public Class frmLeadSetup

    Private Sub frmLeadSetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.createrecord("LeadSetup", "PARAMETERS", "ENQUIRY.EMAIL.LIST", DorleVo.clsDmsData.ReadAction.Local)
        ' Values are numbered from 1, so an empty field adds nothing.
        For i As Integer = 1 To dms.Dcount("LeadSetup", 1, 0)
            Me.EmailList.Items.Add(dms.Data("LeadSetup", 1, i, 0))
        Next i
    End Sub

    Private Sub CancelButton_Click(sender As Object, e As EventArgs) Handles CancelButton.Click
        Me.Close()
    End Sub

    Private Sub DeleteButton_Click(sender As Object, e As EventArgs) Handles DeleteButton.Click
        If Me.EmailList.SelectedIndex > -1 Then
            Me.EmailList.Items.RemoveAt(Me.EmailList.SelectedIndex)
        End If
    End Sub

    Private Sub AddButton_Click(sender As Object, e As EventArgs) Handles AddButton.Click
        Dim email As String = Me.EmailTextBox.Text.Trim()

        ' Whitespace-only input is ignored, but duplicates are accepted.
        If email <> "" Then
            Me.EmailList.Items.Add(email)
        End If
    End Sub

    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        dms.Data("LeadSetup", 1, 0, 0) = "" 'clear mc
        For i As Integer = 0 To Me.EmailList.Items.Count - 1
            ' List position i maps back to value i + 1, matching the load numbering.
            dms.Data("LeadSetup", 1, i + 1, 0) = CStr(Me.EmailList.Items(i))
        Next
        dms.WriteRecord("LeadSetup")
        Me.Close()
    End Sub
End Class
