''' <summary>
''' A dialog for editing or deleting one job-time record, keyed by a job code and a model code.
''' Given both codes, the constructor sets the model field and prepares the "JobTime" record without
''' reading it. Given only a job code, the model picker is enabled and the time fields stay locked
''' until a model is chosen. Choosing a model then reads the record, unlocks the fields and writes
''' an index record. Update writes the record, and Delete removes it after confirmation.
''' </summary>
Public Class frmJobTimes

    Private ReadOnly _JobCode As String
    Private _ModelCode As String

    Sub New(ByVal JobCode As String, ByVal ModelCode As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _JobCode = JobCode
        _ModelCode = ModelCode

        dms.CreateRecordOnly("Model")
        dms.Set_data("Model", 1, 0, 0, _ModelCode)

        ' The key joins job and model with a dot, so job "J1" and model "A.B.C" give "J1.A.B.C".
        dms.createrecord("JobTime", "JOB.TIMES", _JobCode & "." & _ModelCode, DorleVo.clsDmsData.ReadAction.NoRead)
    End Sub

    Sub New(ByVal JobCode As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _JobCode = JobCode
        ' Only the model picker is usable here, and DmsModel1_Changed later unlocks the time
        ' fields.
        DmsModel1.Enabled = True
        txtJobTime.Enabled = False
        txtLabour.Enabled = False
        txtOpCode.Enabled = False
    End Sub

    Private Sub frmJobTimes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        Try

            dms.WriteRecord("JobTime")
            ' Closes only after the write succeeds; on failure the dialog stays open and the error
            ' is logged and shown to the user.
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("frmJobTimes.vb_btnUpdate_Click - Error: " & ex.Message, Nothing)
            DorleVo.clsDmsData.DmsMsgbox("The job time could not be saved: " & ex.Message, MsgBoxStyle.Critical, "Job Time")
        End Try

    End Sub

    Private Sub tbtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbtnDelete.Click
        Try

            ' The record is deleted and the form closed only on a Yes answer.
            If DorleVo.clsDmsData.DmsMsgbox("Delete Time for this model?", _
                                MsgBoxStyle.YesNo, _
                                "Job Time") = MsgBoxResult.Yes Then

                dms.DeleteRecord("JobTime")
                Me.Close()
            End If

        Catch ex As Exception
            WriteDiagnostics("frmJobTimes.vb_tbtnDelete_Click - Error: " & ex.Message, Nothing)
            DorleVo.clsDmsData.DmsMsgbox("The job time could not be deleted: " & ex.Message, MsgBoxStyle.Critical, "Job Time")
        End Try
    End Sub

    Private Sub DmsModel1_Changed() Handles DmsModel1.Changed
        Try

            _ModelCode = dms.get_data("Model", 1, 0, 0)

            dms.createrecord("JobTime", "JOB.TIMES", _JobCode & "." & _ModelCode, DorleVo.clsDmsData.ReadAction.Read)

            ' Once a model is chosen the picker is locked, so the dialog stays on that one record.
            DmsModel1.Enabled = False
            txtJobTime.Enabled = True
            txtLabour.Enabled = True
            txtOpCode.Enabled = True

            ' Only the first two dot-separated parts of the model code are used, so job "J1" and
            ' model "A.B.C" give "J1.A.B". A model code without a dot makes index 1 throw, and the
            ' Catch below handles it.
            Dim IndexId As String = _JobCode & "." & _ModelCode.Split("."c)(0) & "." & _ModelCode.Split("."c)(1)
            dms.createrecord("Index", "JOB.TIMES,INDEX", IndexId, DorleVo.clsDmsData.ReadAction.Write)
            ' The index entry holds the full job-time key, for example "J1.A.B.C".
            dms.Set_data("Index", 1, -1, 0, _JobCode & "." & _ModelCode)
            dms.WriteRecord("Index")

        Catch ex As Exception
            ' Unlike the button handlers, this handler only logs the error and shows no message.
            WriteDiagnostics("frmJobTimes.vb_DmsModel1_Changed - Error: " & ex.Message)
        End Try
    End Sub
End Class
