''' <summary>
''' Lets a technician clock on to or off a job card, keeping all working data in named dms records
''' ("Jobcard", "Tech", "Technician", "tmp", "Result") that the methods share. The parameterless
''' constructor opens a free-entry mode in which the job number can be typed or searched and a timer
''' keeps refreshing the branch technician list. The job-card constructor fixes the job instead
''' (_FixedJob). Choosing a technician runs setTech, which verifies them for the branch through a
''' server program and enables the clock button. btnClockOn_Click then picks clock on or off from
''' the job card's field 97, checks the password, calls the server, clears the records and
''' repopulates the list.
''' </summary>
Public Class frmJobClockTech
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Set True only by the job-card constructor; while True, txtJobNo_DmsUpdated and selectJob do
    ''' no job lookup and setTech leaves the Jobcard record alone.
    ''' </summary>
    Private ReadOnly _FixedJob As Boolean = False
    ''' <summary>
    ''' Filled only by setTech; while empty, CheckPassword returns False and a row selection does
    ''' nothing.
    ''' </summary>
    Private _TechNo As String

    Public Sub New()

        'This form will be called from the toolbar, it
        'simply creates the jobcard record to play with no data
        'and destroys it when it closes (obviously with no updated data)
        ' This call is required by the designer.
        InitializeComponent()
        ' A blank Jobcard record means field 47 reads as empty until a job is chosen, so
        ' btnClockOn_Click exits early.
        dms.CreateRecordOnly("Jobcard")
        btnClockOn.Enabled = False
        txtJobNo.Enabled = True
        ' Only this mode refreshes the technician list on every timer tick.
        Timer1.Enabled = True
        Timer1.Start()

    End Sub
    Public Sub New(ByVal jobcard As PrideRel.DynamicArray)

        'This form will be called from jobcard completion
        'data will be populated 
        'and fixed for that job only (user will not be able to change it)
        'when closed we won't destroy it as it may be needed for calling job screen
        ' This call is required by the designer.
        InitializeComponent()
        dms.CreateRecordOnly("Jobcard")
        ' The caller's job card replaces the blank record, and the Jobcard property hands it back
        ' afterwards.
        dms.record("Jobcard") = jobcard
        btnClockOn.Enabled = True
        txtJobNo.Enabled = False
        Timer1.Enabled = False
        Timer1.Stop()

        _FixedJob = True

    End Sub

    Private Sub frmJobClockTech_Load(sender As Object, e As EventArgs) Handles Me.Load
        Populate()
    End Sub
    ReadOnly Property Jobcard As PrideRel.DynamicArray
        Get
            ' Returns whatever the record holds now, which is reset after a successful clock on or
            ' a cancel when the form has an MDI parent.
            Return dms.record("Jobcard")
        End Get
    End Property

    Private Sub rptTechnician_RowSelected(ByVal RowNo As Integer) Handles rptTechnician.RowSelected

        Try

            If _TechNo = "" Then Exit Sub

            ' Goes through btnClockOn_Click, so the empty-job guard and the on/off choice still
            ' apply.
            btnClockOn.PerformClick()

        Catch ex As Exception
            WriteDiagnostics("frmJobClockTech.vb_rptTechnician_RowSelected - Error: " & ex.Message)

        End Try

    End Sub

    Private Sub ClockOn()

        Try

            If Not CheckPassword() Then Exit Sub

            dms.resetrecord("tmp")
            ' Parameter layout for the server call: field 1 is the job number, 2 the technician
            ' and 13 the branch.
            dms.data("tmp", 1) = dms.data("Jobcard", 47) 'job no
            dms.data("tmp", 2) = _TechNo
            dms.data("tmp", 13) = dmsuser.BranchNo  'branch
            dms.createrecord("Result", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.ReadNone)
            dms.record("Result") = dms.CallProg("WIN.WORKS.CLOCK.ON", dms.record("tmp"))

            ' "1" in field 1 means success; otherwise field 2 carries the error text shown below.
            If dms.data("Result", 1) = "1" Then
                ' Without an MDI parent, success closes the form; inside an MDI parent, the form
                ' stays open for the next job.
                If IsNothing(MdiParent) Then Me.Close() : Exit Sub
                dms.resetrecord("Jobcard") 'ready for next job
                btnClockOn.Enabled = False
                txtJobNo.Focus() 'not jobsearch as nav would then be triggerd a differnt new jobcard
            Else
                DorleVo.clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2), MsgBoxStyle.Exclamation, "Technician Allocation")
                Populate()
            End If



        Catch ex As Exception
            WriteDiagnostics("frmJobClockTech.vb_ClockOn - Error: " & ex.Message)

        End Try
    End Sub

    Private Sub ClockOff()

        Try

            If Not CheckPassword() Then Exit Sub
            ' Both the job number (first value of field 47) and a technician are needed before the
            ' clock-off call.
            If dms.data("Jobcard", 47, 1) = "" Or _TechNo = "" Then Exit Sub 'silly to do on error

            PrilaTec.JobCard.ClockOffJob(dms.data("Jobcard", 47, 1), _TechNo)

        Catch ex As Exception
            WriteDiagnostics("frmJobClockTech.vb_ClockOff - Error: " & ex.Message)

        End Try

    End Sub
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try


            ' Same close-or-reset rule as a successful ClockOn.
            If IsNothing(MdiParent) Then Me.Close() : Exit Sub
            dms.resetrecord("Jobcard") 'ready for next screen
            btnClockOn.Enabled = False
            Populate()

        Catch ex As Exception
            WriteDiagnostics("frmJobClockTech.vb_btnCancel_Click - Error: " & ex.Message)

        End Try
    End Sub

    Private Sub txtJobNo_DmsUpdated() Handles txtJobNo.DmsUpdated
        Try
            If _FixedJob Then Exit Sub
            If dms.data("Jobcard", 47, 1) = "" Then Exit Sub 'we've just clock on set jobcard
            selectJob()

        Catch ex As Exception
            WriteDiagnostics("frmJobClockTech.vb_txtJobNo_DmsUpdated - Error: " & ex.Message)

        End Try
    End Sub

    Private Sub selectJob()

        Try

            If _FixedJob Then
                txtTechNo.Focus()
                Exit Sub
            End If

            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = dms.data("Jobcard", 47, 1) 'job no with prompt
            ' Adds the user's branch when there is no dot after the first character, e.g. "1234"
            ' in branch 5 becomes "1234.5", while "1234.2" is kept.
            If dms.data("tmp", 1).IndexOf(".", StringComparison.Ordinal) <= 0 Then dms.data("tmp", 1) = dms.data("tmp", 1) & "." & dmsuser.BranchNo
            ' The server's reply replaces the whole job card; an empty field 47 in the reply means
            ' the job was not found.
            dms.record("Jobcard") = dms.CallProg("WIN.WORKS.SCREEN.DATA", dms.record("tmp"))
            If dms.data("Jobcard", 47, 1) = "" Then
                DorleVo.clsDmsData.DmsMsgbox("Invalid Job No", MsgBoxStyle.Exclamation, "Technicians Clock")
                Exit Sub
            End If

            txtTechNo.Focus()

        Catch ex As Exception
            WriteDiagnostics("frmJobClockTech.vb_selectJob - Error: " & ex.Message)

        End Try

    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Populate()
    End Sub

    Private Sub txtTechNo_DmsUpdated() Handles txtTechNo.DmsUpdated
        Try
            ' The numeric form of the typed technician number is passed through setTech.
            setTech(dms.datanumeric("Tech", 1))
        Catch ex As Exception
            WriteDiagnostics("frmJobClockTech.vb_txtTechNo_DmsUpdated - Error: " & ex.Message)

        End Try
    End Sub

    Private Sub setTech(ByVal TechNo As String)
        Try

            _TechNo = TechNo
            dms.data("Tech", 1) = TechNo
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = _TechNo
            dms.CreateRecordOnly("Technician")
            dms.record("Technician") = dms.CallProg("WIN.WORKS.VERIFY.TECHNICIAN", dms.record("tmp"))

            ' Field 4 of the verified technician must contain the user's branch; otherwise the
            ' technician is cleared and clocking stays disabled.
            If dms.locate("Technician", dmsuser.BranchNo, 4) = 0 Then
                DorleVo.clsDmsData.DmsMsgbox("Technician Invalid in this branch!", MsgBoxStyle.Exclamation, "Technicians Clock")
                dms.resetrecord("Tech")
                btnClockOn.Enabled = False
                Return
            End If
            If Not _FixedJob Then
                ' A job in field 6 means the technician is already clocked on, so that job is
                ' loaded; the button text is only a label, and btnClockOn_Click decides on or off
                ' from field 97.
                If dms.data("Technician", 6) <> "" Then
                    btnClockOn.Text = "Clock Off"
                    'job clocked on - set jobcard and select the job
                    dms.data("Jobcard", 47) = dms.data("Technician", 6)
                    selectJob()
                Else
                    btnClockOn.Text = "Clock On"
                End If

                ' If no job has been chosen yet, the user is sent to enter one.
                If dms.data("Jobcard", 47) = "" Then txtJobNo.Focus()
            End If

            btnClockOn.Enabled = True
        Catch ex As Exception
            WriteDiagnostics("frmJobClockTech.vb_setTech - Error: " & ex.Message)

        End Try
    End Sub

    Private Function CheckPassword() As Boolean

        Try

            If _TechNo = "" Then Return False 'needs another screen press for that
            ' Users with privilege "1061" skip the password prompt.
            If dmsuser.HasPrivilege("1061") Then Return True

            Dim strPass As String = dms.InputBox("Password", "Enter Technicians Password to continue", True)

            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = _TechNo
            dms.data("tmp", 2) = strPass
            dms.record("tmp") = dms.CallProg("WIN.STAFF.PASSWORD.CHECK", dms.record("tmp"))
            ' The server returns "0" in field 1 when the password does not match.
            If dms.data("tmp", 1) = "0" Then
                DorleVo.clsDmsData.DmsMsgbox("Password Invalid - you must enter the technicians password to be able to clock on or off!", MsgBoxStyle.Exclamation, "Password Invalid!")
                dms.RefreshControls()
                dms.RefreshControls()
                Return False
            End If

            Return True

        Catch ex As Exception
            WriteDiagnostics("frmJobClockTech.vb_CheckPassword - Error: " & ex.Message)
            Return False

        End Try

    End Function

    Private Sub btnClockOn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClockOn.Click

        Try

            ' The Enter key reaches here through AcceptButton even when no job is loaded.
            If dms.data("Jobcard", 47) = "" Then Exit Sub 'from <enter>
            ' Clocks off if the technician is found in field 97 of the job card, otherwise clocks
            ' on.
            If dms.locate("Jobcard", _TechNo, 97, 1) <> 0 Then
                ClockOff()
            Else
                ClockOn()
            End If
            btnClockOn.Enabled = False

            ' All three records are blanked whether the clock action succeeded or not, so the next
            ' technician starts clean.
            dms.CreateRecordOnly("Jobcard")
            dms.CreateRecordOnly("Tech")
            dms.CreateRecordOnly("Technician")

            Populate()

        Catch ex As Exception
            WriteDiagnostics("frmJobClockTech.vb_btnClockOn_Click - Error: " & ex.Message)

        End Try
    End Sub

    Private Sub rptTechnician_RowColChange(ByVal sender As Object, ByVal e As DorleVo.DmsReport.RowColChangeEventArgs) Handles rptTechnician.RowColChange
        Try
            ' Column 0 of the first selected row holds the technician number.
            setTech(rptTechnician.Item(rptTechnician.SelectedRows(0), 0))
        Catch ex As Exception
            WriteDiagnostics("frmJobClockTech.vb_rptTechnician_RowColChange - Error: " & ex.Message)

        End Try
    End Sub

    Private Sub btnClockOn_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClockOn.EnabledChanged
        Try
            If btnClockOn.Enabled Then
                ' Enter triggers clocking only while the button is enabled, which ties it to a
                ' verified technician.
                AcceptButton = btnClockOn
            Else
                AcceptButton = Nothing
            End If
        Catch ex As Exception
            WriteDiagnostics("frmJobClockTech.vb_btnClockOn_EnabledChanged - Error: " & ex.Message)

        End Try
    End Sub

    Private Sub btnJobSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnJobSearch.Click
        Try
            ' An empty search result leaves field 47 empty and ends here.
            dms.data("Jobcard", 47, 1) = PrilaTec.JobCard.SearchJob()
            If dms.data("Jobcard", 47, 1) = "" Then Exit Sub
            selectJob()

        Catch ex As Exception
            WriteDiagnostics("frmJobClockTech.vb_btnJobSearch_Click - Error: " & ex.Message)

        End Try
    End Sub

    Private Sub btnXfer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnXfer.Click
        Try
            Dim frm As New frmTechTransfer(dms.data("Tech", 1))
            frm.ShowDialog()
            frm.Dispose()
            ' The technician is cleared after a transfer, so one must be chosen again.
            dms.resetrecord("Tech")
        Catch ex As Exception
            WriteDiagnostics("frmJobClockTech.vb_btnXfer_Click - Error: " & ex.Message)

        End Try
    End Sub

#Region "Populating Routines"
    ''' <summary>
    ''' Async Sub, so callers (Load, timer, cancel, clock actions) carry on without waiting, and
    ''' errors are only logged here; RefreshControls runs once the list has loaded.
    ''' </summary>
    Private Async Sub Populate()

        Try
            dms.createrecord("tmp", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.ReadNone)
            dms.data("tmp", 1) = dmsuser.BranchNo  'branch
            Await rptTechnician.PopulateCallAsync("WIN.WORKS.TECHS.SCREEN", dms.record("tmp"))
            dms.RefreshControls()

        Catch ex As Exception
            WriteDiagnostics("frmJobClockTech.vb_populate - Error: " & ex.Message)

        End Try

    End Sub
#End Region

End Class
