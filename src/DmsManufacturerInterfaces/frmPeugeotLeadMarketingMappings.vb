''' <summary>
''' Dialog that shows the caller-supplied LeadMarketID and sets SubSource as it closes: the first
''' button stores a value read through dms.data, and the second stores an empty string.
''' </summary>
Public Class frmPeugeotLeadMarketingMappings

    Public LeadMarketID As String
    ''' <summary>
    ''' Keeps its earlier value (Nothing unless set) if the form is closed other than by the two
    ''' buttons.
    ''' </summary>
    Public SubSource As String

    Private Sub frmPeugeotLeadMarketingMappings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            pnlInner.BackColor = Color.White
            pnlOuter.BackColor = Color.RoyalBlue
            ' Set LeadMarketID before showing the form, because Load reads it only once.
            Me.lbltype.Text = LeadMarketID

        Catch ex As Exception

            WriteDiagnostics("frmPeugeotLeadMarketingMappings_frmPeugeotLeadMarketingMappings_Load - Error: " & ex.Message, Nothing)

        End Try

    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click

        ' If dms.data throws, Me.Close is skipped, so the form stays open and SubSource is
        ' unchanged.
        Try

            SubSource = dms.data("data", 1, 0, 0)
            Me.Close()

        Catch ex As Exception

            WriteDiagnostics("frmPeugeotLeadMarketingMappings_DmsButton1_Click - Error: " & ex.Message, Nothing)

        End Try

    End Sub

    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click

        Try

            SubSource = String.Empty
            Me.Close()

        Catch ex As Exception

            WriteDiagnostics("frmPeugeotLeadMarketingMappings_DmsButton2_Click - Error: " & ex.Message, Nothing)

        End Try

    End Sub

End Class
