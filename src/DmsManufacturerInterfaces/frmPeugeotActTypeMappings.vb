''' <summary>
''' Displays the PActType value that the caller passes in, and hands back a result in NActType for
''' the caller to read after the form closes. The two buttons set that result and close the form.
''' Any error is logged through WriteDiagnostics and not rethrown.
''' </summary>
Public Class frmPeugeotActTypeMappings
    ''' <summary>
    ''' Set this before the form loads, because Load copies it into lbltype only once.
    ''' </summary>
    Public PActType As String
    Public NActType As String

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmPeugeotActTypeMappings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.pnlInner.BackColor = System.Drawing.Color.White
            Me.pnlOuter.BackColor = System.Drawing.Color.RoyalBlue
            lbltype.Text = PActType
        Catch ex As Exception
            WriteDiagnostics("frmPeugeotActTypeMappings_frmPeugeotActTypeMappings_Load - Error: " & ex.Message, Nothing)

        End Try


    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try
            ' If dms.data throws, Close is skipped, so the form stays open and NActType keeps its
            ' earlier value.
            NActType = dms.data("data", 1, 0, 0)
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmPeugeotActTypeMappings_DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try


    End Sub

    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click
        Try
            ' String.Empty keeps this result apart from Nothing, which NActType still holds if the
            ' form closes without either button.
            NActType = String.Empty
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmPeugeotActTypeMappings_DmsButton2_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
