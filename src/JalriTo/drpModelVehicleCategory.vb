Imports DorleVo

Public Class drpModelVehicleCategory

    ''' <summary>
    ''' InitializeComponent must run first so the designer's controls exist.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub


End Class
