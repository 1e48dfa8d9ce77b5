''' <summary>
''' Dialog that shows a lead source and returns the enquiry source chosen for it. The caller sets
''' LeadSource before showing the form, the load handler displays it, and after the form closes the
''' caller reads EnqSource, which OK fills from dms.data and Cancel sets to an empty string. Closing
''' the window any other way leaves EnqSource as it was.
''' </summary>
Public Class frmPeugeotEnqSourceMappings

    ''' <summary>
    ''' Must be assigned before the form loads, because the load handler copies it into the label
    ''' only once.
    ''' </summary>
    Public LeadSource As String
    Public EnqSource As String

    Private Sub frmPeugeotEnqSourceMappings_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        '----------------------------------------------------------------------------------------------------
        'screen load event
        '----------------------------------------------------------------------------------------------------
        Try

            pnlInner.BackColor = Color.White
            pnlOuter.BackColor = Color.RoyalBlue
            lbltype.Text = LeadSource

        Catch ex As Exception
            WriteDiagnostics("frmPeugeotEnqSourceMappings_frmPeugeotEnqSourceMappings_Load - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        '----------------------------------------------------------------------------------------------------
        'OK button click event
        '----------------------------------------------------------------------------------------------------
        Try

            ' If this read throws, the catch logs the error and Close is skipped, so the dialog
            ' stays open with EnqSource unchanged.
            EnqSource = dms.data("data", 1, 0, 0)
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmPeugeotEnqSourceMappings_DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub DmsButton2_Click(sender As Object, e As EventArgs) Handles DmsButton2.Click
        '----------------------------------------------------------------------------------------------------
        'cancel button click event
        '----------------------------------------------------------------------------------------------------
        Try

            ' Clearing the value tells the caller the choice was cancelled, whereas closing the
            ' window by other means leaves the previous value, which is Nothing on a fresh form.
            EnqSource = String.Empty
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("frmPeugeotEnqSourceMappings_DmsButton2_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

End Class
