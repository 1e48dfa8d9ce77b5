''' <summary>
''' Holds a job card in dms and passes the request and job numbers to four controls; after OK closes
''' the form, the caller can read the card back through JobCard.
''' </summary>
Public Class frmUpdateNonLabourLine

    Sub New(ByVal Jobcard As PrideRel.DynamicArray, ByVal RequestNo As Integer, ByVal JobNo As Integer)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()


        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("JobCard")
        ' The JobCard property reads and writes this same "JobCard" record.
        dms.Record("JobCard") = Jobcard

        ' Every control gets the same pair: RequestNo as Vmc and JobNo as Svmc.
        Me.txtAuthorised.Vmc = RequestNo
        Me.txtAuthorised.Svmc = JobNo
        Me.txtDescription.Vmc = RequestNo
        Me.txtDescription.Svmc = JobNo
        Me.txtPrice.Vmc = RequestNo
        Me.txtPrice.Svmc = JobNo
        Me.txtTime.Vmc = RequestNo
        Me.txtTime.Svmc = JobNo
    End Sub

    Private Sub frmUpdateNonLabourLine_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub
    Public Property JobCard() As PrideRel.DynamicArray
        Get
            Return dms.Record("JobCard")
        End Get
        Set(ByVal value As PrideRel.DynamicArray)
            dms.Record("JobCard") = value
        End Set
    End Property

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' Closing does no saving here; the card stays in dms for JobCard.
        Me.Close()
    End Sub

    Private Sub txtAuthorised_CheckedChanged(sender As Object, e As EventArgs) Handles txtAuthorised.CheckedChanged
        ' Only unticking shows the warning, which offers OK alone and does not re-tick the box.
        If txtAuthorised.Checked = False Then
            DorleVo.clsDmsData.DmsMsgbox("Setting a Non-Labour Line to unauthorised will delete it from the job", MsgBoxStyle.OkOnly, Nothing)
        End If
    End Sub
End Class
