' A dialog shows the incoming PLostSale value in a label, and each button closes it after leaving
' its result in NLostSale for the caller.
Imports DorleVo
Imports TalvoTia
Public Class frmPeugeotLostSaleMappings
    Inherits TalvoTia.frmDmsBase

    Public PLostSale As String
    ''' <summary>
    ''' Stays Nothing if the form closes without either button; DmsButton2 sets it to an empty
    ''' string instead.
    ''' </summary>
    Public NLostSale As String

    Private Sub frmPeugeotLostSaleMappings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            pnlInner.BackColor = Color.White
            pnlOuter.BackColor = Color.RoyalBlue
            ' PLostSale must be set before the form loads, since it is copied here only once.
            lbltype.Text = PLostSale
        Catch ex As Exception
            WriteDiagnostics("frmPeugeotLostSaleMappings_frmPeugeotLostSaleMappings_Load - Error: " + ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Try
            ' If Data throws, the catch logs it and Close is skipped, so the dialog stays open.
            NLostSale = dms.Data("data", 1, 0, 0)
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmPeugeotLostSaleMappings_DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton2_Click(sender As Object, e As EventArgs) Handles DmsButton2.Click
        Try
            NLostSale = String.Empty
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmPeugeotLostSaleMappings_DmsButton2_Click - Error: " + ex.Message, Nothing)
        End Try
    End Sub

End Class
