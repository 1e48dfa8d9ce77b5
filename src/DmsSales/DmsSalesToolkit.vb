' Opens sales-related dialogs modally, each inside a Using block so the form is disposed as soon
' as it closes. The sales toolkit entry picks one of two form variants based on the current user's
' licence, while the other entries each show one fixed form. The class holds no resources of its
' own, so disposal only records that it has happened.
Imports DmsObjects
Imports DmsSales.frmSales360New

Public Class DmsSalesToolkit
    Implements IDisposable

    Public Sub New()

    End Sub

    Public Sub DisplayNewSalesToolkit()
        Dim currentUser As New User(False)
        ' Users licensed for "NewEnquiry" get frmSales360New, and everyone else gets frmSales360.
        If currentUser.HasLicence("NewEnquiry") Then
            Using frmNewSales360 As New frmSales360New()
                frmNewSales360.ShowDialog()
            End Using
        Else
            Using frmSales360 As New frmSales360()
                frmSales360.ShowDialog()
            End Using
        End If
    End Sub
    Public Sub DisplaySalesmanagersToolkit()
        Using frmSalesMan As New frmSalesManagersToolkit()
            frmSalesMan.ShowDialog()
        End Using
    End Sub

    Public Sub DisplayShowroomLog()
        Using frm As New frmShowroomLog()
            frm.ShowDialog()
        End Using
    End Sub
    Public Sub DisplayFcaSetup()
        Using frm As New frmFCASetup()
            frm.ShowDialog()
        End Using
    End Sub




    Private disposedValue As Boolean

    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not disposedValue Then
            If disposing Then
            End If

            ' This flag is set whether or not disposing is True, so any later Dispose call does
            ' nothing.
            disposedValue = True
        End If
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in 'Dispose(disposing As Boolean)' method
        Dispose(disposing:=True)
    End Sub
End Class
