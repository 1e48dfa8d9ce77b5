' A dialog that edits one comment in the "vhcCommentEdit" record, picked by the request number
' given to the constructor. On load it shows field 5 as a description and copies field 6 into the
' "vhcComment" slot. Save copies the slot back and returns OK. Cancel returns without writing
' anything back.
Imports DorleVo

Public Class FrmVhcEditComment
    Private ReadOnly _requestNumber As Integer

    Public Sub New(ByVal requestNumber As Integer)

        ' This call is required by the designer.
        InitializeComponent()
        ' Runs in the constructor, so it happens before the Load handler reads "vhcCommentEdit".
        dms.CreateRecordOnly("vhcCommentEdit")
        ' Add any initialization after the InitializeComponent() call.
        _requestNumber = requestNumber
    End Sub

    Public Property VhcRecord() As PrideRel.DynamicArray
        Get
            Return dms.record("vhcCommentEdit")
        End Get
        Set(ByVal value As PrideRel.DynamicArray)
            dms.record("vhcCommentEdit") = value
        End Set
    End Property

    Private Sub FrmVhcEditComment_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        lblDescription.Text = dms.data("vhcCommentEdit", 5, _requestNumber, 0)
        'Set Comment on form
        dms.data("vhcComment", 1, 0, 0) = dms.data("vhcCommentEdit", 6, _requestNumber, 0)
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnCancel.Click
        DialogResult = DialogResult.Cancel
        Close()
    End Sub

    Private Sub BtnSaveComment_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnSaveComment.Click
        ' Field 6 is written back only here, so closing through Cancel leaves the stored comment
        ' unchanged.
        dms.data("vhcCommentEdit", 6, _requestNumber, 0) = dms.data("vhcComment", 1, 0, 0)
        DialogResult = DialogResult.OK
        Close()
    End Sub
End Class
