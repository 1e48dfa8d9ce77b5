Public Class frmVehicleStatusAdvertisingVideo

    ''' <summary>
    ''' The browser's address is set at construction, before the form is shown.
    ''' </summary>
    Sub New(url As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        DmsWebBrowser1.Url = url
    End Sub
End Class
