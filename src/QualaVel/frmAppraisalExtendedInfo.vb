''' <summary>
''' Shows appraisal details: on load, the label gets HeaderData and, when DisplayData has any items,
''' the text box shows element 6 labelled as the make. DisplayData must be set before the form
''' loads. If it is Nothing, or has fewer than seven items, the resulting error is caught and
''' written to diagnostics.
''' </summary>
Public Class frmAppraisalExtendedInfo
    Public DisplayData() As String
    Public HeaderData As String = String.Empty

    Private Sub frmAppraisalExtendedInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.lblHead.Text = Me.HeaderData

            If Me.DisplayData.Length > 0 Then
                Me.ShowData()
            End If
        Catch exc As Exception
            Me.WriteDiagnostics("QualaVel.frmAppraisalExtendedInfo.Load() - Error: " & exc.Message, Nothing)
        End Try
    End Sub

    Private Sub ShowData()
        Try
            Dim builder As New System.Text.StringBuilder

            builder.Append("Make        :" & DisplayData(6))
            Me.TextBox1.Text = builder.ToString
        Catch exc As Exception
            Me.WriteDiagnostics("QualaVel.frmAppraisalExtendedInfo.ShowData() - Error: " & exc.Message, Nothing)
        End Try
    End Sub
End Class
