' Lets a branch switch sales enquiry triggers on or off and add or remove trigger rows in the
' branch's "Main.Event" parameter record. The load handler reads that record and the trigger type
' list, and sets up a blank "New.Trigger" work record. The panel and browse dialogs fill
' "New.Trigger", the update button copies it into a new "Main.Event" row, and the delete button
' clears a clicked row. After each write the report is rebuilt from the stored data.
Imports DorleVo

Public Class frmSalesTriggerSetup

    Dim rowSelect As Integer = -1

    Private Sub frmSalesTriggerSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ''Trigger type list
        dms.createrecord("Trigger.List", "DMS.TEXT", "ENQUIRY.TRIGGER.TYPE", DorleVo.clsDmsData.ReadAction.ForceEdit)

        'check if trigger is on Or off
        dms.createrecord("Main.Event", "PARAMETERS", "MAIN.EVENT." & dmsuser.BranchNo, DorleVo.clsDmsData.ReadAction.ForceEdit)
        dms.CreateRecordOnly("New.Trigger")

        ' Field 1 is the branch-wide switch; setting Checked here also runs
        ' TriggerCheckBox_CheckedChanged, which shows or hides the report and buttons.
        If dms.get_data("Main.Event", 1, 0, 0) = "1" Then
            Me.TriggerCheckBox.Checked = True
            Call PopulateReport()

        Else
            Me.TriggerCheckBox.Checked = False

        End If

    End Sub
    Private Sub PopulateReport()
        ' The branch number and "ENQUIRY" go in a throwaway "rep" record, which is passed whole to
        ' the phantom that fills the report.
        dms.CreateRecordOnly("rep")
        dms.set_data("rep", 1, 0, 0, dmsuser.BranchNo)
        dms.set_data("rep", 2, 0, 0, "ENQUIRY")
        Me.TriggerReport.PopulateCallPhantomAsync("WIN.POPULATE.SALES.TRIGGERS", dms.get_record("rep"), False)
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        ' The reset clears the previous entry so its values are not copied into the next appended
        ' row.
        dms.resetrecord("New.Trigger")
        Me.SmsNameBox.Text = ""
        Me.TriggerPanel.Visible = True

    End Sub

    Private Sub DmsLookup2_DmsChanged() Handles DmsLookup2.DmsChanged

        ' Field 3 of "New.Trigger" is used as the value position in field 4 of the trigger list;
        ' "1" there shows the email fields.
        If dms.get_data("Trigger.List", 4, dms.get_data("New.Trigger", 3, 0, 0), 0) = "1" Then
            Me.EmailLabel.Visible = True
            Me.EmailTextBox.Visible = True
        Else
            Me.EmailLabel.Visible = False
            Me.EmailTextBox.Visible = False
        End If

    End Sub

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        ' Hides the panel without writing; "New.Trigger" keeps its values until New is clicked
        ' again.
        Me.TriggerPanel.Visible = False
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click

        Const filename As String = "Main.Event"
        ' The new row goes after the last value in field 2, so with three stored triggers rowno is
        ' 4 and fields 2 to 8 are all written at position 4.
        Dim rowno As Integer = dms.get_Dcount(filename, 2, 0) + 1

        ' The master switch is saved from the checkbox on every update.
        dms.set_data(filename, 1, 0, 0, Convert.ToInt32(Me.TriggerCheckBox.Checked))
        dms.set_data(filename, 2, rowno, 0, "ENQUIRY")
        dms.set_data(filename, 3, rowno, 0, dms.get_data("New.Trigger", 1, 0, 0)) 'Trigger List item/Id
        dms.set_data(filename, 4, rowno, 0, dms.get_data("New.Trigger", 2, 0, 0))
        dms.set_data(filename, 5, rowno, 0, dms.get_data("New.Trigger", 5, 0, 0)) 'Template/Email id
        dms.set_data(filename, 6, rowno, 0, dms.get_data("New.Trigger", 3, 0, 0))
        dms.set_data(filename, 7, rowno, 0, dms.get_data("New.Trigger", 4, 0, 0)) 'Send to
        dms.set_data(filename, 8, rowno, 0, Convert.ToInt32(Me.TurnOnCheckBox.Checked)) 'Turn On/Off(alert)

        dms.WriteRecord(filename)
        Me.TriggerPanel.Visible = False

        Call PopulateReport()

    End Sub

    Private Sub TriggerCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TriggerCheckBox.CheckedChanged

        If TriggerCheckBox.Checked Then
            Me.TriggerReport.Visible = True
            Me.btnNew.Visible = True
            Me.BtnDelete.Visible = True
        Else
            Me.TriggerReport.Visible = False
            Me.btnNew.Visible = False
            Me.BtnDelete.Visible = False
        End If

    End Sub
    Private Sub BtnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        ' The check skips the delete when no row has been clicked since the last delete, because
        ' rowSelect is then -1.
        If rowSelect > 0 Then
            ' Clears fields 2 to 8 at the chosen position, which are the same fields that
            ' btnUpdate fills for one trigger.
            For counter = 2 To 8
                dms.Delete("Main.Event", counter, rowSelect, 0)
            Next
            dms.WriteRecord("Main.Event")
            PopulateReport()
            rowSelect = -1
        End If

    End Sub
    Private Sub TriggerReport_RowClicked(rowno As Integer) Handles TriggerReport.RowClicked
        ' One is added, so a click on report row 0 selects value position 1 in "Main.Event".
        rowSelect = rowno + 1
    End Sub

    Private Sub BtnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBrowse.Click

        ' Val returns 0 for a non-numeric type, and then neither dialog opens.
        Select Case Val(dms.get_data("New.Trigger", 2, 0, 0))
            Case 1  'email
                Call EmailTemplate()
            Case 2  'SMS
                Call SmsTemplate()
        End Select

    End Sub

    Private Sub EmailTemplate()

        Using frm As New DorleVo.EmailList
            frm.EmailType = 6
            frm.ShowDialog()            'brings al the email addresses
            ' The ID is stored whatever way the dialog closes, and btnUpdate later copies field 5
            ' into "Main.Event".
            dms.set_data("New.Trigger", 5, 0, 0, frm.EmailId)
            Me.SmsNameBox.Text = frm.EmailName

        End Using

    End Sub

    Private Sub SmsTemplate()
        Using frm As New frmSalesSmsTemplateEditor
            frm.Type = 1
            frm.ShowDialog()
            dms.set_data("New.Trigger", 5, 0, 0, frm.templateID)
            Me.SmsNameBox.Text = frm.smsName
        End Using

    End Sub


End Class
