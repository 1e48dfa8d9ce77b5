''' <summary>
''' Sets DmsReactControl to LOCAL mode with the "workshopcontroller" routing, then refreshes it once
''' while the form is constructed.
''' </summary>
Public Class frmWorkshopControllerByJob
    Public Sub New()
        InitializeComponent()
        DmsReactControl.Mode = "LOCAL"
        DmsReactControl.Routing = "workshopcontroller"
        DmsReactControl.RefreshForm()
    End Sub

End Class
