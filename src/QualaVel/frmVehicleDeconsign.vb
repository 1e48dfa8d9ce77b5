Public Class frmVehicleDeconsign
    Inherits TalvoTia.frmDmsBase
    Private _StockNo As String

    Sub New(StockNo As String)

        ' This call is required by the designer.
        InitializeComponent()
        _StockNo = StockNo
        ' DmsTextBox1 names this record as its RecordName; field 1 is seeded with today's date as
        ' the default.
        dms.CreateRecordOnly("Deconsign")
        dms.data("Deconsign", 1, 0, 0) = DorleVo.clsDmsData.Date
        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub frmVehicleDeconsign_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnDeconsign_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeconsign.Click
        Try
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = _StockNo
            dms.data("tmp", 2, 0, 0) = TalvoTia.frmDmsBase.dmsuser.StaffNo
            dms.data("tmp", 3, 0, 0) = dms.data("Deconsign", 1, 0, 0)
            dms.CallProg("WIN.VEHICLES.DECONSIGN", dms.Record("tmp"))
            ' Reached only when CallProg does not throw; on failure the dialog stays open, the
            ' error goes to the diagnostics log and the user is shown a message.
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleDeconsign.btnDeconsign_Click - Error: " & ex.Message, Nothing)
            DorleVo.clsDmsData.DmsMsgbox("Unable to deconsign vehicle " & _StockNo & ": " & ex.Message, MsgBoxStyle.Critical, Me.Text)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleDeconsign.btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
