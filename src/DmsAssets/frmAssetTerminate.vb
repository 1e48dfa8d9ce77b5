' Written here: the dialog frmDmsAssetsMaintainAsset's Terminate button opens with the asset number,
' whose own file is not in the tree. The server program WIN.ASSETS.TERMINATE is inferred from the
' form name (the code names none); its reply is read as the other asset postings read theirs
' (field 1 "0" = refused, field 2 the reason).

''' <summary>
''' Terminates the asset on the date given. The caller shows the asset again afterwards, where a
''' filled field 48 hides the Terminate button.
''' </summary>
Public Class frmAssetTerminate
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents txtDate As DorleVo.DmsTextBox
    Friend WithEvents btnTerminate As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton

    Public Sub New(ByVal AssetNo As String)
        MyBase.New()
        Me.Label1 = New DorleVo.DmsLabel
        Me.txtDate = New DorleVo.DmsTextBox
        Me.btnTerminate = New DorleVo.DmsButton
        Me.btnCancel = New DorleVo.DmsButton
        Me.SuspendLayout()
        Me.Label1.Location = New System.Drawing.Point(16, 19)
        Me.Label1.Size = New System.Drawing.Size(110, 20)
        Me.Label1.Text = "Termination Date"
        Me.txtDate.Location = New System.Drawing.Point(130, 16)
        Me.txtDate.Size = New System.Drawing.Size(88, 24)
        Me.txtDate.RecordName = "Terminate"
        Me.txtDate.Amc = 2
        Me.txtDate.Type = DorleVo.DmsTextBox.DataType.DateTime
        Me.btnTerminate.Location = New System.Drawing.Point(40, 56)
        Me.btnTerminate.Size = New System.Drawing.Size(88, 24)
        Me.btnTerminate.Text = "Terminate"
        Me.btnCancel.Location = New System.Drawing.Point(140, 56)
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.Text = "Cancel"
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.txtDate, Me.btnTerminate, Me.btnCancel})
        Me.ClientSize = New System.Drawing.Size(260, 96)
        Me.Text = "Terminate Asset"
        Me.ResumeLayout(False)
        dms.CreateRecordOnly("Terminate")
        dms.data("Terminate", 1) = AssetNo
        dms.data("Terminate", 2) = DorleVo.clsDmsData.Date
    End Sub

    Private Sub btnTerminate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTerminate.Click
        dms.data("Terminate", 3) = dmsuser.BranchNo
        dms.data("Terminate", 4) = dmsuser.StaffNo
        dms.CreateRecordOnly("Result")
        dms.record("Result") = dms.CallProg("WIN.ASSETS.TERMINATE", dms.record("Terminate"))
        If dms.data("Result", 1) = "0" Then
            DorleVo.clsDmsData.DmsMsgbox("Unable to terminate asset, " & dms.data("Result", 2), MsgBoxStyle.Exclamation, "Terminate Asset")
            Exit Sub
        End If
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

End Class
