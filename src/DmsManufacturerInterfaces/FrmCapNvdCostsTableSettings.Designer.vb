<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmCapNvdCostsTableSettings
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCapNvdCostsTableSettings))
        Dim DmsDataControl1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.GroupBox2 = New DorleVo.DmsGroupControl()
        Me.ChkCurrentOnly = New DevExpress.XtraEditors.CheckEdit()
        Me.RptModels = New DorleVo.DmsReport()
        Me.BtnDelete = New DorleVo.DmsButton()
        Me.BtnClose = New DorleVo.DmsButton()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LueManufacturer = New DevExpress.XtraEditors.LookUpEdit()
        Me.LueVehicleType = New DevExpress.XtraEditors.LookUpEdit()
        Me.btnAdd = New DorleVo.DmsButton()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.btnSave = New DorleVo.DmsButton()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ChkCurrentOnly.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueManufacturer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LueVehicleType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.ChkCurrentOnly)
        Me.GroupBox2.Controls.Add(Me.RptModels)
        Me.GroupBox2.Controls.Add(Me.BtnDelete)
        Me.GroupBox2.Controls.Add(Me.BtnClose)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox6)
        Me.GroupBox2.Controls.Add(Me.DmsLabel1)
        Me.GroupBox2.Controls.Add(Me.LabelControl2)
        Me.GroupBox2.Controls.Add(Me.LabelControl1)
        Me.GroupBox2.Controls.Add(Me.LueManufacturer)
        Me.GroupBox2.Controls.Add(Me.LueVehicleType)
        Me.GroupBox2.Controls.Add(Me.btnAdd)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.btnSave)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox4)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox5)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox3)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox2)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox1)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 10)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(549, 487)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.Text = "Make Setup"
        '
        'ChkCurrentOnly
        '
        Me.ChkCurrentOnly.EditValue = True
        Me.ChkCurrentOnly.Location = New System.Drawing.Point(14, 31)
        Me.ChkCurrentOnly.Name = "ChkCurrentOnly"
        Me.ChkCurrentOnly.Properties.Caption = "Current Only"
        Me.ChkCurrentOnly.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ChkCurrentOnly.Size = New System.Drawing.Size(139, 20)
        Me.ChkCurrentOnly.TabIndex = 37
        '
        'RptModels
        '
        Me.RptModels.AllowColumnMove = True
        Me.RptModels.AllowSort = True
        Me.RptModels.AllowUpdate = True
        Me.RptModels.AllowUpdateOnBlur = False
        Me.RptModels.AlternatingRows = False
        Me.RptModels.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.RptModels.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.RptModels.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RptModels.Appearance.Options.UseBorderColor = True
        Me.RptModels.Appearance.Options.UseFont = True
        Me.RptModels.AutoFilter = True
        Me.RptModels.CaptionHeight = 0
        Me.RptModels.CollapseColor = System.Drawing.Color.Empty
        Me.RptModels.ComboBoxSource = Nothing
        Me.RptModels.Cursor = System.Windows.Forms.Cursors.Default
        Me.RptModels.DataMember = ""
        Me.RptModels.DataSource = Nothing
        Me.RptModels.DataView = Nothing
        DmsDataControl1.NoEvents = False
        DmsDataControl1.OperatingSilent = False
        DmsDataControl1.SessionId = ""
        Me.RptModels.DmsDataControl = DmsDataControl1
        Me.RptModels.ExpandColor = System.Drawing.Color.Empty
        Me.RptModels.ExportInProgress = False
        Me.RptModels.FetchRowStyles = False
        Me.RptModels.FilterBar = False
        Me.RptModels.GroupBar = False
        Me.RptModels.GroupByCaption = Nothing
        Me.RptModels.GroupSummary = CType(1, DorleVo.DmsReport.GroupFooterMode)
        Me.RptModels.Heading = Nothing
        Me.RptModels.Location = New System.Drawing.Point(136, 304)
        Me.RptModels.LookupDataSource = Nothing
        Me.RptModels.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.RptModels.MarqueeStyle = Nothing
        Me.RptModels.MultiSelect = False
        Me.RptModels.Name = "RptModels"
        Me.RptModels.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.RptModels.ScrollTrack = False
        Me.RptModels.ShowSelectedCell = True
        Me.RptModels.Size = New System.Drawing.Size(339, 118)
        Me.RptModels.SourceDataView = Nothing
        Me.RptModels.TabIndex = 29
        Me.RptModels.ToolTipController = Nothing
        Me.RptModels.WrapCellPointer = False
        '
        'BtnDelete
        '
        Me.BtnDelete.DefaultButton = False
        Me.BtnDelete.Enabled = False
        Me.BtnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDelete.Location = New System.Drawing.Point(491, 333)
        Me.BtnDelete.Name = "BtnDelete"
        Me.BtnDelete.Size = New System.Drawing.Size(40, 23)
        Me.BtnDelete.TabIndex = 11
        Me.BtnDelete.Text = "Delete"
        Me.BtnDelete.UseVisualStyleBackColor = False
        '
        'BtnClose
        '
        Me.BtnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClose.DefaultButton = False
        Me.BtnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnClose.Location = New System.Drawing.Point(165, 440)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(92, 31)
        Me.BtnClose.TabIndex = 13
        Me.BtnClose.Text = "Close"
        Me.BtnClose.UseVisualStyleBackColor = False
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 10
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(136, 109)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "setting"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 3
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.NumericWD
        Me.DmsTextBox6.Vmc = 0
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(16, 109)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(79, 13)
        Me.DmsLabel1.TabIndex = 20
        Me.DmsLabel1.Text = "Cost discount %"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(16, 85)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl2.TabIndex = 19
        Me.LabelControl2.Text = "Manufacturer"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(16, 58)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(24, 13)
        Me.LabelControl1.TabIndex = 18
        Me.LabelControl1.Text = "Type"
        '
        'LueManufacturer
        '
        Me.LueManufacturer.Enabled = False
        Me.LueManufacturer.Location = New System.Drawing.Point(136, 82)
        Me.LueManufacturer.Name = "LueManufacturer"
        Me.LueManufacturer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueManufacturer.Properties.NullText = ""
        Me.LueManufacturer.Size = New System.Drawing.Size(339, 20)
        Me.LueManufacturer.TabIndex = 2
        '
        'LueVehicleType
        '
        Me.LueVehicleType.Location = New System.Drawing.Point(136, 57)
        Me.LueVehicleType.Name = "LueVehicleType"
        Me.LueVehicleType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LueVehicleType.Properties.NullText = ""
        Me.LueVehicleType.Size = New System.Drawing.Size(339, 20)
        Me.LueVehicleType.TabIndex = 1
        '
        'btnAdd
        '
        Me.btnAdd.DefaultButton = False
        Me.btnAdd.Enabled = False
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Location = New System.Drawing.Point(491, 304)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(40, 23)
        Me.btnAdd.TabIndex = 10
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(16, 304)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(91, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Per Model Discount"
        Me.Label8.TextAlign = Nothing
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.DefaultButton = False
        Me.btnSave.Enabled = False
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(299, 440)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(92, 31)
        Me.btnSave.TabIndex = 12
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 7
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(136, 267)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "setting"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 8
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.NumericWD
        Me.DmsTextBox4.Vmc = 0
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(16, 267)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(95, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Factory Discount %"
        Me.Label6.TextAlign = Nothing
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 6
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(136, 235)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "setting"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 7
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.NumericWD
        Me.DmsTextBox5.Vmc = 0
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(16, 235)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "First Service Cost"
        Me.Label7.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 5
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(136, 203)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "setting"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 6
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.NumericWD
        Me.DmsTextBox3.Vmc = 0
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(16, 203)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "PDI Cost"
        Me.Label5.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 4
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(136, 171)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "setting"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 5
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.NumericWD
        Me.DmsTextBox2.Vmc = 0
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(16, 171)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Delivery Cost"
        Me.Label4.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 3
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(136, 139)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "setting"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 4
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.NumericWD
        Me.DmsTextBox1.Vmc = 0
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(16, 139)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Delivery Sale"
        Me.Label3.TextAlign = Nothing
        '
        'FrmCapNvdCostsTableSettings
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(571, 506)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("FrmCapNvdCostsTableSettings.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "FrmCapNvdCostsTableSettings"
        Me.Text = "Cap Vehicle Costs Table Settings"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ChkCurrentOnly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueManufacturer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LueVehicleType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupBox2 As DorleVo.DmsGroupControl
    Friend WithEvents btnAdd As DorleVo.DmsButton
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LueManufacturer As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents LueVehicleType As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents BtnClose As DorleVo.DmsButton
    Friend WithEvents BtnDelete As DorleVo.DmsButton
    Friend WithEvents RptModels As DorleVo.DmsReport
    Friend WithEvents ChkCurrentOnly As DevExpress.XtraEditors.CheckEdit
End Class
