''' <summary>
''' Dialog that hands a job request line back to its caller through jobtxt once it closes. Two
''' checkboxes act as mutually exclusive presets that overwrite the Request box with fixed wording.
''' </summary>
Public Class frmAddJobRequest
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Read by the caller after the form closes; only the two buttons set it, so it keeps its prior
    ''' value if the form closes another way.
    ''' </summary>
    Public jobtxt As String

    Private Sub chkService_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkService.CheckedChanged
        If chkService.Checked = True AndAlso chkMot.Checked = True Then
            chkMot.Checked = False
        End If
        If chkService.Checked = True Then
            ' Unchecking leaves the preset text in place.
            Request.Text = "Due for Service"
        End If
    End Sub

    Private Sub btnAddJob_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddJob.Click
        jobtxt = Request.Text
        Close()
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        ' The cancel path returns an empty string instead of the typed text.
        jobtxt = ""
        Close()
    End Sub

    ''' <summary>
    ''' The presets exclude each other; clearing the other box re-runs its handler, which then
    ''' does nothing. Checking overwrites typed text.
    ''' </summary>
    Private Sub chkMot_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkMot.CheckedChanged
        If chkMot.Checked = True AndAlso chkService.Checked = True Then
            chkService.Checked = False
        End If
        If chkMot.Checked = True Then
            Request.Text = "Due for MOT"
        End If
    End Sub
End Class
