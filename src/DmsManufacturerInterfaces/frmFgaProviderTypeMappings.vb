''' <summary>
''' Shows a provider type set by the caller and leaves EnqSource set once the form closes. Clicking
''' DmsButton1 sets it to the first field of the "data" record, and clicking DmsButton2 sets it to
''' an empty string. Each handler writes any error to diagnostics instead of throwing it.
''' </summary>
Public Class frmFgaProviderTypeMappings
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Set this before the form loads, because Load copies it into lbltype.
    ''' </summary>
    Public ProviderType As String
    Public EnqSource As String

    Private Sub frmFgaProviderTypeMappings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.pnlInner.BackColor = Color.White
            Me.pnlOuter.BackColor = Color.RoyalBlue

            Me.lbltype.Text = Me.ProviderType

        Catch ex As Exception
            WriteDiagnostics("frmFgaProviderTypeMappings_frmFgaProviderTypeMappings_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Try
            ' The value is assigned before Close so the caller can read it after the form closes.
            EnqSource = dms.data("data", 1, 0, 0)

            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmFgaProviderTypeMappings_DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton2_Click(sender As Object, e As EventArgs) Handles DmsButton2.Click
        Try
            ' On this path a caller reading EnqSource after close gets an empty string.
            EnqSource = String.Empty

            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmFgaProviderTypeMappings_DmsButton2_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
