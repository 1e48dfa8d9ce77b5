Public Class frmViewAudit : Inherits TalvoTia.frmDmsBase

    Private _FileNo As String
    Private _RecordId As String

    Public Sub New(ByVal FileNo As String, ByVal RecordId As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _FileNo = FileNo
        _RecordId = RecordId
    End Sub

    Private Sub frmViewAudit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The audit query takes the file number from attribute 1 and the record id from attribute
        ' 2 of the tmp record.
        dms.CreateRecordOnly("tmp")
        dms.set_data("tmp", 1, 0, 0, _FileNo)
        dms.set_data("tmp", 2, 0, 0, _RecordId)
        DmsReport1.PopulateCallAsync("WIN.AUDIT.VIEW", dms.get_record("tmp"), False)
    End Sub

    Private Sub DmsReport1_RowSelected(ByVal RowNo As Integer) Handles DmsReport1.RowSelected

    End Sub

End Class
