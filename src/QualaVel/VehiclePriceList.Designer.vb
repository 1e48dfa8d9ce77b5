Partial Class VehiclePriceList
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents txtModel As DorleVo.DmsLookup
    Friend WithEvents txtEngineSize As DorleVo.DmsLookup
    Friend WithEvents txtEngineType As DorleVo.DmsLookup
    Friend WithEvents txtTransmission As DorleVo.DmsLookup
    Friend WithEvents txtBodyStyle As DorleVo.DmsLookup
    Friend WithEvents txtModelYear As DorleVo.DmsLookup
    Friend WithEvents txtDerivative As DorleVo.DmsLookup
    Friend WithEvents Button1 As DorleVo.DmsButton
    Friend WithEvents modelList As DorleVo.DmsTable
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents lblEngineSize As DorleVo.DmsLabel
    Friend WithEvents lblEngineType As DorleVo.DmsLabel
    Friend WithEvents lblTransmission As DorleVo.DmsLabel
    Friend WithEvents lblBodyStyle As DorleVo.DmsLabel
    Friend WithEvents QualaVelType1 As DorleVo.QualaVelType
    Friend WithEvents QualaVelType2 As DorleVo.QualaVelType

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VehiclePriceList))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.lblEngineSize = New DorleVo.DmsLabel()
        Me.lblEngineType = New DorleVo.DmsLabel()
        Me.lblTransmission = New DorleVo.DmsLabel()
        Me.lblBodyStyle = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.txtModel = New DorleVo.DmsLookup()
        Me.txtDerivative = New DorleVo.DmsLookup()
        Me.txtEngineSize = New DorleVo.DmsLookup()
        Me.txtEngineType = New DorleVo.DmsLookup()
        Me.txtTransmission = New DorleVo.DmsLookup()
        Me.txtBodyStyle = New DorleVo.DmsLookup()
        Me.txtModelYear = New DorleVo.DmsLookup()
        Me.Button1 = New DorleVo.DmsButton()
        Me.modelList = New DorleVo.DmsTable()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.QualaVelType1 = New DorleVo.QualaVelType()
        Me.QualaVelType2 = New DorleVo.QualaVelType()
        Me.SuspendLayout()
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Empty
        Me.Label1.Location = New System.Drawing.Point(18, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Make"
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Empty
        Me.Label2.Location = New System.Drawing.Point(18, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 24)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Model"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Empty
        Me.Label3.Location = New System.Drawing.Point(18, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 23)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Derivative"
        '
        'lblEngineSize
        '
        Me.lblEngineSize.ForeColor = System.Drawing.Color.Empty
        Me.lblEngineSize.Location = New System.Drawing.Point(18, 144)
        Me.lblEngineSize.Name = "lblEngineSize"
        Me.lblEngineSize.Size = New System.Drawing.Size(100, 23)
        Me.lblEngineSize.TabIndex = 4
        Me.lblEngineSize.Text = "Engine Size"
        '
        'lblEngineType
        '
        Me.lblEngineType.ForeColor = System.Drawing.Color.Empty
        Me.lblEngineType.Location = New System.Drawing.Point(18, 176)
        Me.lblEngineType.Name = "lblEngineType"
        Me.lblEngineType.Size = New System.Drawing.Size(100, 23)
        Me.lblEngineType.TabIndex = 5
        Me.lblEngineType.Text = "Engine Type"
        '
        'lblTransmission
        '
        Me.lblTransmission.ForeColor = System.Drawing.Color.Empty
        Me.lblTransmission.Location = New System.Drawing.Point(18, 208)
        Me.lblTransmission.Name = "lblTransmission"
        Me.lblTransmission.Size = New System.Drawing.Size(100, 23)
        Me.lblTransmission.TabIndex = 6
        Me.lblTransmission.Text = "Transmission"
        '
        'lblBodyStyle
        '
        Me.lblBodyStyle.ForeColor = System.Drawing.Color.Empty
        Me.lblBodyStyle.Location = New System.Drawing.Point(18, 240)
        Me.lblBodyStyle.Name = "lblBodyStyle"
        Me.lblBodyStyle.Size = New System.Drawing.Size(100, 23)
        Me.lblBodyStyle.TabIndex = 7
        Me.lblBodyStyle.Text = "Body Style"
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.Empty
        Me.Label8.Location = New System.Drawing.Point(18, 272)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 23)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Model Year"
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = True
        Me.DmsLookup1.Amc = 1
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsRecordName = "Vehicle"
        Me.DmsLookup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Location = New System.Drawing.Point(126, 48)
        Me.DmsLookup1.LookupAmc = "1"
        Me.DmsLookup1.LookupFileName = "MODEL.DATA"
        Me.DmsLookup1.LookupItemName = "MAKES"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(456, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 11
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Vmc = 1
        '
        'txtModel
        '
        Me.txtModel.AllowCreate = True
        Me.txtModel.Amc = 1
        Me.txtModel.DefaultValue = Nothing
        Me.txtModel.Description = Nothing
        Me.txtModel.DmsRecordName = "Vehicle"
        Me.txtModel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtModel.Location = New System.Drawing.Point(126, 80)
        Me.txtModel.LookupAmc = "1"
        Me.txtModel.LookupFileName = "MODEL.DATA"
        Me.txtModel.LookupItemName = Nothing
        Me.txtModel.Name = "txtModel"
        Me.txtModel.Size = New System.Drawing.Size(456, 24)
        Me.txtModel.Svmc = 0
        Me.txtModel.TabIndex = 12
        Me.txtModel.Value = Nothing
        Me.txtModel.Vmc = 2
        '
        'txtDerivative
        '
        Me.txtDerivative.AllowCreate = True
        Me.txtDerivative.Amc = 1
        Me.txtDerivative.DefaultValue = Nothing
        Me.txtDerivative.Description = Nothing
        Me.txtDerivative.DmsRecordName = "Vehicle"
        Me.txtDerivative.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDerivative.Location = New System.Drawing.Point(126, 112)
        Me.txtDerivative.LookupAmc = "1"
        Me.txtDerivative.LookupFileName = "MODEL.DATA"
        Me.txtDerivative.LookupItemName = Nothing
        Me.txtDerivative.Name = "txtDerivative"
        Me.txtDerivative.Size = New System.Drawing.Size(456, 24)
        Me.txtDerivative.Svmc = 0
        Me.txtDerivative.TabIndex = 13
        Me.txtDerivative.Value = Nothing
        Me.txtDerivative.Vmc = 3
        '
        'txtEngineSize
        '
        Me.txtEngineSize.AllowCreate = True
        Me.txtEngineSize.Amc = 1
        Me.txtEngineSize.DefaultValue = Nothing
        Me.txtEngineSize.Description = Nothing
        Me.txtEngineSize.DmsRecordName = "Vehicle"
        Me.txtEngineSize.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEngineSize.Location = New System.Drawing.Point(126, 144)
        Me.txtEngineSize.LookupAmc = "1"
        Me.txtEngineSize.LookupFileName = "MODEL.DATA"
        Me.txtEngineSize.LookupItemName = Nothing
        Me.txtEngineSize.Name = "txtEngineSize"
        Me.txtEngineSize.Size = New System.Drawing.Size(456, 24)
        Me.txtEngineSize.Svmc = 0
        Me.txtEngineSize.TabIndex = 14
        Me.txtEngineSize.Value = Nothing
        Me.txtEngineSize.Vmc = 4
        '
        'txtEngineType
        '
        Me.txtEngineType.AllowCreate = True
        Me.txtEngineType.Amc = 1
        Me.txtEngineType.DefaultValue = Nothing
        Me.txtEngineType.Description = Nothing
        Me.txtEngineType.DmsRecordName = "Vehicle"
        Me.txtEngineType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEngineType.Location = New System.Drawing.Point(126, 176)
        Me.txtEngineType.LookupAmc = "1"
        Me.txtEngineType.LookupFileName = "MODEL.DATA"
        Me.txtEngineType.LookupItemName = Nothing
        Me.txtEngineType.Name = "txtEngineType"
        Me.txtEngineType.Size = New System.Drawing.Size(456, 24)
        Me.txtEngineType.Svmc = 0
        Me.txtEngineType.TabIndex = 15
        Me.txtEngineType.Value = Nothing
        Me.txtEngineType.Vmc = 5
        '
        'txtTransmission
        '
        Me.txtTransmission.AllowCreate = True
        Me.txtTransmission.Amc = 1
        Me.txtTransmission.DefaultValue = Nothing
        Me.txtTransmission.Description = Nothing
        Me.txtTransmission.DmsRecordName = "Vehicle"
        Me.txtTransmission.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTransmission.Location = New System.Drawing.Point(126, 208)
        Me.txtTransmission.LookupAmc = "1"
        Me.txtTransmission.LookupFileName = "MODEL.DATA"
        Me.txtTransmission.LookupItemName = Nothing
        Me.txtTransmission.Name = "txtTransmission"
        Me.txtTransmission.Size = New System.Drawing.Size(456, 24)
        Me.txtTransmission.Svmc = 0
        Me.txtTransmission.TabIndex = 16
        Me.txtTransmission.Value = Nothing
        Me.txtTransmission.Vmc = 6
        '
        'txtBodyStyle
        '
        Me.txtBodyStyle.AllowCreate = True
        Me.txtBodyStyle.Amc = 1
        Me.txtBodyStyle.DefaultValue = Nothing
        Me.txtBodyStyle.Description = Nothing
        Me.txtBodyStyle.DmsRecordName = "Vehicle"
        Me.txtBodyStyle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBodyStyle.Location = New System.Drawing.Point(126, 240)
        Me.txtBodyStyle.LookupAmc = "1"
        Me.txtBodyStyle.LookupFileName = "MODEL.DATA"
        Me.txtBodyStyle.LookupItemName = Nothing
        Me.txtBodyStyle.Name = "txtBodyStyle"
        Me.txtBodyStyle.Size = New System.Drawing.Size(456, 24)
        Me.txtBodyStyle.Svmc = 0
        Me.txtBodyStyle.TabIndex = 17
        Me.txtBodyStyle.Value = Nothing
        Me.txtBodyStyle.Vmc = 7
        '
        'txtModelYear
        '
        Me.txtModelYear.AllowCreate = True
        Me.txtModelYear.Amc = 1
        Me.txtModelYear.DefaultValue = Nothing
        Me.txtModelYear.Description = Nothing
        Me.txtModelYear.DmsRecordName = "Vehicle"
        Me.txtModelYear.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtModelYear.Location = New System.Drawing.Point(126, 272)
        Me.txtModelYear.LookupAmc = "1"
        Me.txtModelYear.LookupFileName = "MODEL.DATA"
        Me.txtModelYear.LookupItemName = Nothing
        Me.txtModelYear.Name = "txtModelYear"
        Me.txtModelYear.Size = New System.Drawing.Size(456, 24)
        Me.txtModelYear.Svmc = 0
        Me.txtModelYear.TabIndex = 18
        Me.txtModelYear.Value = Nothing
        Me.txtModelYear.Vmc = 8
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.MediumBlue
        Me.Button1.DefaultButton = True
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.Location = New System.Drawing.Point(600, 232)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(160, 64)
        Me.Button1.TabIndex = 19
        Me.Button1.Text = "&List Price List"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'modelList
        '
        Me.modelList.AllowManualSort = True
        Me.modelList.AllowMultiSelect = False
        Me.modelList.Backcolor = System.Drawing.Color.Empty
        Me.modelList.Checked = False
        Me.modelList.Cols = 0
        Me.modelList.ColumnAutoSize = True
        Me.modelList.DmsDataControl = Nothing
        Me.modelList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.modelList.Location = New System.Drawing.Point(8, 320)
        Me.modelList.Name = "modelList"
        Me.modelList.NoRefresh = False
        Me.modelList.Size = New System.Drawing.Size(776, 216)
        Me.modelList.TabIndex = 20
        Me.modelList.TableStyle = DorleVo.DmsTable.Style.Numeric
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.Empty
        Me.Label9.Location = New System.Drawing.Point(16, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 23)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "Vehicle Type"
        '
        'QualaVelType1
        '
        Me.QualaVelType1.Amc = 1
        Me.QualaVelType1.DmsRecordName = "Vehicle"
        Me.QualaVelType1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QualaVelType1.Location = New System.Drawing.Point(608, 80)
        Me.QualaVelType1.Name = "QualaVelType1"
        Me.QualaVelType1.Size = New System.Drawing.Size(168, 24)
        Me.QualaVelType1.Svmc = 0
        Me.QualaVelType1.TabIndex = 23
        Me.QualaVelType1.Visible = False
        Me.QualaVelType1.Vmc = 9
        '
        'QualaVelType2
        '
        Me.QualaVelType2.Amc = 1
        Me.QualaVelType2.DmsRecordName = "Vehicle"
        Me.QualaVelType2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QualaVelType2.Location = New System.Drawing.Point(128, 16)
        Me.QualaVelType2.Name = "QualaVelType2"
        Me.QualaVelType2.Size = New System.Drawing.Size(192, 24)
        Me.QualaVelType2.Svmc = 0
        Me.QualaVelType2.TabIndex = 24
        Me.QualaVelType2.Vmc = 0
        '
        'VehiclePriceList
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 573)
        Me.Controls.Add(Me.QualaVelType2)
        Me.Controls.Add(Me.QualaVelType1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.modelList)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtModelYear)
        Me.Controls.Add(Me.txtBodyStyle)
        Me.Controls.Add(Me.txtTransmission)
        Me.Controls.Add(Me.txtEngineType)
        Me.Controls.Add(Me.txtEngineSize)
        Me.Controls.Add(Me.txtDerivative)
        Me.Controls.Add(Me.txtModel)
        Me.Controls.Add(Me.DmsLookup1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lblBodyStyle)
        Me.Controls.Add(Me.lblTransmission)
        Me.Controls.Add(Me.lblEngineType)
        Me.Controls.Add(Me.lblEngineSize)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "VehiclePriceList"
        Me.Text = "Vehicle"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.lblEngineSize, 0)
        Me.Controls.SetChildIndex(Me.lblEngineType, 0)
        Me.Controls.SetChildIndex(Me.lblTransmission, 0)
        Me.Controls.SetChildIndex(Me.lblBodyStyle, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup1, 0)
        Me.Controls.SetChildIndex(Me.txtModel, 0)
        Me.Controls.SetChildIndex(Me.txtDerivative, 0)
        Me.Controls.SetChildIndex(Me.txtEngineSize, 0)
        Me.Controls.SetChildIndex(Me.txtEngineType, 0)
        Me.Controls.SetChildIndex(Me.txtTransmission, 0)
        Me.Controls.SetChildIndex(Me.txtBodyStyle, 0)
        Me.Controls.SetChildIndex(Me.txtModelYear, 0)
        Me.Controls.SetChildIndex(Me.Button1, 0)
        Me.Controls.SetChildIndex(Me.modelList, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.QualaVelType1, 0)
        Me.Controls.SetChildIndex(Me.QualaVelType2, 0)
        Me.ResumeLayout(False)

    End Sub

End Class
