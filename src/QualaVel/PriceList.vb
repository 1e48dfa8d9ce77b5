' Opens the vehicle price list dialog on a new single-threaded-apartment thread per call and keeps
' each thread so disposal can abort them; a flag makes disposal run once.
Imports System.Threading

Public Class PriceList
    Implements IDisposable
    Private disposed As Boolean = False
    Private _threads As New Collection
    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposed Then
            If disposing Then
                Try
                    For Each thread As Thread In _threads
                        Try
                            ' Each abort failure is swallowed so the remaining threads are still
                            ' aborted.
                            thread.Abort()
                        Catch EX As Exception
                        End Try
                    Next
                    _threads = Nothing
                Catch ex As Exception
                End Try
            End If
            Me.disposed = True
        End If
    End Sub

    Public Sub MaintainPriceList()
        Dim oThread As New Thread(AddressOf IntMaintPriceList)
        _threads.Add(oThread)
        ' Apartment state must be set before Start, and Windows Forms dialogs need STA.
        oThread.SetApartmentState(ApartmentState.STA)
        oThread.Start()
    End Sub
    Private Sub IntMaintPriceList()
        Dim priceDlg As New VehiclePriceList
        ' The dialog reopens after each OK; any other result ends the loop.
        While priceDlg.ShowDialog = Windows.Forms.DialogResult.OK
            Dim modelCode = priceDlg.ModelCode
        End While
        priceDlg.Dispose()
    End Sub


End Class
