' Members of DmsReport that callers use and the class lacked, written from those callers.
Partial Public Class DmsReport

    ''' <summary>
    ''' Hides the wait picture that ShowProgressPanel shows, as PopulateCallPhantomAsync does when it
    ''' is done; callers pair it with ShowProgressPanel around their own long loads.
    ''' </summary>
    Public Sub CloseProgressPanel()
        If pleasewait.InvokeRequired Then
            Me.pleasewait.Invoke(Sub()
                                     pleasewait.Visible = False
                                 End Sub)
        Else
            Me.pleasewait.Visible = False
        End If
    End Sub

End Class
