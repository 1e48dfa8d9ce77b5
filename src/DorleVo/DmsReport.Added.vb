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

    ''' <summary>
    ''' The default property given a column number: callers write report(RowNo, 2) for the third
    ''' column, with RowNo as RowClicked gives it (a data source index), which is what Item reads.
    ''' </summary>
    Default Public Property ItemSorted(ByVal RowNo As Integer, ByVal ColNo As Integer) As String
        Get
            Return Item(RowNo, ColNo)
        End Get
        Set(ByVal value As String)
            Item(RowNo, ColNo) = value
        End Set
    End Property

End Class
