Public Class frmAppraisalNew
    Dim _appraisalNo As String
    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Public Sub New(AppraisalNo As String)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        DmsReact1.Parameters = "appraisalNo=" & AppraisalNo
        Me.Text = "Appraisal " & AppraisalNo
        _appraisalNo = AppraisalNo
    End Sub
    Private Sub frmAppraisalNew_Load(sender As Object, e As EventArgs) Handles Me.Load
        dms.CreateRecordOnly("tmp")
        ' The appraisal number is the only value placed in the scratch "tmp" record sent to the
        ' header routine.
        dms.data("tmp", 1, 0, 0) = _appraisalNo
        ' This replaces the "Appraisal" record, which every text box names in RecordName.
        dms.record("Appraisal") = dms.CallProg("WIN.APPRAISALS.HEADER", dms.record("tmp"))
        DmsReact1.RefreshForm()
    End Sub

    Private Sub PanelControl2_Paint(sender As Object, e As PaintEventArgs) Handles PanelControl2.Paint

    End Sub

    Private Sub DmsReact1_Load(sender As Object, e As EventArgs) Handles DmsReact1.Load

    End Sub
End Class
