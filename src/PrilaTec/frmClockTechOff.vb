' Clocks a technician off a workshop job. Each constructor builds a "Jobcard" record and a
' "ClockOff" request record, either from a passed job card or from a job number looked up through
' WIN.WORKS.SCREEN.DATA. On load the form reads the clock status table, switching to the bodyshop
' table for bodyshop branches, and adds any tab pages supplied by the manufacturer interfaces.
' Clocking off first posts the job card through WIN.WORKS.UPDATE.JOB.DATA, then sends ClockOff
' through WIN.WORKS.CLOCK.ON, and closes only when the result reports "1".
Imports DorleVo
Imports TalvoTia
Imports DmsManufacturerInterfaces
Imports PrideRel
Public Class frmClockTechOff
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Set by the job-number constructors when the looked-up job has no job number in field 47 or
    ''' no technician in field 97 value 1. The Load handler closes the form when it is true.
    ''' </summary>
    Private ReadOnly _Exit As Boolean = False

    ''' <summary>
    ''' Declared WithEvents so that UpdateJobCard events can write into the Jobcard record. The same
    ''' object also supplies the extra tab pages.
    ''' </summary>
    Private WithEvents Interfaces As New DmsManufacturerInterfaces.Interfaces
    Dim _JobCardUpdated As Boolean = False

    ''' <summary>
    ''' ClockOff field 2 holds the job number in value 2 and the technician in value 1. Field 11 is
    ''' prefilled with the job card's last mileage, so the mileage check does nothing until the user
    ''' enters a different figure.
    ''' </summary>
    Public Sub New(ByVal jobcard As DynamicArray)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        dms.createrecord("Jobcard", "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateNew)
        dms.set_record("Jobcard", jobcard)

        dms.createrecord("ClockOff", "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateNew)
        dms.set_data("ClockOff", 2, 2, 0, dms.get_data("Jobcard", 47, 0, 0))
        dms.set_data("ClockOff", 2, 1, 0, dms.get_data("Jobcard", 97, 1, 0))
        dms.set_data("ClockOff", 4, 0, 0, 6) 'Finished
        dms.set_data("ClockOff", 13, 0, 0, dmsuser.BranchNo)
        dms.set_data("ClockOff", 11, 0, 0, dms.get_datanumeric("JobCard", 135, 0, 0)) 'Last mileage

    End Sub
    ''' <summary>
    ''' Both validation checks run, so an invalid job can show both messages before the form closes
    ''' in Load.
    ''' </summary>
    Public Sub New(ByVal JobNo As String)

        'This call is required by the Windows Form Designer
        InitializeComponent()

        dms.CreateRecordOnly("Jobcard")
        dms.CreateRecordOnly("tmp")
        dms.set_data("tmp", 1, 0, 0, JobNo)

        ' The "tmp" record carries the job number in field 1 to the server program. The record
        ' that comes back replaces Jobcard.
        dms.set_record("Jobcard", dms.CallProg("WIN.WORKS.SCREEN.DATA", dms.get_record("tmp")))
        If dms.get_data("Jobcard", 47, 0, 0) = "" Then
            clsDmsData.DmsMsgbox("Invalid Job!", MsgBoxStyle.Exclamation, "Clock Off Job")
            _Exit = True
        End If
        If dms.get_data("Jobcard", 97, 1, 0) = "" Then
            clsDmsData.DmsMsgbox("Job does not have a technician on!", MsgBoxStyle.Exclamation, "Clock Off Job")
            _Exit = True
        End If

        'only used for unwknown technician clock off if needed later
        dms.CreateRecordOnly("ClockOff")
        dms.set_data("ClockOff", 2, 2, 0, dms.get_data("Jobcard", 47, 0, 0))
        dms.set_data("ClockOff", 2, 1, 0, dms.get_data("Jobcard", 97, 1, 0))
        ' Status 1 is the value txtStatus_DmsChanged treats as completing the job.
        dms.set_data("ClockOff", 4, 0, 0, 1)
        dms.set_data("ClockOff", 13, 0, 0, dmsuser.BranchNo)

    End Sub
    ''' <summary>
    ''' Uses the given technician instead of the job's first one. No status is set here, so
    ''' clock-off is refused until a status is chosen, unless CheckBodyshopBranch sets one.
    ''' </summary>
    Public Sub New(ByVal JobNo As String, ByVal TechNo As String)

        'This call is required by the Windows Form Designer
        InitializeComponent()

        dms.CreateRecordOnly("Jobcard")
        dms.CreateRecordOnly("tmp")
        dms.set_data("tmp", 1, 0, 0, JobNo)

        dms.set_record("Jobcard", dms.CallProg("WIN.WORKS.SCREEN.DATA", dms.get_record("tmp")))
        If dms.get_data("Jobcard", 47, 0, 0) = "" Then
            clsDmsData.DmsMsgbox("Invalid Job!", MsgBoxStyle.Exclamation, "Clock Off Job")
            _Exit = True
        End If
        If dms.get_data("Jobcard", 97, 1, 0) = "" Then
            clsDmsData.DmsMsgbox("Job does not have a technician on!", MsgBoxStyle.Exclamation, "Clock Off Job")
            _Exit = True
        End If

        'only used for unwknown technician clock off if needed later
        dms.CreateRecordOnly("ClockOff")
        dms.set_data("ClockOff", 2, 2, 0, dms.get_data("Jobcard", 47, 0, 0))
        dms.set_data("ClockOff", 2, 1, 0, TechNo)
        dms.set_data("ClockOff", 13, 0, 0, dmsuser.BranchNo)

    End Sub

    Private Sub frmClockTechOff_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("ClockData")
            ' Loads the workshop status table first; CheckBodyshopBranch must run afterwards so
            ' its bodyshop table can replace this one.
            dms.createrecord("ClockStatusData", "PROFILE.TABLES", "WORKSHOP.CLOCK.STATUS", clsDmsData.ReadAction.Read)

            CheckBodyshopBranch()

            If _Exit = True Then Me.Close()
            dms.RefreshControls()

            ' The interface builds its pages from the current job card. Nothing means there are no
            ' extra tabs.
            Dim tbJobcontrolSheet As DevExpress.XtraTab.XtraTabPage() = Interfaces.ServiceClockOffTabs(dms.get_record("JobCard"))
            If tbJobcontrolSheet IsNot Nothing Then
                tabJobs.TabPages.AddRange(tbJobcontrolSheet)
            End If

            dms.RefreshControls()

            ' DmsTextBox1's update handler checks the mileage held in ClockOff field 11.
            DmsTextBox1.Focus()
        Catch exp As Exception
            WriteDiagnostics("frmClockTechOff.vb_frmClockTechOff_Load - Error: " & exp.Message, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Returns the live record, including fields written by interface UpdateJobCard events, so
    ''' callers can read it after the form closes.
    ''' </summary>
    Public ReadOnly Property Jobcard() As DynamicArray
        Get
            Return dms.get_record("Jobcard")
        End Get
    End Property

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
    Private Sub btnClockOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClockOff.Click
        Try
            If dms.get_data("ClockOff", 4, 0, 0) = "" Then 'cant clock off without a clock off status
                clsDmsData.DmsMsgbox("Must select a job status before clocking off!", MsgBoxStyle.Exclamation, "Clock Off Job")
                Return
            End If

            'clock off the job
            dms.CallProg("WIN.WORKS.UPDATE.JOB.DATA", dms.get_record("JobCard"))

            dms.createrecord("Result", "PARAMETERS", "JUNK", clsDmsData.ReadAction.CreateNew)
            ' When ClockData field 1 holds a code, that code is sent instead of the lookup value. In this
            ' form only txtStatus_DmsChanged fills that field, by mapping the selected text
            ' through ClockStatusData.
            If dms.get_data("ClockData", 1, 0, 0) <> "" Then dms.set_data("ClockOff", 4, 0, 0, dms.get_data("ClockData", 1, 0, 0))
            ' Result field 1 equal to "1" means success. Otherwise field 2 holds the error text
            ' that is shown to the user.
            dms.set_record("Result", dms.CallProg("WIN.WORKS.CLOCK.ON", dms.get_record("ClockOff")))

            If dms.get_data("Result", 1, 0, 0) = "1" Then
                Me.Close()
            Else
                clsDmsData.DmsMsgbox("Error: " & dms.get_data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Clock Technician Off")
            End If

        Catch exp As Exception
            WriteDiagnostics("frmClockTechOff.vb_btnClockOff_Click - Error: " & exp.Message, Nothing)
        End Try
    End Sub
    Private Sub btnServHistory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServHistory.Click
        Try
            ' Passes Jobcard fields 1 and 2 to the service history form, which is disposed after
            ' it closes.
            Dim frmService As New frmServiceHistory(dms.get_data("Jobcard", 1, 0, 0), dms.get_data("Jobcard", 2, 0, 0))
            frmService.ShowInTaskbar = False
            frmService.ShowDialog()
            frmService.Dispose()

        Catch exp As Exception
            WriteDiagnostics("frmClockTechOff.vb_btnServHistory_Click - Error: " & exp.Message, Nothing)
        End Try
    End Sub
    Private Sub Interfaces_UpdateJobCard(ByVal Amc As String, ByVal Data As String) Handles Interfaces.UpdateJobCard
        Try
            ' A non-numeric Amc makes CInt throw. The error is logged, and neither the field nor
            ' _JobCardUpdated is set.
            dms.set_data("JobCard", CInt(Amc), 0, 0, Data)
            _JobCardUpdated = True

        Catch exp As Exception
            WriteDiagnostics("frmClockTechOff.vb_Interfaces_UpdateJobCard - Error: " & exp.Message, Nothing)
        End Try
    End Sub
    Private Sub txtStatus_DmsChanged() Handles txtStatus.DmsChanged
        Try
            ' Finds the selected text among the values of ClockStatusData field 1, then copies the
            ' code at the same position in field 2 into ClockData.
            Dim XPos As Integer = dms.locate("ClockStatusData", txtStatus.SelectedText, 1, 0)
            dms.set_data("ClockData", 1, 0, 0, dms.get_data("ClockStatusData", 2, XPos, 0))

            If dms.get_data("ClockOff", 4, 0, 0) = "1" Then
                ' When more than one technician is counted on the job, completion is refused and
                ' the status falls back to 2. For example, picking status 1 with two technicians
                ' leaves ClockOff field 4 at 2 and ClockData set to the second code in the table.
                If dms.get_Dcount("JobCard", 97, 1) > 1 Then
                    clsDmsData.DmsMsgbox("Cannot mark as complete until the last technician clocks out!", MsgBoxStyle.Exclamation, "More than one technician on job!")
                    dms.set_data("ClockOff", 4, 0, 0, 2)
                    dms.set_data("ClockData", 1, 0, 0, dms.get_data("ClockStatusData", 2, 2, 0))
                End If
            End If

        Catch exp As Exception
            WriteDiagnostics("frmClockTechOff.vb_txtStatus_DmsChanged - Error: " & exp.Message, Nothing)
        End Try
    End Sub

    Private Sub GroupBox3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox3.Enter

    End Sub
    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
        Try

            ' Exits when no mileage is entered or it equals the job card's last mileage.
            If dms.get_data("ClockOff", 11, 0, 0) = "" OrElse dms.get_data("ClockOff", 11, 0, 0) = dms.get_datanumeric("JobCard", 135, 0, 0) Then
                Exit Sub
            Else
                ' For example, a job card at 50000 with 49000 entered raises the prompt. Answering
                ' No clears the entry, and Yes keeps it.
                If dms.get_datanumeric("ClockOff", 11, 0, 0) < dms.get_datanumeric("JobCard", 135, 0, 0) Then
                    If clsDmsData.DmsMsgbox("Mileage is lower than previously recorded mileage - is this correct?", MsgBoxStyle.YesNo, "Mileage Error") = MsgBoxResult.No Then
                        dms.set_data("ClockOff", 11, 0, 0, "")
                    End If
                End If
            End If

        Catch exp As Exception
            WriteDiagnostics("frmClockTechOff.vb_DmsTextBox1_DmsUpdated - Error: " & exp.Message, Nothing)
        End Try
    End Sub

    Private Sub CheckBodyshopBranch()
        ' The BODYSHOPS parameter record is indexed by branch number, one field per branch.
        dms.createrecord("BodyshopBranches", "PARAMETERS", "BODYSHOPS", clsDmsData.ReadAction.Read)
        ' A field value of 1 at the user's branch number marks a bodyshop branch. An empty or
        ' non-numeric field counts as not a bodyshop branch.
        If Val(dms.get_data("BodyshopBranches", dmsuser.BranchNo, 0, 0)) = 1 Then
            ' Replaces the status table and the lookup list, and overwrites the status set by the
            ' constructor with 1.
            dms.createrecord("ClockStatusData", "PROFILE.TABLES", "BODYSHOP.CLOCK.STATUS", clsDmsData.ReadAction.Read)
            txtStatus.LookupItemName = "BODYSHOP.CLOCK.STATUS"
            dms.set_data("ClockOff", 4, 0, 0, 1)
        End If
    End Sub
End Class
