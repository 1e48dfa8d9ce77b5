' The designer half of drpModelVehicleCategory is not in the tree: the control is a plain user
' control with no child controls of its own (nothing in the part places or fills it).
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class drpModelVehicleCategory
    Inherits System.Windows.Forms.UserControl

    Private Sub InitializeComponent()
        Me.Name = "drpModelVehicleCategory"
    End Sub

End Class
