' Lets a technician clock off a job card. It hosts the job control in Panel1, then collects tyre
' readings, mileage, a job status and a non-productive code, writing each choice into the
' "ClockOff" record held by dms. The tab buttons lead from tyres to mileage to status, and picking
' a status moves on to the non-productive tab. Picking a non-productive code is the step that
' finishes the job: it may ask for a manager's code, checks the mileage against the job card, and
' then calls ClockOff. ClockOff sends the job card and ClockOff records to the host programs and
' closes the form when the result flag is "1".
Imports DorleVo
Imports DorleVo.clsDmsData
Imports TalvoTia

Partial Public Class frmTechniciansClockOffJob
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Binds the job control to the shared dms object before it is sized and shown, so that it
    ''' reads the "Jobcard" record limited to technicians. If the control's refresh sets _Exit, the
    ''' form closes at once, but the non-productive codes are still loaded afterwards.
    ''' </summary>
    Private Sub frmTechniciansClockOffJob_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try
            _job.DmsDataControl = dms
            _job.RecordName = "Jobcard"
            _job.TechniciansOnly = True

            ' Docking is turned off so the four-side anchor and the explicit size taken from
            ' Panel1 decide the layout, and the control stretches with the panel when the form is
            ' resized.
            _job.Dock = DockStyle.None
            _job.Anchor = AnchorStyles.Left Or AnchorStyles.Top Or AnchorStyles.Right Or AnchorStyles.Bottom
            _job.Height = Panel1.Height
            _job.Width = Panel1.Width
            Panel1.Controls.Add(_job)

            _job.Refresh()
            If _Exit = True Then Me.Close()

            ' Runs after the job control is in place, so the "ClockOff" default written there is
            ' set before the user can click anything.
            populateNonProductive()

        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClockOffJob.vb_frmTechniciansClockOffJob_Load - Error: " & ex.Message, Nothing)
        Finally
        End Try

    End Sub


    ''' <summary>
    ''' Fills up to ten non-productive buttons from value positions 1 to 10 of attribute 1 of the
    ''' NON.PRODUCTIVE.CODES profile record. Buttons 2 to 10 become visible only when their code
    ''' text is non-empty. Button 1 is always shown and reads "Clock Off" when the first code is
    ''' blank.
    ''' </summary>
    Private Sub populateNonProductive()
        Try


            ' The "Np" record stays loaded after this method ends. txtNp1_Click later reads
            ' attribute 5 of the same record to decide whether a code needs manager authorisation.
            dms.createrecord("Np", "PROFILE.TABLES", "NON.PRODUCTIVE.CODES", clsDmsData.ReadAction.Filtered)
            If dms.get_data("Np", 1, 1, 0) <> "" Then
                txtNp1.Text = dms.get_data("Np", 1, 1, 0)
                txtNp1.Visible = True
            Else
                ' Keeps at least one button on screen, so the technician can always finish the
                ' clock-off even when no codes are configured.
                txtNp1.Text = "Clock Off"
                txtNp1.Visible = True
            End If
            If dms.get_data("Np", 1, 2, 0) <> "" Then
                txtNp2.Text = dms.get_data("Np", 1, 2, 0)
                txtNp2.Visible = True
            End If
            If dms.get_data("Np", 1, 3, 0) <> "" Then
                txtNp3.Text = dms.get_data("Np", 1, 3, 0)
                txtNp3.Visible = True
            End If
            If dms.get_data("Np", 1, 4, 0) <> "" Then
                txtNp4.Text = dms.get_data("Np", 1, 4, 0)
                txtNp4.Visible = True
            End If
            If dms.get_data("Np", 1, 5, 0) <> "" Then
                txtNp5.Text = dms.get_data("Np", 1, 5, 0)
                txtNp5.Visible = True
            End If
            If dms.get_data("Np", 1, 6, 0) <> "" Then
                txtNp6.Text = dms.get_data("Np", 1, 6, 0)
                txtNp6.Visible = True
            End If
            If dms.get_data("Np", 1, 7, 0) <> "" Then
                txtNp7.Text = dms.get_data("Np", 1, 7, 0)
                txtNp7.Visible = True
            End If
            If dms.get_data("Np", 1, 8, 0) <> "" Then
                txtNp8.Text = dms.get_data("Np", 1, 8, 0)
                txtNp8.Visible = True
            End If
            If dms.get_data("Np", 1, 9, 0) <> "" Then
                txtNp9.Text = dms.get_data("Np", 1, 9, 0)
                txtNp9.Visible = True
            End If
            If dms.get_data("Np", 1, 10, 0) <> "" Then
                txtNp10.Text = dms.get_data("Np", 1, 10, 0)
                txtNp10.Visible = True
            End If
            ' Preselects non-productive code "1" in attribute 16 of "ClockOff". This holds until a
            ' button click overwrites it with that button's Tag.
            dms.set_data("ClockOff", 16, 0, 0, "1")

        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClockOffJob.vb_populateNonProductive - Error: " & ex.Message, Nothing)
        Finally
        End Try

    End Sub

    Private Sub btnClockOff_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub GroupBox3_Enter(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' One handler serves all five status labels, and each label's Tag carries the status value. A
    ''' Tag of "6" is refused while mileage (ClockOff attribute 11) is empty, unless the
    ''' WORKS.EXCLUDE.MILEAGE parameter holds "1" at the value position given by the user's branch
    ''' number. On success the status is stored in attribute 4, only the clicked label is
    ''' highlighted, and the view moves to the non-productive tab.
    ''' </summary>
    Private Sub lblStatus1_Click(sender As System.Object, e As System.EventArgs) Handles lblStatus5.Click, lblStatus4.Click, lblStatus3.Click, lblStatus2.Click, lblStatus1.Click
        Try

            dms.createrecord("BranchSettings", "PARAMETERS", "WORKS.EXCLUDE.MILEAGE", clsDmsData.ReadAction.Filtered)

            ' The mileage and branch lookups are only meaningful for Tag "6". For any other status
            ' the condition is false, and the click falls through to store the status.
            If sender.tag = "6" AndAlso dms.get_data("ClockOff", 11, 0, 0) = "" And dms.get_data("BranchSettings", TalvoTia.frmDmsBase.dmsuser.BranchNo, 0, 0) <> "1" Then
                clsDmsData.DmsMsgbox("Must Enter Mileage when marking job as Complete!", MsgBoxStyle.Exclamation, "No Mileage Entered")
                ' Sends the user to the mileage tab and leaves attribute 4 unchanged, so ClockOff
                ' will still refuse to run if no earlier status was stored.
                TabControl1.SelectedTabPage = tabMileage
                Exit Sub
            End If


            dms.set_data("ClockOff", 4, 0, 0, sender.tag)
            lblStatus1.BackColor = Color.FromArgb(226, 234, 252)
            lblStatus2.BackColor = Color.FromArgb(226, 234, 252)
            lblStatus3.BackColor = Color.FromArgb(226, 234, 252)
            lblStatus4.BackColor = Color.FromArgb(226, 234, 252)
            lblStatus5.BackColor = Color.FromArgb(226, 234, 252)
            ' Late-bound call on the sender. Every label is first reset to the default pale blue
            ' so that exactly one status shows as selected.
            sender.backcolor = Color.LightGreen
            TabControl1.SelectedTabPage = tabNonProductive
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClockOffJob.vb_lblStatus1_Click - Error: " & ex.Message, Nothing)
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Each tyre row shares one handler. The value stored is the last two characters of the clicked
    ''' control's name; for example "lblNSF3" has 7 characters, so Remove(0, 5) leaves "F3". The
    ''' tyre handlers use value positions 2 (this row), 1, 4, 3 and 5 of ClockOff attribute 12. The
    ''' stored text keeps the case of the control name, so lblNsf0 yields "f0".
    ''' </summary>
    Private Sub lblNsf0_Click(sender As System.Object, e As System.EventArgs) Handles lblNSF8.Click, lblNSF7.Click, lblNSF6.Click, lblNSF5.Click, lblNSF4.Click, lblNSF3.Click, lblNSF2.Click, lblNSF1.Click, lblNsf0.Click
        Try
            Dim link As String = sender.name.ToString()
            ' Any name shorter than two characters would make the count negative and raise an
            ' exception, which the Catch below logs. All the names wired here are longer than
            ' that.
            link = link.Remove(0, Len(link) - 2)
            dms.set_data("ClockOff", 12, 2, 0, link)
            lblNsf0.BackColor = Color.FromArgb(226, 234, 252)
            lblNSF1.BackColor = Color.FromArgb(226, 234, 252)
            lblNSF2.BackColor = Color.FromArgb(226, 234, 252)
            lblNSF3.BackColor = Color.FromArgb(226, 234, 252)
            lblNSF4.BackColor = Color.FromArgb(226, 234, 252)
            lblNSF5.BackColor = Color.FromArgb(226, 234, 252)
            lblNSF6.BackColor = Color.FromArgb(226, 234, 252)
            lblNSF7.BackColor = Color.FromArgb(226, 234, 252)
            lblNSF8.BackColor = Color.FromArgb(226, 234, 252)

            sender.backcolor = Color.LightGreen
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClockOffJob.vb_lblNsf0_Click - Error: " & ex.Message, Nothing)
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Same scheme as the other tyre rows, writing to value position 1 of ClockOff attribute 12.
    ''' </summary>
    Private Sub lblOsf0_Click(sender As System.Object, e As System.EventArgs) Handles lblOSF8.Click, lblOSF7.Click, lblOSF6.Click, lblOSF5.Click, lblOSF4.Click, lblOSF3.Click, lblOSF2.Click, lblOSF1.Click, lblOSF0.Click
        Try
            Dim link As String = sender.name.ToString()
            link = link.Remove(0, Len(link) - 2)
            dms.set_data("ClockOff", 12, 1, 0, link)
            lblOSF0.BackColor = Color.FromArgb(226, 234, 252)
            lblOSF1.BackColor = Color.FromArgb(226, 234, 252)
            lblOSF2.BackColor = Color.FromArgb(226, 234, 252)
            lblOSF3.BackColor = Color.FromArgb(226, 234, 252)
            lblOSF4.BackColor = Color.FromArgb(226, 234, 252)
            lblOSF5.BackColor = Color.FromArgb(226, 234, 252)
            lblOSF6.BackColor = Color.FromArgb(226, 234, 252)
            lblOSF7.BackColor = Color.FromArgb(226, 234, 252)
            lblOSF8.BackColor = Color.FromArgb(226, 234, 252)
            sender.backcolor = Color.LightGreen
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClockOffJob.vb_lblOsf0_Click - Error: " & ex.Message, Nothing)
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Same scheme, writing to value position 4 of ClockOff attribute 12.
    ''' </summary>
    Private Sub lblNsr0_Click(sender As System.Object, e As System.EventArgs) Handles lblNSR8.Click, lblNSR7.Click, lblNSR6.Click, lblNSR5.Click, lblNSR4.Click, lblNSR3.Click, lblNSR2.Click, lblNSR1.Click, lblNSR0.Click
        Try
            Dim link As String = sender.name.ToString()
            link = link.Remove(0, Len(link) - 2)
            dms.set_data("ClockOff", 12, 4, 0, link)
            lblNSR0.BackColor = Color.FromArgb(226, 234, 252)
            lblNSR1.BackColor = Color.FromArgb(226, 234, 252)
            lblNSR2.BackColor = Color.FromArgb(226, 234, 252)
            lblNSR3.BackColor = Color.FromArgb(226, 234, 252)
            lblNSR4.BackColor = Color.FromArgb(226, 234, 252)
            lblNSR5.BackColor = Color.FromArgb(226, 234, 252)
            lblNSR6.BackColor = Color.FromArgb(226, 234, 252)
            lblNSR7.BackColor = Color.FromArgb(226, 234, 252)
            lblNSR8.BackColor = Color.FromArgb(226, 234, 252)
            sender.backcolor = Color.LightGreen
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClockOffJob.vb_lblNsr0_Click - Error: " & ex.Message, Nothing)
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Same scheme, writing to value position 3 of ClockOff attribute 12.
    ''' </summary>
    Private Sub lblOsr_Click(sender As System.Object, e As System.EventArgs) Handles lblOSR8.Click, lblOSR7.Click, lblOSR6.Click, lblOSR5.Click, lblOSR4.Click, lblOSR3.Click, lblOSR2.Click, lblOSR1.Click, lblOSR0.Click
        Try
            Dim link As String = sender.name.ToString()
            link = link.Remove(0, Len(link) - 2)
            dms.set_data("ClockOff", 12, 3, 0, link)
            lblOSR0.BackColor = Color.FromArgb(226, 234, 252)
            lblOSR1.BackColor = Color.FromArgb(226, 234, 252)
            lblOSR2.BackColor = Color.FromArgb(226, 234, 252)
            lblOSR3.BackColor = Color.FromArgb(226, 234, 252)
            lblOSR4.BackColor = Color.FromArgb(226, 234, 252)
            lblOSR5.BackColor = Color.FromArgb(226, 234, 252)
            lblOSR6.BackColor = Color.FromArgb(226, 234, 252)
            lblOSR7.BackColor = Color.FromArgb(226, 234, 252)
            lblOSR8.BackColor = Color.FromArgb(226, 234, 252)
            sender.backcolor = Color.LightGreen
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClockOffJob.vb_lblOsr_Click - Error: " & ex.Message, Nothing)
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Same scheme for the spare, writing to value position 5 of ClockOff attribute 12. Because
    ''' only the last two characters are kept, "lblSpare8" gives "e8" and "lblSPARE7" gives "E7".
    ''' </summary>
    Private Sub lblSpare0_Click(sender As System.Object, e As System.EventArgs) Handles lblSpare8.Click, lblSPARE7.Click, lblSPARE6.Click, lblSPARE5.Click, lblSPARE4.Click, lblSPARE3.Click, lblSPARE2.Click, lblSPARE1.Click, lblSPARE0.Click
        Try
            Dim link As String = sender.name.ToString()
            link = link.Remove(0, Len(link) - 2)
            dms.set_data("ClockOff", 12, 5, 0, link)
            lblSPARE0.BackColor = Color.FromArgb(226, 234, 252)
            lblSPARE1.BackColor = Color.FromArgb(226, 234, 252)
            lblSPARE2.BackColor = Color.FromArgb(226, 234, 252)
            lblSPARE3.BackColor = Color.FromArgb(226, 234, 252)
            lblSPARE4.BackColor = Color.FromArgb(226, 234, 252)
            lblSPARE5.BackColor = Color.FromArgb(226, 234, 252)
            lblSPARE6.BackColor = Color.FromArgb(226, 234, 252)
            lblSPARE7.BackColor = Color.FromArgb(226, 234, 252)
            lblSpare8.BackColor = Color.FromArgb(226, 234, 252)
            sender.backcolor = Color.LightGreen
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClockOffJob.vb_lblSpare0_Click - Error: " & ex.Message, Nothing)
        Finally
        End Try

    End Sub

    Private Sub Label18_Click(sender As System.Object, e As System.EventArgs)

    End Sub
    ''' <summary>
    ''' Sends the clock-off to the host in two calls. WIN.WORKS.UPDATE.JOB.DATA receives the whole
    ''' job card record first, so that edits made in the job control are saved. WIN.WORKS.CLOCK.ON
    ''' then receives the "ClockOff" record. Its reply is loaded into the "Result" record: attribute
    ''' 1 equal to "1" means success, and attribute 2 holds the error text shown otherwise.
    ''' </summary>
    Private Sub ClockOff()
        Try

            ' A status is required. Without one neither host program is called, and the form stays
            ' open.
            If dms.get_data("ClockOff", 4, 0, 0) = "" Then
                clsDmsData.DmsMsgbox("Must select a job status before clocking off!", MsgBoxStyle.Exclamation, "Clock Off Job")
                Exit Sub
            End If
            dms.CallProg("WIN.WORKS.UPDATE.JOB.DATA", dms.get_record("JobCard"))

            ' Creates "Result" so that set_record has a target. Its contents are replaced
            ' wholesale by the reply of the clock call.
            dms.createrecord("Result", "PARAMETERS", "JUNK", clsDmsData.ReadAction.Junk)
            dms.set_record("Result", dms.CallProg("WIN.WORKS.CLOCK.ON", dms.get_record("ClockOff")))
            If dms.get_data("Result", 1, 0, 0) = "1" Then
                Me.Close()
            Else
                clsDmsData.DmsMsgbox("Error: " & dms.get_data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Clock Technician Off")
            End If

        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClockOffJob.vb_ClockOff - Error: " & ex.Message, Nothing)
            ' Unlike the other handlers, this one also shows the exception to the user, because a
            ' failed clock-off would otherwise leave the form open with no explanation.
            clsDmsData.DmsMsgbox("Error: " & ex.Message, MsgBoxStyle.Exclamation, "Clock Technician Off")
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Moves from the tyre tab to the mileage tab.
    ''' </summary>
    Private Sub btnTyreNext_Click(sender As System.Object, e As System.EventArgs) Handles btnTyreNext.Click
        Try
            TabControl1.SelectedTabPage = tabMileage
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClockOffJob.vb_btnTyreNext_Click - Error: " & ex.Message, Nothing)
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Moves from the mileage tab to the status tab.
    ''' </summary>
    Private Sub DmsButton1_Click(sender As System.Object, e As System.EventArgs) Handles DmsButton1.Click
        Try
            TabControl1.SelectedTabPage = tabStatus
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClockOffJob.vb_DmsButton1_Click - Error: " & ex.Message, Nothing)
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Choosing a non-productive code is the step that submits the clock-off. The Tag of the
    ''' clicked button selects both the value position in "Np" attribute 5 and the code stored in
    ''' ClockOff attribute 16. When that flag is "1" and the AUTHORITY.NUMBERS parameter has a code
    ''' in attribute 23, the typed input must match it exactly or nothing is stored. A blank
    ''' attribute 23 skips the prompt.
    ''' </summary>
    Private Sub txtNp1_Click(sender As System.Object, e As System.EventArgs) Handles txtNp5.Click, txtNp4.Click, txtNp3.Click, txtNp2.Click, txtNp1.Click, txtNp10.Click, txtNp9.Click, txtNp8.Click, txtNp7.Click, txtNp6.Click
        Try
            If dms.get_data("Np", 5, sender.tag, 0) = "1" Then
                dms.createrecord("Keyword", "PARAMETERS", "AUTHORITY.NUMBERS", clsDmsData.ReadAction.Filtered)

                If dms.get_data("Keyword", 23, 0, 0) <> "" Then
                    If dms.InputBox("Authority", "Managers Authorisation Code", True, "", False) <> dms.get_data("Keyword", 23, 0, 0) Then
                        Exit Sub
                    End If

                End If

            End If
            ' The code is stored before the mileage check. If testmiles then stops the clock-off,
            ' the selection stays recorded for the next click.
            dms.set_data("ClockOff", 16, 0, 0, sender.tag)
            txtNp1.BackColor = Color.FromArgb(226, 234, 252)
            txtNp2.BackColor = Color.FromArgb(226, 234, 252)
            txtNp3.BackColor = Color.FromArgb(226, 234, 252)
            txtNp4.BackColor = Color.FromArgb(226, 234, 252)
            txtNp5.BackColor = Color.FromArgb(226, 234, 252)
            txtNp6.BackColor = Color.FromArgb(226, 234, 252)
            txtNp7.BackColor = Color.FromArgb(226, 234, 252)
            txtNp8.BackColor = Color.FromArgb(226, 234, 252)
            txtNp9.BackColor = Color.FromArgb(226, 234, 252)
            txtNp10.BackColor = Color.FromArgb(226, 234, 252)
            sender.backcolor = Color.LightGreen
            ' ClockOff is reached only when the mileage is empty, is not below the job card's
            ' recorded mileage, or the user confirms a lower reading.
            If testmiles() = False Then Exit Sub
            ClockOff()
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClockOffJob.vb_txtNp1_Click - Error: " & ex.Message, Nothing)
        Finally
        End Try

    End Sub

    Private Sub btnServHistory_Click(sender As System.Object, e As System.EventArgs) Handles btnServHistory.Click
        Try
            ' Passes attributes 1 and 2 of the job card record to the history form. The form is
            ' shown modally and disposed after it closes.
            Dim fm As New frmServiceHistory(dms.get_data("Jobcard", 1, 0, 0), dms.get_data("Jobcard", 2, 0, 0))
            fm.ShowInTaskbar = False
            fm.ShowDialog()
            fm.Dispose()

        Catch ex As Exception
            WriteDiagnostics("frmClockTechOff.vb_btnServHistory_Click - Error: " & ex.Message, Nothing)
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Runs the mileage check as soon as the mileage box changes. The Boolean result is ignored
    ''' here, but answering No still clears the entered mileage.
    ''' </summary>
    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
        Try
            testmiles()
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClockOffJob.vb_DmsTextBox1_DmsUpdated - Error: " & ex.Message, Nothing)
        Finally
        End Try

    End Sub
    ''' <summary>
    ''' Returns True for empty mileage, or for mileage at or above JobCard attribute 135. For
    ''' example, entering 45000 against a recorded 46000 asks for confirmation. Answering No clears
    ''' ClockOff attribute 11 and returns False. Any exception also returns False, which blocks the
    ''' clock-off.
    ''' </summary>
    Private Function testmiles() As Boolean
        Try
            ' Empty mileage passes here, so a missing reading is caught only by the status "6"
            ' check in the status-label handler.
            If dms.get_data("ClockOff", 11, 0, 0) = "" Then Return True
            If dms.get_datanumeric("ClockOff", 11, 0, 0) < dms.get_datanumeric("JobCard", 135, 0, 0) Then
                If clsDmsData.DmsMsgbox("Mileage is lower than previously recorded mileage - is this correct?", MsgBoxStyle.YesNo, "Mileage Error") = MsgBoxResult.No Then
                    dms.set_data("ClockOff", 11, 0, 0, "")
                    Return False
                End If
            End If
            Return True
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClockOffJob.vb_testmiles - Error: " & ex.Message, Nothing)
            Return False

        Finally
        End Try
    End Function


End Class
