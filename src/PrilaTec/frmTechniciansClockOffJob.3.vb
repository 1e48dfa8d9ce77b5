Imports DorleVo
Imports JalriTo
Imports GalnoTra
Imports DmsPurchaseOrder
Imports MinoZa
Imports EvlaTo
Imports Navigator.Core.Common
Imports DevExpress.XtraScheduler
Imports TalvoTia
Imports DevExpress.Utils
Imports PrilaTec.JobCardFunctions
Imports PrideRel
Imports DmsObjects
Imports PrilaTec.Classes
Imports Signable
Imports Signable.Enums
Imports Signable.Objects
Imports DevExpress.XtraEditors
Imports System.Windows.Forms.VisualStyles.VisualStyleElement
Imports DevExpress.XtraEditors.Repository
Imports Stimulsoft.Base.Design
Imports System.Runtime
Imports System.Web.Services.Description
Imports System.Data.SqlClient

Partial Public Class frmTechniciansClockOffJob
    Inherits TalvoTia.frmDmsBase

    Private Sub btnSwitchJobs_Click(sender As Object, e As EventArgs) Handles btnSwitchJobs.Click
        '
        ' Technician was clocked on a LABOUR line for one job but then wants to swap to another job/line 
        '
        Dim dlg As frmTechniciansChooseJobLine = Nothing
        Try
            '
            ' Display the technicians job lines for this technician (clocked on) 
            '
            Dim JobCard = dms.get_data("JobCard", 47)

            dlg = New frmTechniciansChooseJobLine(JobCard)
            dlg.ShowDialog()
            ' The chooser closes without a DialogResult; JobLine stays Nothing only when no choice was made.
            If dlg.JobLine Is Nothing Then Exit Sub

            '
            ' Clock off the current job 
            '
            dms.set_data("ClockOff", 16, 0, 0, "1") ' @ManHours
            dms.set_data("ClockOff", 4, 0, 0, "5.01") ' @FunctionCode
            ' Clocking off goes through the same program as clocking on; only the record
            ' passed in differs.
            dms.set_record("Result", dms.CallProg("WIN.WORKS.CLOCK.ON", dms.get_record("ClockOff")))


            '
            ' Now clock on the new job/line 
            '
            dms.CreateRecordOnly("tmp3")
            ' Reset so no field left in tmp3 from an earlier use goes into the clock-on call.
            dms.resetrecord("tmp3")

            dms.set_data("tmp3", 1, 0, 0, dms.get_data("JobCard", 47, 0, 0))
            dms.set_data("tmp3", 2, 0, 0, dms.get_data("JobCard", 97, 0, 0))
            dms.set_data("tmp3", 13, 0, 0, dmsuser.BranchNo) ' @BranchNo
            dms.set_data("tmp3", 17, 0, 0, dlg.JobLine) ' @JobLineReg - the new job line the technician wants to clock on to 

            dms.createrecord("Result", "PARAMETERS", "JUNK")
            dms.set_record("Result", dms.CallProg("WIN.WORKS.CLOCK.ON", dms.get_record("tmp3")))

            ' Keep the dispose after dlg.JobLine has been read for the clock-on record.
            Try
                dlg.Dispose()
                dlg = Nothing
            Catch
            End Try
            ' The form closes only once both calls have returned; any exception skips this and
            ' leaves the form open.
            Me.Close()

        Catch ex As Exception
            ' Errors are logged and shown to the user.
            WriteDiagnostics("frmTechniciansClockOffJob.vb_btnSwitchJobs_Click - Error: " & ex.Message)
            clsDmsData.DmsMsgbox("Switching jobs did not complete: " & ex.Message, MsgBoxStyle.Exclamation, "Switch Jobs")
        Finally
            If dlg IsNot Nothing Then
                dlg.Dispose()
            End If
        End Try
    End Sub

End Class
