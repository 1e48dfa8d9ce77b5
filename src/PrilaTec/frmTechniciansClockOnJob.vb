' A form for one technician to clock onto a job. On load it checks the technician with the server
' and fills the schedule grid with their scheduled jobs for the user's branch, taking the first
' row's job number as the default. Clicking a row replaces that job number, and Clock In sends the
' job, technician and branch to the server, closing the form on success. The job number lives in
' dms.data("Job", 1), which the load, row clicks, DmsTextBox2's Enter handler and Clock In all
' share. The other buttons open the clock-out, non-productive and pay summary forms.
Imports DorleVo

Public Class frmTechniciansClockOnJob
    Inherits TalvoTia.frmDmsBase
    Private ReadOnly _TechNo As String
    Private ReadOnly _ValetersScreen As Boolean
    ''' <summary>
    ''' ValetersScreen defaults to False and only sets the flag that is sent to the schedule lookup.
    ''' </summary>
    Public Sub New(ByVal TechnicianNo As String, Optional ByVal ValetersScreen As Boolean = False)
        InitializeComponent()
        _TechNo = TechnicianNo
        _ValetersScreen = ValetersScreen
    End Sub
    Private _preload As Boolean = False
    Private Async Sub frmTechniciansClockOnJob_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            dms.CreateRecordOnly("Technician")
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1) = _TechNo
            ' The verified technician record is kept, because btnClockOut later passes its field 2
            ' to the clock-out form.
            dms.record("Technician") = dms.CallProg("WIN.WORKS.VERIFY.TECHNICIAN", dms.record("tmp"))
            ' The same tmp record is reused, so the schedule call gets the technician number in
            ' field 1, the branch in field 2 and the valeter flag in field 4.
            dms.data("tmp", 2) = dmsuser.BranchNo
            If _ValetersScreen Then
                dms.data("tmp", 4) = 1
            Else
                dms.data("tmp", 4) = 0
            End If
            Await rptSchedule.PopulateCallAsync("WIN.WORKS.SCHEDULED.JOBS", dms.record("tmp"))
            ' Column 0 of the first grid row becomes the default job, so a technician with one
            ' scheduled job can clock in without clicking a row.
            dms.data("Job", 1) = rptSchedule.Item(0, 0)
            If dms.data("Job", 1) <> "" Then
                ' The flag is set only when a job number was found, so the Enter raised by the
                ' Select below keeps that job instead of clearing it.
                _preload = True
            End If
            DmsTextBox2.Select()


        Catch ex As Exception
            ' A failure here is logged and the form stays open with whatever data was loaded.
            WriteDiagnostics("frmTechniciansClockOnJob.vb_frmTechniciansClockOnJob_Load - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnClockIn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClockIn.Click
        Try
            ' tmp is created again here before it is filled with fields 1, 2, 13 and, for warranty
            ' clocking, field 17 for the clock-on call.
            dms.CreateRecordOnly("tmp")

            ' When WarrantyClocking is "1", a job line must be chosen for the current job before
            ' clocking on.
            If dmsuser.Parameter("WarrantyClocking") = "1" Then
                Dim x As New frmTechniciansChooseJobLine(dms.data("Job", 1))
                x.ShowDialog()
                dms.data("tmp", 17) = x.JobLine
                Try
                    x.Dispose()
                Catch
                End Try
                ' JobLine stays Nothing when the chooser is closed without a choice.
                If x.JobLine Is Nothing Then Exit Sub
            End If

            dms.data("tmp", 1) = dms.data("Job", 1)
            dms.data("tmp", 2) = _TechNo
            dms.data("tmp", 13) = dmsuser.BranchNo
            dms.createrecord("Result", "PARAMETERS", "JUNK")
            dms.record("Result") = dms.CallProg("WIN.WORKS.CLOCK.ON", dms.record("tmp"))
            ' A "0" in field 1 means the server refused, and field 2 holds its reason. For
            ' example, "0" with a reason shows that reason and leaves the form open so another row
            ' can be picked. Any other value closes the form.
            If dms.data("Result", 1) = "0" Then
                clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2), MsgBoxStyle.Exclamation, "Can't clock onto Job")
            Else
                Me.Close()
            End If

        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClockOnJob.vb_btnClockIn_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub rptSchedule_RowSelected(RowNo As Integer) Handles rptSchedule.RowSelected

    End Sub

    ''' <summary>
    ''' The clicked row's column 0 becomes the job number that Clock In will send.
    ''' </summary>
    Private Sub rptSchedule_RowClicked(rowno As Integer) Handles rptSchedule.RowClicked
        Try
            ' Populate the job number into the DmsTouchPad1 control from the report control
            dms.data("Job", 1) = rptSchedule.Item(rowno, 0)
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClockOnJob.vb_rptSchedule_RowClicked - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnClockOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClockOut.Click
        Try
            ' Field 2 of the technician record comes from the verify call made at load.
            Dim p As New frmTechnicianClockOut(_TechNo, dms.data("Technician", 2))
            p.ShowDialog()
            Try
                p.Dispose()
                p = Nothing
            Catch
            End Try
            ' The form closes after the clock-out dialog whatever that dialog did.
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClockOnJob.vb_btnClockOut_Click - Error: " & ex.Message)
        End Try
    End Sub
    Private Sub btnNonProductive_Click(sender As Object, e As EventArgs) Handles btnNonProductive.Click
        Try
            Dim nonProductive As New frmTechniciansChangeNonProductive(_TechNo)
            nonProductive.ShowDialog()
            Try
                nonProductive.Dispose()
                nonProductive = Nothing
            Catch

            End Try
            ' This form also closes once the non-productive dialog returns.
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClockOnJob.vb_btnNonProductive_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnViewBonus_Click(sender As Object, e As EventArgs) Handles btnViewBonus.Click
        Try
            ' Unlike clock-out and non-productive, viewing the pay summary leaves this form open.
            Dim viewBonus As New frmTechniciansPaySummary(_TechNo)
            viewBonus.ShowDialog()
            viewBonus.Dispose()
        Catch ex As Exception
            WriteDiagnostics("frmTechniciansClockOnJob.vb_btnViewBonus_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub DmsTouchPad1_Load(sender As Object, e As EventArgs) Handles DmsTouchPad1.Load

    End Sub

    Private Sub DmsTextBox2_DmsUpdated() Handles DmsTextBox2.DmsUpdated

    End Sub

    ''' <summary>
    ''' Clears any job number taken from the schedule grid, so after focusing this box a row must
    ''' be clicked again to use it; the focus that the load gives it keeps the preloaded job.
    ''' </summary>
    Private Sub DmsTextBox2_Enter(sender As Object, e As EventArgs) Handles DmsTextBox2.Enter
        If _preload Then _preload = False : Exit Sub
        dms.data("Job", 1) = ""
    End Sub


End Class
