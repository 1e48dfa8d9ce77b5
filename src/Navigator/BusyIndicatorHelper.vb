Imports System.Threading

Namespace Updater.Utils

    ''' <summary>
    ''' Waits for a task on the calling thread. When it is still running after the delay, a small
    ''' window with the caption and a moving bar is shown until it ends. An error of the task is
    ''' thrown to the caller.
    ''' </summary>
    Public NotInheritable Class BusyIndicatorHelper

        Public Shared Sub Run(task As Task, owner As Form, caption As String, delayMilliseconds As Integer)
            If Not task.Wait(Math.Max(delayMilliseconds, 0)) Then
                Using busy As New Form()
                    busy.Text = caption
                    busy.FormBorderStyle = FormBorderStyle.FixedDialog
                    busy.ControlBox = False
                    busy.ShowInTaskbar = False
                    busy.StartPosition = If(owner Is Nothing, FormStartPosition.CenterScreen, FormStartPosition.CenterParent)
                    busy.ClientSize = New Size(300, 60)
                    Dim label As New Label With {.Text = caption, .Dock = DockStyle.Top, .Height = 24}
                    Dim bar As New ProgressBar With {.Style = ProgressBarStyle.Marquee, .Dock = DockStyle.Top, .Height = 16}
                    busy.Controls.Add(bar)
                    busy.Controls.Add(label)
                    If owner Is Nothing Then busy.Show() Else busy.Show(owner)
                    While Not task.IsCompleted
                        Application.DoEvents()
                        Thread.Sleep(50)
                    End While
                    busy.Close()
                End Using
            End If
            task.Wait()
        End Sub

    End Class

End Namespace
