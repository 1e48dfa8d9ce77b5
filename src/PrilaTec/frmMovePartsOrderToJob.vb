''' <summary>
''' Moves a parts order from the current job card onto another job, chosen either from a table of
''' jobs or by creating a new one. The constructor keeps the order number and copies the passed job
''' card into the "Jobcard" record, which every later handler reads. Load sends the user's branch
''' and Jobcard fields 2 and 47 to fill the job table. Row selection and the New button each rebuild
''' a "tmp" record holding the order number, Jobcard field 47 and the target job, call the transfer
''' program with it, then close the form.
''' </summary>
Public Class frmMovePartsOrderToJob

    Private ReadOnly _OrderNo As String
    Public Sub New(ByVal OrderNo As String, jobcard As PrideRel.DynamicArray)
        InitializeComponent()
        _OrderNo = OrderNo
        ' The "Jobcard" record is created and then filled here, so Load and both transfer paths
        ' can read its fields.
        dms.CreateRecordOnly("Jobcard")
        dms.set_record("Jobcard", jobcard)

    End Sub

    Private Sub frmMovePartsOrderToJob_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        Try

            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, frmDmsBase.dmsuser.BranchNo)
            dms.set_data("tmp", 2, 0, 0, dms.get_data("JobCard", 2, 0, 0))
            dms.set_data("tmp", 3, 0, 0, dms.get_data("JobCard", 47, 0, 0))
            tableJobs.PopulateCall("WIN.WORKS.JOBS.FOR.VEHICLE", dms.get_record("tmp"))

        Catch ex As Exception
            WriteDiagnostics("frmMovePartsOrderToJob.vb_frmMovePartsOrderToJob_Load - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub tableJobs_RowSelected(RowNo As Integer) Handles tableJobs.RowSelected

        Try

            ' Appends the branch so the number matches the form of field 47; for example, row
            ' value "1234" on branch "5" gives "1234.5".
            Dim jobno As String = tableJobs.get_data(RowNo, 1, 1) & "." & frmDmsBase.dmsuser.BranchNo

            ' Moving an order onto the job it is already on is refused, and the form stays open.
            If jobno = dms.get_data("Jobcard", 47, 0, 0) Then
                DorleVo.clsDmsData.DmsMsgbox("Cannot Select current Job!", MsgBoxStyle.Exclamation, "Transfer Order")
                Exit Sub
            End If

            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, _OrderNo)
            dms.set_data("tmp", 2, 0, 0, dms.get_data("Jobcard", 47, 0, 0))
            dms.set_data("tmp", 3, 0, 0, jobno)
            dms.CallProg("WIN.WORKS.TRANSFER.PARTS.ORDERS", dms.get_record("tmp"))

            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("frmMovePartsOrderToJob.vb_tableJobs_RowSelected - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub btnNew_Click(sender As System.Object, e As System.EventArgs) Handles btnNew.Click
        Try

            Dim frmcreate As New frmCreateAppointment(dms.get_record("Jobcard"), 0, 0)
            frmcreate.ShowDialog()
            ' With no job number back from the dialog, nothing is transferred and this form stays
            ' open.
            If String.IsNullOrEmpty(CStr(frmcreate.JobNo)) Then
                frmcreate.Dispose()
                Exit Sub
            End If

            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, 0, 0, _OrderNo)
            dms.set_data("tmp", 2, 0, 0, dms.get_data("Jobcard", 47, 0, 0))
            dms.set_data("tmp", 3, 0, 0, frmcreate.JobNo)
            dms.CallProg("WIN.WORKS.TRANSFER.PARTS.ORDERS", dms.get_record("tmp"))

            ' Errors while disposing are ignored so the form still closes after the transfer.
            Try
                frmcreate.Dispose()
                frmcreate = Nothing
            Catch ex As Exception
            End Try
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("frmMovePartsOrderToJob.vb_btnNew_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

End Class
