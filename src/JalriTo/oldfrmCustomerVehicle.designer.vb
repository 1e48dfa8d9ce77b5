<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class oldfrmCustomerVehicle
    Inherits TalvoTia.frmDmsBase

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

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents txtModel As DorleVo.DmsLookup
    Friend WithEvents txtEngineSize As DorleVo.DmsLookup
    Friend WithEvents txtEngineType As DorleVo.DmsLookup
    Friend WithEvents txtTransmission As DorleVo.DmsLookup
    Friend WithEvents txtBodyStyle As DorleVo.DmsLookup
    Friend WithEvents txtModelYear As DorleVo.DmsLookup
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents txtDerivative As DorleVo.DmsLookup
    Friend WithEvents btnHpi As DorleVo.DmsButton
    Friend WithEvents DmsAccountList1 As DorleVo.DmsAccountList

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(oldfrmCustomerVehicle))
        Me.Label1 = New DorleVo.DmsLabel
        Me.Label2 = New DorleVo.DmsLabel
        Me.Label3 = New DorleVo.DmsLabel
        Me.Label4 = New DorleVo.DmsLabel
        Me.Label5 = New DorleVo.DmsLabel
        Me.Label6 = New DorleVo.DmsLabel
        Me.Label7 = New DorleVo.DmsLabel
        Me.Label8 = New DorleVo.DmsLabel
        Me.Label9 = New DorleVo.DmsLabel
        Me.Label10 = New DorleVo.DmsLabel
        Me.DmsLookup1 = New DorleVo.DmsLookup
        Me.txtModel = New DorleVo.DmsLookup
        Me.txtDerivative = New DorleVo.DmsLookup
        Me.txtEngineSize = New DorleVo.DmsLookup
        Me.txtEngineType = New DorleVo.DmsLookup
        Me.txtTransmission = New DorleVo.DmsLookup
        Me.txtBodyStyle = New DorleVo.DmsLookup
        Me.txtModelYear = New DorleVo.DmsLookup
        Me.DmsTextBox1 = New DorleVo.DmsTextBox
        Me.btnHpi = New DorleVo.DmsButton
        Me.DmsAccountList1 = New DorleVo.DmsAccountList
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 549)
        Me.StatusBar1.Size = New System.Drawing.Size(792, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgIcons.Images.SetKeyName(0, "")
        Me.imgIcons.Images.SetKeyName(1, "")
        Me.imgIcons.Images.SetKeyName(2, "")
        Me.imgIcons.Images.SetKeyName(3, "")
        Me.imgIcons.Images.SetKeyName(4, "")
        Me.imgIcons.Images.SetKeyName(5, "")
        Me.imgIcons.Images.SetKeyName(6, "")
        Me.imgIcons.Images.SetKeyName(7, "")
        Me.imgIcons.Images.SetKeyName(8, "")
        Me.imgIcons.Images.SetKeyName(9, "")
        Me.imgIcons.Images.SetKeyName(10, "")
        Me.imgIcons.Images.SetKeyName(11, "")
        Me.imgIcons.Images.SetKeyName(12, "")
        Me.imgIcons.Images.SetKeyName(13, "")
        Me.imgIcons.Images.SetKeyName(14, "")
        Me.imgIcons.Images.SetKeyName(15, "")
        Me.imgIcons.Images.SetKeyName(16, "")
        Me.imgIcons.Images.SetKeyName(17, "")
        Me.imgIcons.Images.SetKeyName(18, "")
        Me.imgIcons.Images.SetKeyName(19, "")
        Me.imgIcons.Images.SetKeyName(20, "")
        Me.imgIcons.Images.SetKeyName(21, "")
        Me.imgIcons.Images.SetKeyName(22, "")
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(18, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Make"
        Me.Label1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(18, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Model"
        Me.Label2.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(18, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Derivative"
        Me.Label3.TextAlign = Nothing
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(18, 126)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Engine Size"
        Me.Label4.TextAlign = Nothing
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(18, 162)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(59, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Engine Type"
        Me.Label5.TextAlign = Nothing
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(18, 198)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Transmission"
        Me.Label6.TextAlign = Nothing
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(18, 234)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Body Style"
        Me.Label7.TextAlign = Nothing
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(18, 270)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Model Year"
        Me.Label8.TextAlign = Nothing
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(18, 306)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 13)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Reg No"
        Me.Label9.TextAlign = Nothing
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(18, 342)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(84, 13)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Leasing Company"
        Me.Label10.TextAlign = Nothing
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = True
        Me.DmsLookup1.Amc = 1
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsRecordName = "Vehicle"
        Me.DmsLookup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Location = New System.Drawing.Point(126, 18)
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
        Me.txtModel.Location = New System.Drawing.Point(126, 54)
        Me.txtModel.LookupAmc = "1"
        Me.txtModel.LookupFileName = "MODEL.DATA"
        Me.txtModel.LookupItemName = ""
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
        Me.txtDerivative.Location = New System.Drawing.Point(126, 90)
        Me.txtDerivative.LookupAmc = "1"
        Me.txtDerivative.LookupFileName = "MODEL.DATA"
        Me.txtDerivative.LookupItemName = ""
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
        Me.txtEngineSize.Location = New System.Drawing.Point(126, 126)
        Me.txtEngineSize.LookupAmc = "1"
        Me.txtEngineSize.LookupFileName = "MODEL.DATA"
        Me.txtEngineSize.LookupItemName = ""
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
        Me.txtEngineType.Location = New System.Drawing.Point(126, 162)
        Me.txtEngineType.LookupAmc = "1"
        Me.txtEngineType.LookupFileName = "MODEL.DATA"
        Me.txtEngineType.LookupItemName = ""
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
        Me.txtTransmission.Location = New System.Drawing.Point(126, 198)
        Me.txtTransmission.LookupAmc = "1"
        Me.txtTransmission.LookupFileName = "MODEL.DATA"
        Me.txtTransmission.LookupItemName = ""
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
        Me.txtBodyStyle.Location = New System.Drawing.Point(126, 234)
        Me.txtBodyStyle.LookupAmc = "1"
        Me.txtBodyStyle.LookupFileName = "MODEL.DATA"
        Me.txtBodyStyle.LookupItemName = ""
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
        Me.txtModelYear.Location = New System.Drawing.Point(126, 270)
        Me.txtModelYear.LookupAmc = "1"
        Me.txtModelYear.LookupFileName = "MODEL.DATA"
        Me.txtModelYear.LookupItemName = ""
        Me.txtModelYear.Name = "txtModelYear"
        Me.txtModelYear.Size = New System.Drawing.Size(456, 24)
        Me.txtModelYear.Svmc = 0
        Me.txtModelYear.TabIndex = 18
        Me.txtModelYear.Value = Nothing
        Me.txtModelYear.Vmc = 8
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 2
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(126, 306)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Vehicle"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(108, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 19
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        '
        'btnHpi
        '
        Me.btnHpi.DefaultButton = False
        Me.btnHpi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHpi.Location = New System.Drawing.Point(270, 306)
        Me.btnHpi.Name = "btnHpi"
        Me.btnHpi.Size = New System.Drawing.Size(75, 23)
        Me.btnHpi.TabIndex = 21
        Me.btnHpi.Text = "&HPI Lookup"
        Me.btnHpi.UseVisualStyleBackColor = False
        Me.btnHpi.Visible = False
        '
        'DmsAccountList1
        '
        Me.DmsAccountList1.AllCompanies = False
        Me.DmsAccountList1.Amc = 26
        Me.DmsAccountList1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAccountList1.Location = New System.Drawing.Point(126, 342)
        Me.DmsAccountList1.Name = "DmsAccountList1"
        Me.DmsAccountList1.RecordName = "Vehicle"
        Me.DmsAccountList1.Size = New System.Drawing.Size(432, 24)
        Me.DmsAccountList1.Svmc = 0
        Me.DmsAccountList1.TabIndex = 22
        Me.DmsAccountList1.Type = DorleVo.DmsAccountList.AccountType.Plate
        Me.DmsAccountList1.Vmc = 0
        '
        'oldfrmCustomerVehicle
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 573)
        Me.Controls.Add(Me.DmsAccountList1)
        Me.Controls.Add(Me.btnHpi)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.txtModelYear)
        Me.Controls.Add(Me.txtBodyStyle)
        Me.Controls.Add(Me.txtTransmission)
        Me.Controls.Add(Me.txtEngineType)
        Me.Controls.Add(Me.txtEngineSize)
        Me.Controls.Add(Me.txtDerivative)
        Me.Controls.Add(Me.txtModel)
        Me.Controls.Add(Me.DmsLookup1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "oldfrmCustomerVehicle"
        Me.Text = "Vehicle"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.Label10, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup1, 0)
        Me.Controls.SetChildIndex(Me.txtModel, 0)
        Me.Controls.SetChildIndex(Me.txtDerivative, 0)
        Me.Controls.SetChildIndex(Me.txtEngineSize, 0)
        Me.Controls.SetChildIndex(Me.txtEngineType, 0)
        Me.Controls.SetChildIndex(Me.txtTransmission, 0)
        Me.Controls.SetChildIndex(Me.txtBodyStyle, 0)
        Me.Controls.SetChildIndex(Me.txtModelYear, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.btnHpi, 0)
        Me.Controls.SetChildIndex(Me.DmsAccountList1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
