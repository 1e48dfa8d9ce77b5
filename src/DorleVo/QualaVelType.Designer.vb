<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QualaVelType
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lkpVehicleType = New DorleVo.DmsLookup()
        Me.SuspendLayout()
        '
        'lkpVehicleType
        '
        Me.lkpVehicleType.AllowCreate = False
        Me.lkpVehicleType.Amc = 0
        Me.lkpVehicleType.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lkpVehicleType.Appearance.Options.UseFont = True
        Me.lkpVehicleType.CacheResults = True
        Me.lkpVehicleType.DefaultValue = "0"
        Me.lkpVehicleType.Description = Nothing
        Me.lkpVehicleType.DmsDataControl = Nothing
        Me.lkpVehicleType.DmsRecordName = Nothing
        Me.lkpVehicleType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lkpVehicleType.IsCompany = False
        Me.lkpVehicleType.Location = New System.Drawing.Point(0, 0)
        Me.lkpVehicleType.LookupAmc = "1"
        Me.lkpVehicleType.LookupData = ""
        Me.lkpVehicleType.LookupFileName = "DMS.TEXT"
        Me.lkpVehicleType.LookupItemName = "VEHICLE.TYPES"
        Me.lkpVehicleType.Name = "lkpVehicleType"
        Me.lkpVehicleType.Size = New System.Drawing.Size(264, 25)
        Me.lkpVehicleType.Svmc = 0
        Me.lkpVehicleType.TabIndex = 0
        Me.lkpVehicleType.Value = Nothing
        Me.lkpVehicleType.Vmc = 0
        '
        'QualaVelType
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.lkpVehicleType)
        Me.Name = "QualaVelType"
        Me.Size = New System.Drawing.Size(264, 25)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lkpVehicleType As DmsLookup
End Class
