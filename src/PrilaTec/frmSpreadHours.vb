' Moves some of the hours for one skill on a job card line to another date. The constructor loads
' the passed job card into the shared dms "Jobcard" record and reserves a new line after the
' existing lines of attribute 118. The diary popup and the txtNew controls, whose Vmc points at
' that line, fill it in. OK checks that the new line has a date, a skill and hours, then splitData
' takes the hours off the original line and either adds them to another line with the same date or
' completes the new line. Rejected cases call deleteLine, and the caller reads the result through
' the jobcard property.
Imports DorleVo.clsDmsData
Imports PrideRel

Public Class frmSpreadHours
    ''' <summary>
    ''' _lineno is the line being split; _newlineno is the line reserved for the moved hours.
    ''' </summary>
    Public _lineno As Integer
    Public _newlineno As Integer
    Dim newHours As String
    Dim diaryDateSelected


    Public Sub New(ByVal jobcard As DynamicArray, ByVal LineNo As Integer)
        InitializeComponent()
        dms.CreateRecordOnly("Jobcard")
        dms.record("Jobcard") = jobcard
        _lineno = LineNo
        ' With three dated lines in attribute 118, the new line is 4, which is the last position
        ' that deleteLine removes.
        _newlineno = dms.Dcount("Jobcard", 118, 0) + 1

        ' Skills start at subvalue 2 of attribute 119, because subvalue 1 holds the shift. Combo
        ' index i therefore maps to skill subvalue i+2 and hours subvalue i+1 of attribute 120.
        For s = 1 To dms.Dcount("Jobcard", 120, _lineno)
            ComboBox1.Items.Add(dms.data("Jobcard", 119, _lineno, s + 1))
        Next
        ComboBox1.SelectedIndex = 0
        originalHoursTx.Text = dms.datamr2("Jobcard", 120, _lineno, ComboBox1.SelectedIndex + 1)
        txtOrigDate.Vmc = _lineno
        txtOrigShift.Vmc = _lineno
        txtNewDate.Vmc = _newlineno
        txtNewHours.Vmc = _newlineno
        txtNewShift.Vmc = _newlineno


    End Sub

    Private Sub frmSpreadHours_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The new shift starts equal to the original one, so the shift check in splitData passes
        ' unless the user edits it.
        txtNewShift.Text = txtOrigShift.Text
    End Sub

    Private Sub btnDiary_Click(sender As Object, e As EventArgs) Handles btnDiary.Click


        Dim diarypopup As New frmDiaryDisplay
        If diarypopup.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The date goes to attribute 118 and the shift to subvalue 1 of attribute 119 on the
            ' new line.
            dms.data("Jobcard", 118, _newlineno, 0) = diarypopup.Date
            dms.data("Jobcard", 119, _newlineno, 1) = diarypopup.Shift

        End If
        Try
            diarypopup.Dispose()
            diarypopup = Nothing

        Catch ex As Exception
            WriteDiagnostics("frmSpreadHours.vb_btnDiary_Click - Error: " + ex.Message, Nothing)
        End Try

    End Sub

    Private Function checkbutton() As Boolean
        Try

            ' All three attributes of the new line must be non-empty at subvalue 0 for the split
            ' to go ahead.
            If dms.data("Jobcard", 118, _newlineno, 0) <> "" And dms.data("Jobcard", 119, _newlineno, 0) <> "" And dms.data("Jobcard", 120, _newlineno, 0) <> "" Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            WriteDiagnostics("frmSpreadHours.vb_checkbutton - Error: " + ex.Message, Nothing)
            DmsMsgbox(ex.Message, vbCritical, "Spreading Hours")
            Return False
        End Try

    End Function

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    Private Sub btnOk_Click(sender As Object, e As EventArgs) Handles btnOk.Click
        Try

            If checkbutton() Then
                splitData()
            Else
                DmsMsgbox("Please enter all details for Date/Skill/Hours to proceed!", MsgBoxStyle.OkOnly, Nothing)
                Exit Sub
            End If
        Catch ex As Exception
            WriteDiagnostics("frmSpreadHours.vb_btnOk_Click - Error: " + ex.Message, Nothing)
            DmsMsgbox(ex.Message, vbCritical, "Spreading Hours")
            ' When an exception occurs, the reserved line is removed and the code still carries on
            ' to close the form with OK.
            deleteLine()
        End Try
        ' Closes after the OK click once all details were entered.
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub txtNewHours_DmsUpdated() Handles txtNewHours.DmsUpdated
        newHours = txtNewHours.Text

    End Sub

    Private Sub splitData()
        If txtNewShift.Text <> txtOrigShift.Text Then
            System.Windows.Forms.MessageBox.Show("Shifts must be the same")
            deleteLine()
            Exit Sub
        End If
        ' Dots are stripped before parsing, so "2.50" becomes 250, in the same units as the stored
        ' numeric hours.
        newHours = txtNewHours.Text.ToString.Replace(".", "")
        ' If 8 hours remain and 10 are entered, the result is -2, which is rejected.
        If dms.datanumeric("Jobcard", 120, _lineno, ComboBox1.SelectedIndex + 1) - Integer.Parse(newHours) < 0 Then
            System.Windows.Forms.MessageBox.Show("Hours must be more then remaining Hours")
            deleteLine()
            Exit Sub
        End If
        If txtNewDate.Text = dms.dataDate("Jobcard", 118, _lineno, 0) Then
            System.Windows.Forms.MessageBox.Show("Can not split job on same day")
            deleteLine()
            Exit Sub
        End If
        Dim Flag As Boolean = True
        ' MOT hours can only move whole, so the new hours must equal the displayed original hours.
        If ComboBox1.SelectedItem.ToString.ToUpper = "MOT" Then
            If txtNewHours.Text <> originalHoursTx.Text Then
                DmsMsgbox("MOT'S can't be split across days! Please use same allocated hours when rescheduling.", MsgBoxStyle.OkOnly, Nothing)
                deleteLine()
                Exit Sub
            End If

        End If
        dms.datanumeric("Jobcard", 120, _lineno, ComboBox1.SelectedIndex + 1) = dms.datanumeric("Jobcard", 120, _lineno, ComboBox1.SelectedIndex + 1) - Integer.Parse(newHours)
        ' The loop stops before the last line, which is the reserved one. It merges into the first
        ' other line that has the new date, as long as that date differs from the original line's
        ' date.
        For d = 1 To dms.Dcount("Jobcard", 118, 0) - 1
            If dms.dataDate("Jobcard", 118, d, 0) = dms.dataDate("Jobcard", 118, _newlineno, 0) And dms.dataDate("Jobcard", 118, _newlineno, 0) <> dms.dataDate("Jobcard", 118, _lineno, 0) Then
                If dms.data("Jobcard", 119, d, 0).Contains(ComboBox1.SelectedItem.ToString) Then
                    Dim drivingPos As Integer = dms.locate("Jobcard", ComboBox1.SelectedItem.ToString, 119, d)
                    ' The skill found at subvalue drivingPos pairs with its hours at drivingPos-1,
                    ' the same offset used by the combo.
                    dms.datanumeric("Jobcard", 120, d, drivingPos - 1) = CLng(dms.datanumeric("Jobcard", 120, d, drivingPos - 1) + newHours)
                Else
                    ' Appends the skill and its hours as new subvalues when that date has no entry
                    ' for the skill yet.
                    dms.data("Jobcard", 119, d, dms.Dcount("Jobcard", 119, d) + 1) = ComboBox1.SelectedItem.ToString
                    dms.datanumeric("Jobcard", 120, d, dms.Dcount("Jobcard", 120, d) + 1) = CLng(newHours)
                End If
                Flag = False
                Exit For
            End If

        Next
        If Flag Then
            dms.dataDate("Jobcard", 118, _newlineno, 0) = txtNewDate.Text
            dms.data("Jobcard", 119, _newlineno, 1) = txtNewShift.Text.ToString
            dms.data("Jobcard", 119, _newlineno, dms.Dcount(dms.data("Jobcard", 119, _newlineno, 0), 0, 0) + 1) = ComboBox1.SelectedItem.ToString
        Else
            ' The hours were merged into an existing line, so the reserved line is no longer
            ' needed.
            deleteLine()
            Exit Sub
        End If

    End Sub

    Private Sub deleteLine()
        ' Removes the last value of attributes 118, 119 and 120, which is the line reserved in the
        ' constructor.
        dms.Delete("Jobcard", 118, dms.Dcount("Jobcard", 118, 0), 0)
        dms.Delete("Jobcard", 119, dms.Dcount("Jobcard", 119, 0), 0)
        dms.Delete("Jobcard", 120, dms.Dcount("Jobcard", 120, 0), 0)
        dms.record("Jobcard").StringVal.Split(CChar(AM))
    End Sub

    ''' <summary>
    ''' Returns the shared record, including any split, for the caller after the dialog closes.
    ''' </summary>
    Public ReadOnly Property jobcard() As DynamicArray
        Get
            Return dms.record("Jobcard")
        End Get
    End Property

    Private Sub DmsLabel1_Click(sender As Object, e As EventArgs) Handles DmsLabel1.Click

    End Sub

    Private Sub DmsTextBox1_DmsUpdated()

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Keeps the displayed original hours, which the MOT check compares against, in step with
        ' the selected skill.
        originalHoursTx.Text = dms.datamr2("Jobcard", 120, _lineno, ComboBox1.SelectedIndex + 1)
    End Sub
End Class
