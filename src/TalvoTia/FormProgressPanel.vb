Imports System.Runtime.CompilerServices

''' <summary>
''' The "please wait" panel of a form: ShowProgressPanel puts a progress panel in the middle of the
''' form, above its other controls, and CloseProgressPanel takes it away again.
''' </summary>
Public Module FormProgressPanel

    Private Const PanelName As String = "ProgressPanel"

    <Extension()>
    Public Sub ShowProgressPanel(form As Form)
        Dim panel As Control = form.Controls(PanelName)
        If panel Is Nothing Then
            panel = New DevExpress.XtraWaitForm.ProgressPanel() With {.Name = PanelName}
            form.Controls.Add(panel)
        End If
        panel.Left = Math.Max(0, (form.ClientSize.Width - panel.Width) \ 2)
        panel.Top = Math.Max(0, (form.ClientSize.Height - panel.Height) \ 2)
        panel.Visible = True
        panel.BringToFront()
        panel.Refresh()
    End Sub

    <Extension()>
    Public Sub CloseProgressPanel(form As Form)
        Dim panel As Control = form.Controls(PanelName)
        If panel IsNot Nothing Then
            form.Controls.Remove(panel)
            panel.Dispose()
        End If
    End Sub

End Module
