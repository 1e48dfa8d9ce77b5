''' <summary>
''' Lets the user move a job line onto another listed job for the same vehicle, or onto a new
''' appointment, then closes and reports the outcome. The constructor keeps the job card and the
''' request and line numbers. Load lists jobs through a server call. Picking a row calls the rebook
''' program, while the button hands off to frmCreateAppointment. Callers read JobNo after the dialog
''' returns.
''' </summary>
Public Class frmRebookJobLines

    Private ReadOnly _RequestNo As Integer

    Private ReadOnly _JobLine As Integer
    Public Sub New(ByVal jobcard As PrideRel.DynamicArray,
                   ByVal RequestNo As Integer,
                   ByVal JobLine As Integer)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("Jobcard")
        ' The job card goes into the shared dms store so that Load and both handlers can read it
        ' back.
        dms.Record("Jobcard") = jobcard
        _RequestNo = RequestNo
        _JobLine = JobLine
    End Sub
    Private Sub frmRebookJobLines_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        dms.CreateRecordOnly("tmp")
        ' Query parameters are the user's branch plus job card fields 2 and 47, placed in fields 2
        ' and 3.
        dms.Data("tmp", 1, 0, 0) = CStr(dmsuser.BranchNo)
        dms.Data("tmp", 2, 0, 0) = dms.Data("JobCard", 2, 0, 0)
        dms.Data("tmp", 3, 0, 0) = dms.Data("JobCard", 47, 0, 0)
        tableJobs.PopulateCall("WIN.WORKS.JOBS.FOR.VEHICLE", dms.Record("tmp"))

    End Sub
    Private _jobNo As String
    ReadOnly Property JobNo() As String
        Get
            Return _jobNo
        End Get

    End Property
    Private Sub btnNewAppointment_Click(sender As Object, e As EventArgs) Handles btnNewAppointment.Click

        Dim sform As New frmCreateAppointment(dms.Record("JobCard"), _RequestNo, _JobLine)
        ' The form stays hidden while the appointment dialog runs and closes afterwards whatever
        ' the result; DialogResult is set only when that dialog returns OK.
        Me.Hide()
        If sform.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            _jobNo = sform.JobNo
        End If
        Try
            sform.Dispose()
            sform = Nothing
        Catch
        End Try

        Me.Close()

    End Sub

    Private Sub tableJobs_RowSelected(RowNo As Integer) Handles tableJobs.RowSelected
        Try

            dms.CreateRecordOnly("tmp2")

            dms.Record("tmp2") = dms.Record("JobCard")

            ' Fields 139 to 141 carry the request number, the job line and the target job written
            ' as "job.branch", e.g. "1234.5" for job 1234 at branch 5.
            dms.Data("tmp2", 139, 0, 0) = _RequestNo
            dms.Data("tmp2", 140, 0, 0) = _JobLine
            dms.Data("tmp2", 141, 0, 0) = tableJobs.Data(RowNo, 1, 1) & "." & dmsuser.BranchNo

            dms.CreateRecordOnly("Result")
            dms.Record("Result") = dms.CallProg("WIN.WORKS.REBOOK.JOB.LINE", dms.Record("tmp2"))

            _jobNo = dms.Data("Result", 2, 0, 0)

            ' Only "1" counts as success, but field 2 is already stored in _jobNo even when the
            ' result is Cancel.
            If dms.Data("Result", 1, 0, 0) = "1" Then
                Me.DialogResult = Windows.Forms.DialogResult.OK
            Else
                Me.DialogResult = Windows.Forms.DialogResult.Cancel
            End If


            Me.Close()
        Catch ex As Exception
            ' On an exception the error is only logged, and the form stays open.
            WriteDiagnostics("frmRebookJobLines.vb_tableJobs_RowSelected - Error: " & ex.Message, Nothing)

        End Try

    End Sub
End Class
