' Dialog that shows the ActivityMethod text and returns a choice through ContactType: DmsButton1
' fills it from dms.data and closes, DmsButton2 empties it and closes. The caller sets
' ActivityMethod before showing the form and reads ContactType afterwards.
Imports DorleVo
Public Class frmPeugeotContactTypeMappings
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Set this before the form loads; Load copies it into lbltype only once.
    ''' </summary>
    Public ActivityMethod As String
    Public ContactType As String

    Private Sub frmPeugeotContactTypeMappings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            pnlInner.BackColor = Color.White
            pnlOuter.BackColor = Color.RoyalBlue

            lbltype.Text = Me.ActivityMethod

        Catch ex As Exception
            WriteDiagnostics("frmPeugeotContactTypeMappings_frmPeugeotContactTypeMappings_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try

            Me.ContactType = dms.data("data", 1, 0, 0)
            Me.Close()

        Catch ex As Exception
            ' If dms.data throws, Close is skipped, so the dialog stays open and ContactType keeps
            ' its earlier value.
            WriteDiagnostics("frmPeugeotContactTypeMappings_DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click
        Try

            ' An empty ContactType is what this button leaves for the caller.
            Me.ContactType = String.Empty
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("frmPeugeotContactTypeMappings_DmsButton2_Click - Error: " & ex.Message, Nothing)
        End Try


    End Sub


End Class
