' Runs the WIN.ASSET.CHECKVRM report for regno on load and, on closing, copies the checkbox into
' discontinue for the opener to read.
Imports TalvoTia
Imports DorleVo
Public Class frmDuplicateVrms
    Inherits TalvoTia.frmDmsBase
    Public regno As String = String.Empty
    Public discontinue As Boolean = False
    Private Sub frmDuplicateVrms_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Read in Closing, so the choice is recorded however the form is closed.
        discontinue = DmsCheckBox1.Checked
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' regno must be set before the form loads; the checkbox is ticked only after the awaited
    ''' report call returns.
    ''' </summary>
    Private Async Sub frmDuplicateVrms_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        dms.CreateRecordOnly("args")
        dms.Data("args", 1, 0, 0) = regno
        dms.Data("args", 2, 0, 0) = "report"
        Await DmsReport1.PopulateCallAsync("WIN.ASSET.CHECKVRM", dms.Record("args"), False)
        DmsCheckBox1.Checked = True
    End Sub
End Class
