<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVehicle
  Inherits DorleVo.frmDmsBase

  'Form overrides dispose to clean up the component list.
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    If disposing AndAlso components IsNot Nothing Then
      components.Dispose()
    End If
    MyBase.Dispose(disposing)
  End Sub

  'Required by the Windows Form Designer
  Private components As System.ComponentModel.IContainer

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVehicle))
    Me.Label1 = New DevExpress.XtraEditors.LabelControl()
    Me.Label2 = New DevExpress.XtraEditors.LabelControl()
    Me.LabelBodyStyle = New DevExpress.XtraEditors.LabelControl()
    Me.LabelTransmission = New DevExpress.XtraEditors.LabelControl()
    Me.LabelEngineType = New DevExpress.XtraEditors.LabelControl()
    Me.labelEngineSize = New DevExpress.XtraEditors.LabelControl()
    Me.Label7 = New DevExpress.XtraEditors.LabelControl()
    Me.Label8 = New DevExpress.XtraEditors.LabelControl()
    Me.btnOk = New DorleVo.DmsButton()
    Me.Button1 = New DorleVo.DmsButton()
    Me.comboMake = New DorleVo.DmsLookup()
    Me.comboModel = New DorleVo.DmsLookup()
    Me.comboDerivative = New DorleVo.DmsLookup()
    Me.comboEngineSize = New DorleVo.DmsLookup()
    Me.comboEngineType = New DorleVo.DmsLookup()
    Me.comboTransmission = New DorleVo.DmsLookup()
    Me.comboBodyStyle = New DorleVo.DmsLookup()
    Me.comboModelYear = New DorleVo.DmsLookup()
    Me.SuspendLayout()
    '
    'StatusBar1
    '
    Me.StatusBar1.Enabled = False
    Me.StatusBar1.Location = New System.Drawing.Point(0, 327)
    Me.StatusBar1.Size = New System.Drawing.Size(394, 26)
    Me.StatusBar1.Visible = False
    '
    'Label1
    '
    Me.Label1.Location = New System.Drawing.Point(8, 17)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(25, 13)
    Me.Label1.TabIndex = 0
    Me.Label1.Text = "Make"
    '
    'Label2
    '
    Me.Label2.Location = New System.Drawing.Point(8, 258)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(53, 13)
    Me.Label2.TabIndex = 1
    Me.Label2.Text = "Model Year"
    '
    'LabelBodyStyle
    '
    Me.LabelBodyStyle.Location = New System.Drawing.Point(8, 224)
    Me.LabelBodyStyle.Name = "LabelBodyStyle"
    Me.LabelBodyStyle.Size = New System.Drawing.Size(51, 13)
    Me.LabelBodyStyle.TabIndex = 2
    Me.LabelBodyStyle.Text = "Body Style"
    '
    'LabelTransmission
    '
    Me.LabelTransmission.Location = New System.Drawing.Point(8, 190)
    Me.LabelTransmission.Name = "LabelTransmission"
    Me.LabelTransmission.Size = New System.Drawing.Size(61, 13)
    Me.LabelTransmission.TabIndex = 3
    Me.LabelTransmission.Text = "Transmission"
    '
    'LabelEngineType
    '
    Me.LabelEngineType.Location = New System.Drawing.Point(8, 155)
    Me.LabelEngineType.Name = "LabelEngineType"
    Me.LabelEngineType.Size = New System.Drawing.Size(59, 13)
    Me.LabelEngineType.TabIndex = 4
    Me.LabelEngineType.Text = "Engine Type"
    '
    'labelEngineSize
    '
    Me.labelEngineSize.Location = New System.Drawing.Point(8, 121)
    Me.labelEngineSize.Name = "labelEngineSize"
    Me.labelEngineSize.Size = New System.Drawing.Size(54, 13)
    Me.labelEngineSize.TabIndex = 5
    Me.labelEngineSize.Text = "Engine Size"
    '
    'Label7
    '
    Me.Label7.Location = New System.Drawing.Point(8, 86)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(49, 13)
    Me.Label7.TabIndex = 6
    Me.Label7.Text = "Derivative"
    '
    'Label8
    '
    Me.Label8.Location = New System.Drawing.Point(8, 52)
    Me.Label8.Name = "Label8"
    Me.Label8.Size = New System.Drawing.Size(28, 13)
    Me.Label8.TabIndex = 7
    Me.Label8.Text = "Model"
    '
    'btnOk
    '
    Me.btnOk.Appearance.ForeColor = System.Drawing.Color.White
    Me.btnOk.Appearance.Options.UseForeColor = True
    Me.btnOk.DefaultButton = True
    Me.btnOk.DmsDataControl = Nothing
    Me.btnOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnOk.Location = New System.Drawing.Point(112, 293)
    Me.btnOk.Name = "btnOk"
    Me.btnOk.Size = New System.Drawing.Size(75, 25)
    Me.btnOk.TabIndex = 9
    Me.btnOk.Text = "&Ok"
    Me.btnOk.UseVisualStyleBackColor = False
    '
    'Button1
    '
    Me.Button1.Appearance.ForeColor = System.Drawing.Color.White
    Me.Button1.Appearance.Options.UseForeColor = True
    Me.Button1.DefaultButton = False
    Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.Button1.DmsDataControl = Nothing
    Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Button1.Location = New System.Drawing.Point(200, 293)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(75, 25)
    Me.Button1.TabIndex = 24
    Me.Button1.Text = "&Cancel"
    Me.Button1.UseVisualStyleBackColor = False
    '
    'comboMake
    '
    Me.comboMake.AllowCreate = True
    Me.comboMake.Amc = 1
    Me.comboMake.DefaultValue = Nothing
    Me.comboMake.Description = Nothing
    Me.comboMake.DmsDataControl = Nothing
    Me.comboMake.DmsRecordName = "tmpModel2"
    Me.comboMake.IsCompany = False
    Me.comboMake.Location = New System.Drawing.Point(112, 17)
    Me.comboMake.LookupAmc = "1"
    Me.comboMake.LookupFileName = "MODEL.DATA"
    Me.comboMake.LookupItemName = "MAKES"
    Me.comboMake.Name = "comboMake"
    Me.comboMake.Size = New System.Drawing.Size(264, 26)
    Me.comboMake.Svmc = 0
    Me.comboMake.TabIndex = 25
    Me.comboMake.Value = Nothing
    Me.comboMake.Vmc = 1
    '
    'comboModel
    '
    Me.comboModel.AllowCreate = True
    Me.comboModel.Amc = 1
    Me.comboModel.DefaultValue = Nothing
    Me.comboModel.Description = Nothing
    Me.comboModel.DmsDataControl = Nothing
    Me.comboModel.DmsRecordName = "tmpModel2"
    Me.comboModel.IsCompany = False
    Me.comboModel.Location = New System.Drawing.Point(112, 52)
    Me.comboModel.LookupAmc = "1"
    Me.comboModel.LookupFileName = "MODEL.DATA"
    Me.comboModel.LookupItemName = ""
    Me.comboModel.Name = "comboModel"
    Me.comboModel.Size = New System.Drawing.Size(264, 26)
    Me.comboModel.Svmc = 0
    Me.comboModel.TabIndex = 26
    Me.comboModel.Value = Nothing
    Me.comboModel.Vmc = 2
    '
    'comboDerivative
    '
    Me.comboDerivative.AllowCreate = True
    Me.comboDerivative.Amc = 1
    Me.comboDerivative.DefaultValue = Nothing
    Me.comboDerivative.Description = Nothing
    Me.comboDerivative.DmsDataControl = Nothing
    Me.comboDerivative.DmsRecordName = "tmpModel2"
    Me.comboDerivative.IsCompany = False
    Me.comboDerivative.Location = New System.Drawing.Point(112, 86)
    Me.comboDerivative.LookupAmc = "1"
    Me.comboDerivative.LookupFileName = "MODEL.DATA"
    Me.comboDerivative.LookupItemName = ""
    Me.comboDerivative.Name = "comboDerivative"
    Me.comboDerivative.Size = New System.Drawing.Size(264, 26)
    Me.comboDerivative.Svmc = 0
    Me.comboDerivative.TabIndex = 27
    Me.comboDerivative.Value = Nothing
    Me.comboDerivative.Vmc = 3
    '
    'comboEngineSize
    '
    Me.comboEngineSize.AllowCreate = True
    Me.comboEngineSize.Amc = 1
    Me.comboEngineSize.DefaultValue = Nothing
    Me.comboEngineSize.Description = Nothing
    Me.comboEngineSize.DmsDataControl = Nothing
    Me.comboEngineSize.DmsRecordName = "tmpModel2"
    Me.comboEngineSize.IsCompany = False
    Me.comboEngineSize.Location = New System.Drawing.Point(112, 121)
    Me.comboEngineSize.LookupAmc = "1"
    Me.comboEngineSize.LookupFileName = "MODEL.DATA"
    Me.comboEngineSize.LookupItemName = ""
    Me.comboEngineSize.Name = "comboEngineSize"
    Me.comboEngineSize.Size = New System.Drawing.Size(264, 25)
    Me.comboEngineSize.Svmc = 0
    Me.comboEngineSize.TabIndex = 28
    Me.comboEngineSize.Value = Nothing
    Me.comboEngineSize.Vmc = 4
    '
    'comboEngineType
    '
    Me.comboEngineType.AllowCreate = True
    Me.comboEngineType.Amc = 1
    Me.comboEngineType.DefaultValue = Nothing
    Me.comboEngineType.Description = Nothing
    Me.comboEngineType.DmsDataControl = Nothing
    Me.comboEngineType.DmsRecordName = "tmpModel2"
    Me.comboEngineType.IsCompany = False
    Me.comboEngineType.Location = New System.Drawing.Point(112, 155)
    Me.comboEngineType.LookupAmc = "1"
    Me.comboEngineType.LookupFileName = "MODEL.DATA"
    Me.comboEngineType.LookupItemName = ""
    Me.comboEngineType.Name = "comboEngineType"
    Me.comboEngineType.Size = New System.Drawing.Size(264, 26)
    Me.comboEngineType.Svmc = 0
    Me.comboEngineType.TabIndex = 29
    Me.comboEngineType.Value = Nothing
    Me.comboEngineType.Vmc = 5
    '
    'comboTransmission
    '
    Me.comboTransmission.AllowCreate = True
    Me.comboTransmission.Amc = 1
    Me.comboTransmission.DefaultValue = Nothing
    Me.comboTransmission.Description = Nothing
    Me.comboTransmission.DmsDataControl = Nothing
    Me.comboTransmission.DmsRecordName = "tmpModel2"
    Me.comboTransmission.IsCompany = False
    Me.comboTransmission.Location = New System.Drawing.Point(112, 190)
    Me.comboTransmission.LookupAmc = "1"
    Me.comboTransmission.LookupFileName = "MODEL.DATA"
    Me.comboTransmission.LookupItemName = ""
    Me.comboTransmission.Name = "comboTransmission"
    Me.comboTransmission.Size = New System.Drawing.Size(264, 25)
    Me.comboTransmission.Svmc = 0
    Me.comboTransmission.TabIndex = 30
    Me.comboTransmission.Value = Nothing
    Me.comboTransmission.Vmc = 6
    '
    'comboBodyStyle
    '
    Me.comboBodyStyle.AllowCreate = True
    Me.comboBodyStyle.Amc = 1
    Me.comboBodyStyle.DefaultValue = Nothing
    Me.comboBodyStyle.Description = Nothing
    Me.comboBodyStyle.DmsDataControl = Nothing
    Me.comboBodyStyle.DmsRecordName = "tmpModel2"
    Me.comboBodyStyle.IsCompany = False
    Me.comboBodyStyle.Location = New System.Drawing.Point(112, 224)
    Me.comboBodyStyle.LookupAmc = "1"
    Me.comboBodyStyle.LookupFileName = "MODEL.DATA"
    Me.comboBodyStyle.LookupItemName = ""
    Me.comboBodyStyle.Name = "comboBodyStyle"
    Me.comboBodyStyle.Size = New System.Drawing.Size(264, 26)
    Me.comboBodyStyle.Svmc = 0
    Me.comboBodyStyle.TabIndex = 31
    Me.comboBodyStyle.Value = Nothing
    Me.comboBodyStyle.Vmc = 7
    '
    'comboModelYear
    '
    Me.comboModelYear.AllowCreate = True
    Me.comboModelYear.Amc = 1
    Me.comboModelYear.DefaultValue = Nothing
    Me.comboModelYear.Description = Nothing
    Me.comboModelYear.DmsDataControl = Nothing
    Me.comboModelYear.DmsRecordName = "tmpModel2"
    Me.comboModelYear.IsCompany = False
    Me.comboModelYear.Location = New System.Drawing.Point(112, 258)
    Me.comboModelYear.LookupAmc = "1"
    Me.comboModelYear.LookupFileName = "MODEL.DATA"
    Me.comboModelYear.LookupItemName = ""
    Me.comboModelYear.Name = "comboModelYear"
    Me.comboModelYear.Size = New System.Drawing.Size(264, 26)
    Me.comboModelYear.Svmc = 0
    Me.comboModelYear.TabIndex = 32
    Me.comboModelYear.Value = Nothing
    Me.comboModelYear.Vmc = 8
    '
    'frmVehicle
    '
    Me.AcceptButton = Me.btnOk
    Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
    Me.CancelButton = Me.Button1
    Me.ClientSize = New System.Drawing.Size(394, 353)
    Me.ControlBox = False
    Me.Controls.Add(Me.comboModelYear)
    Me.Controls.Add(Me.comboBodyStyle)
    Me.Controls.Add(Me.comboTransmission)
    Me.Controls.Add(Me.comboEngineType)
    Me.Controls.Add(Me.comboEngineSize)
    Me.Controls.Add(Me.comboDerivative)
    Me.Controls.Add(Me.comboModel)
    Me.Controls.Add(Me.comboMake)
    Me.Controls.Add(Me.Button1)
    Me.Controls.Add(Me.btnOk)
    Me.Controls.Add(Me.Label8)
    Me.Controls.Add(Me.Label7)
    Me.Controls.Add(Me.labelEngineSize)
    Me.Controls.Add(Me.LabelEngineType)
    Me.Controls.Add(Me.LabelTransmission)
    Me.Controls.Add(Me.LabelBodyStyle)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.Label1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.IconOptions.Icon = CType(resources.GetObject("frmVehicle.IconOptions.Icon"), System.Drawing.Icon)
    Me.Name = "frmVehicle"
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
    Me.Text = "Vehicle"
    Me.Controls.SetChildIndex(Me.Label1, 0)
    Me.Controls.SetChildIndex(Me.Label2, 0)
    Me.Controls.SetChildIndex(Me.LabelBodyStyle, 0)
    Me.Controls.SetChildIndex(Me.LabelTransmission, 0)
    Me.Controls.SetChildIndex(Me.LabelEngineType, 0)
    Me.Controls.SetChildIndex(Me.labelEngineSize, 0)
    Me.Controls.SetChildIndex(Me.Label7, 0)
    Me.Controls.SetChildIndex(Me.Label8, 0)
    Me.Controls.SetChildIndex(Me.btnOk, 0)
    Me.Controls.SetChildIndex(Me.Button1, 0)
    Me.Controls.SetChildIndex(Me.comboMake, 0)
    Me.Controls.SetChildIndex(Me.StatusBar1, 0)
    Me.Controls.SetChildIndex(Me.comboModel, 0)
    Me.Controls.SetChildIndex(Me.comboDerivative, 0)
    Me.Controls.SetChildIndex(Me.comboEngineSize, 0)
    Me.Controls.SetChildIndex(Me.comboEngineType, 0)
    Me.Controls.SetChildIndex(Me.comboTransmission, 0)
    Me.Controls.SetChildIndex(Me.comboBodyStyle, 0)
    Me.Controls.SetChildIndex(Me.comboModelYear, 0)
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub

  Friend WithEvents Label1 As DevExpress.XtraEditors.LabelControl
  Friend WithEvents Label2 As DevExpress.XtraEditors.LabelControl
  Friend WithEvents Label7 As DevExpress.XtraEditors.LabelControl
  Friend WithEvents Label8 As DevExpress.XtraEditors.LabelControl
  Friend WithEvents btnOk As DorleVo.DmsButton
  Friend WithEvents Button1 As DorleVo.DmsButton
  Friend WithEvents comboMake As DorleVo.DmsLookup
  Friend WithEvents comboModel As DorleVo.DmsLookup
  Friend WithEvents comboDerivative As DorleVo.DmsLookup
  Friend WithEvents comboEngineSize As DorleVo.DmsLookup
  Friend WithEvents comboEngineType As DorleVo.DmsLookup
  Friend WithEvents comboTransmission As DorleVo.DmsLookup
  Friend WithEvents comboBodyStyle As DorleVo.DmsLookup
  Friend WithEvents comboModelYear As DorleVo.DmsLookup
  Friend WithEvents LabelBodyStyle As DevExpress.XtraEditors.LabelControl
  Friend WithEvents LabelTransmission As DevExpress.XtraEditors.LabelControl
  Friend WithEvents LabelEngineType As DevExpress.XtraEditors.LabelControl
  Friend WithEvents labelEngineSize As DevExpress.XtraEditors.LabelControl
End Class
