''' <summary>
''' Form that opens a "Fleet" record keyed by _ACMID when it loads, writes it back on Save, and
''' closes without writing on Cancel.
''' </summary>
Public Class frmMIMETOFleetNote
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Set this before the form is shown, because Load uses it as the record key.
    ''' </summary>
    Public _ACMID As String
    Private Sub frmMIMETOFleetNote_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dms.createrecord("Fleet", "CUSTOMERS.SERVICE.FOLLOW.UP", _ACMID, DorleVo.clsDmsData.ReadAction.Write)
    End Sub

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        Me.Close()
    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        ' The "Fleet" name must match the one passed to createrecord in Load.
        dms.WriteRecord("Fleet")
        Me.Close()
    End Sub
End Class
