''' <summary>
''' Opens the workshop screens as modal dialogs. Each method creates one form in a Using block,
''' blocks on ShowDialog until the user closes it, then disposes it. ShowReceptionVhc sets
''' OpenOnVhcTab first, so the reception form opens on that tab.
''' </summary>
Public Class Reception

    Public Sub New()
    End Sub

    Public Sub ShowReception()
        Using frm As New frmWorkshopReception
            frm.ShowDialog()
        End Using
    End Sub

    Public Sub ShowReceptionVhc()
        Using frm As New frmWorkshopReception
            frm.OpenOnVhcTab = True
            frm.ShowDialog()
        End Using
    End Sub

    Public Sub ShowManagersToolkit()
        Using frm As New frmManagersToolkit
            frm.ShowDialog()
        End Using
    End Sub


    Public Sub ShowWarranty()
        Using frm As New frmWarrantyLedger
            frm.ShowDialog()
        End Using
    End Sub

    Public Sub ShowParameters()
        Using frm As New frmWorkshopParameters
            frm.ShowDialog()
        End Using
    End Sub

    Public Sub ShowDigitalReception()
        Using frm As New frmServiceDigitalReception
            frm.ShowDialog()
        End Using
    End Sub

End Class
