<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCodeweaver
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCodeweaver))
        Me.DmsTextBox37 = New DorleVo.DmsTextBox()
        Me.DmsLabel11 = New DorleVo.DmsLabel()
        Me.DmsTextBox39 = New DorleVo.DmsTextBox()
        Me.DmsTextBox40 = New DorleVo.DmsTextBox()
        Me.DmsTextBox41 = New DorleVo.DmsTextBox()
        Me.DmsLabel13 = New DorleVo.DmsLabel()
        Me.DmsLabel14 = New DorleVo.DmsLabel()
        Me.DmsLabel15 = New DorleVo.DmsLabel()
        Me.DmsTextBox30 = New DorleVo.DmsTextBox()
        Me.DmsTextBox33 = New DorleVo.DmsTextBox()
        Me.DmsLabel4 = New DorleVo.DmsLabel()
        Me.DmsLabel7 = New DorleVo.DmsLabel()
        Me.DmsTextBox34 = New DorleVo.DmsTextBox()
        Me.DmsTextBox35 = New DorleVo.DmsTextBox()
        Me.DmsTextBox36 = New DorleVo.DmsTextBox()
        Me.DmsLabel8 = New DorleVo.DmsLabel()
        Me.DmsLabel9 = New DorleVo.DmsLabel()
        Me.DmsLabel10 = New DorleVo.DmsLabel()
        Me.DmsTextBox31 = New DorleVo.DmsTextBox()
        Me.DmsTextBox32 = New DorleVo.DmsTextBox()
        Me.DmsLabel5 = New DorleVo.DmsLabel()
        Me.DmsLabel6 = New DorleVo.DmsLabel()
        Me.DmsTextBox29 = New DorleVo.DmsTextBox()
        Me.DmsTextBox28 = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.DmsWebBrowser1 = New DorleVo.dmsWebBrowser()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox3 = New DorleVo.DmsCheckBox()
        Me.consentCheckbox = New DorleVo.DmsCheckBox()
        Me.GalleryDropDown1 = New DevExpress.XtraBars.Ribbon.GalleryDropDown(Me.components)
        Me.DmsLabel12 = New DorleVo.DmsLabel()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsLabel16 = New DorleVo.DmsLabel()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.consentCheckbox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GalleryDropDown1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'DmsTextBox37
        '
        Me.DmsTextBox37.Amc = 118
        Me.DmsTextBox37.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox37.Appearance.Options.UseFont = True
        Me.DmsTextBox37.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox37.DmsDataControl = Nothing
        Me.DmsTextBox37.Enabled = False
        Me.DmsTextBox37.IsModified = False
        Me.DmsTextBox37.IsSage = False
        Me.DmsTextBox37.Location = New System.Drawing.Point(621, 531)
        Me.DmsTextBox37.MultiLine = False
        Me.DmsTextBox37.MultiLineSeperator = "ü"
        Me.DmsTextBox37.Name = "DmsTextBox37"
        Me.DmsTextBox37.Password = False
        Me.DmsTextBox37.RecordName = "Enquiry"
        Me.DmsTextBox37.SelectionStart = 0
        Me.DmsTextBox37.Size = New System.Drawing.Size(133, 27)
        Me.DmsTextBox37.Svmc = 1
        Me.DmsTextBox37.TabIndex = 197
        Me.DmsTextBox37.Type = DorleVo.DmsTextBox.DataType.IntType
        Me.DmsTextBox37.Vmc = 12
        '
        'DmsLabel11
        '
        Me.DmsLabel11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel11.ImageAlign = Nothing
        Me.DmsLabel11.Location = New System.Drawing.Point(524, 531)
        Me.DmsLabel11.Name = "DmsLabel11"
        Me.DmsLabel11.Size = New System.Drawing.Size(50, 13)
        Me.DmsLabel11.TabIndex = 196
        Me.DmsLabel11.Text = "Admin Fee"
        Me.DmsLabel11.TextAlign = "MiddleLeft"
        '
        'DmsTextBox39
        '
        Me.DmsTextBox39.Amc = 118
        Me.DmsTextBox39.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox39.Appearance.Options.UseFont = True
        Me.DmsTextBox39.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox39.DmsDataControl = Nothing
        Me.DmsTextBox39.Enabled = False
        Me.DmsTextBox39.IsModified = False
        Me.DmsTextBox39.IsSage = False
        Me.DmsTextBox39.Location = New System.Drawing.Point(621, 167)
        Me.DmsTextBox39.MultiLine = False
        Me.DmsTextBox39.MultiLineSeperator = "ü"
        Me.DmsTextBox39.Name = "DmsTextBox39"
        Me.DmsTextBox39.Password = False
        Me.DmsTextBox39.RecordName = "Enquiry"
        Me.DmsTextBox39.SelectionStart = 0
        Me.DmsTextBox39.Size = New System.Drawing.Size(133, 27)
        Me.DmsTextBox39.Svmc = 1
        Me.DmsTextBox39.TabIndex = 195
        Me.DmsTextBox39.Type = DorleVo.DmsTextBox.DataType.IntType
        Me.DmsTextBox39.Vmc = 11
        '
        'DmsTextBox40
        '
        Me.DmsTextBox40.Amc = 118
        Me.DmsTextBox40.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox40.Appearance.Options.UseFont = True
        Me.DmsTextBox40.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox40.DmsDataControl = Nothing
        Me.DmsTextBox40.Enabled = False
        Me.DmsTextBox40.IsModified = False
        Me.DmsTextBox40.IsSage = False
        Me.DmsTextBox40.Location = New System.Drawing.Point(621, 299)
        Me.DmsTextBox40.MultiLine = False
        Me.DmsTextBox40.MultiLineSeperator = "ü"
        Me.DmsTextBox40.Name = "DmsTextBox40"
        Me.DmsTextBox40.Password = False
        Me.DmsTextBox40.RecordName = "Enquiry"
        Me.DmsTextBox40.SelectionStart = 0
        Me.DmsTextBox40.Size = New System.Drawing.Size(133, 27)
        Me.DmsTextBox40.Svmc = 1
        Me.DmsTextBox40.TabIndex = 194
        Me.DmsTextBox40.Type = DorleVo.DmsTextBox.DataType.StringType
        Me.DmsTextBox40.Vmc = 20
        '
        'DmsTextBox41
        '
        Me.DmsTextBox41.Amc = 118
        Me.DmsTextBox41.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox41.Appearance.Options.UseFont = True
        Me.DmsTextBox41.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox41.DmsDataControl = Nothing
        Me.DmsTextBox41.Enabled = False
        Me.DmsTextBox41.IsModified = False
        Me.DmsTextBox41.IsSage = False
        Me.DmsTextBox41.Location = New System.Drawing.Point(621, 399)
        Me.DmsTextBox41.MultiLine = False
        Me.DmsTextBox41.MultiLineSeperator = "ü"
        Me.DmsTextBox41.Name = "DmsTextBox41"
        Me.DmsTextBox41.Password = False
        Me.DmsTextBox41.RecordName = "Enquiry"
        Me.DmsTextBox41.SelectionStart = 0
        Me.DmsTextBox41.Size = New System.Drawing.Size(133, 27)
        Me.DmsTextBox41.Svmc = 1
        Me.DmsTextBox41.TabIndex = 193
        Me.DmsTextBox41.Type = DorleVo.DmsTextBox.DataType.StringType
        Me.DmsTextBox41.Vmc = 10
        '
        'DmsLabel13
        '
        Me.DmsLabel13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.DmsLabel13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel13.ImageAlign = Nothing
        Me.DmsLabel13.Location = New System.Drawing.Point(524, 168)
        Me.DmsLabel13.Name = "DmsLabel13"
        Me.DmsLabel13.Size = New System.Drawing.Size(80, 26)
        Me.DmsLabel13.TabIndex = 192
        Me.DmsLabel13.Text = "Final Payment Price"
        Me.DmsLabel13.TextAlign = "MiddleRight"
        '
        'DmsLabel14
        '
        Me.DmsLabel14.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.DmsLabel14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel14.ImageAlign = Nothing
        Me.DmsLabel14.Location = New System.Drawing.Point(524, 299)
        Me.DmsLabel14.Name = "DmsLabel14"
        Me.DmsLabel14.Size = New System.Drawing.Size(102, 26)
        Me.DmsLabel14.TabIndex = 190
        Me.DmsLabel14.Text = "Total Intereset Payable"
        Me.DmsLabel14.TextAlign = "MiddleLeft"
        '
        'DmsLabel15
        '
        Me.DmsLabel15.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsLabel15.Appearance.Options.UseBackColor = True
        Me.DmsLabel15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.DmsLabel15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel15.ImageAlign = Nothing
        Me.DmsLabel15.Location = New System.Drawing.Point(525, 400)
        Me.DmsLabel15.Name = "DmsLabel15"
        Me.DmsLabel15.Size = New System.Drawing.Size(74, 26)
        Me.DmsLabel15.TabIndex = 191
        Me.DmsLabel15.Text = "Fixed Interest Rate"
        Me.DmsLabel15.TextAlign = "MiddleLeft"
        '
        'DmsTextBox30
        '
        Me.DmsTextBox30.Amc = 118
        Me.DmsTextBox30.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox30.Appearance.Options.UseFont = True
        Me.DmsTextBox30.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox30.DmsDataControl = Nothing
        Me.DmsTextBox30.Enabled = False
        Me.DmsTextBox30.IsModified = False
        Me.DmsTextBox30.IsSage = False
        Me.DmsTextBox30.Location = New System.Drawing.Point(621, 332)
        Me.DmsTextBox30.MultiLine = False
        Me.DmsTextBox30.MultiLineSeperator = "ü"
        Me.DmsTextBox30.Name = "DmsTextBox30"
        Me.DmsTextBox30.Password = False
        Me.DmsTextBox30.RecordName = "Enquiry"
        Me.DmsTextBox30.SelectionStart = 0
        Me.DmsTextBox30.Size = New System.Drawing.Size(133, 27)
        Me.DmsTextBox30.Svmc = 1
        Me.DmsTextBox30.TabIndex = 189
        Me.DmsTextBox30.Type = DorleVo.DmsTextBox.DataType.IntType
        Me.DmsTextBox30.Vmc = 8
        '
        'DmsTextBox33
        '
        Me.DmsTextBox33.Amc = 118
        Me.DmsTextBox33.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox33.Appearance.Options.UseFont = True
        Me.DmsTextBox33.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox33.DmsDataControl = Nothing
        Me.DmsTextBox33.Enabled = False
        Me.DmsTextBox33.IsModified = False
        Me.DmsTextBox33.IsSage = False
        Me.DmsTextBox33.Location = New System.Drawing.Point(621, 366)
        Me.DmsTextBox33.MultiLine = False
        Me.DmsTextBox33.MultiLineSeperator = "ü"
        Me.DmsTextBox33.Name = "DmsTextBox33"
        Me.DmsTextBox33.Password = False
        Me.DmsTextBox33.RecordName = "Enquiry"
        Me.DmsTextBox33.SelectionStart = 0
        Me.DmsTextBox33.Size = New System.Drawing.Size(133, 27)
        Me.DmsTextBox33.Svmc = 1
        Me.DmsTextBox33.TabIndex = 188
        Me.DmsTextBox33.Type = DorleVo.DmsTextBox.DataType.StringType
        Me.DmsTextBox33.Vmc = 9
        '
        'DmsLabel4
        '
        Me.DmsLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel4.ImageAlign = Nothing
        Me.DmsLabel4.Location = New System.Drawing.Point(524, 332)
        Me.DmsLabel4.Name = "DmsLabel4"
        Me.DmsLabel4.Size = New System.Drawing.Size(65, 13)
        Me.DmsLabel4.TabIndex = 186
        Me.DmsLabel4.Text = "Total Payable"
        Me.DmsLabel4.TextAlign = "MiddleLeft"
        '
        'DmsLabel7
        '
        Me.DmsLabel7.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsLabel7.Appearance.Options.UseBackColor = True
        Me.DmsLabel7.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.DmsLabel7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel7.ImageAlign = Nothing
        Me.DmsLabel7.Location = New System.Drawing.Point(525, 365)
        Me.DmsLabel7.Name = "DmsLabel7"
        Me.DmsLabel7.Size = New System.Drawing.Size(76, 26)
        Me.DmsLabel7.TabIndex = 187
        Me.DmsLabel7.Text = "Representative Apr"
        Me.DmsLabel7.TextAlign = "MiddleLeft"
        '
        'DmsTextBox34
        '
        Me.DmsTextBox34.Amc = 118
        Me.DmsTextBox34.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox34.Appearance.Options.UseFont = True
        Me.DmsTextBox34.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox34.DmsDataControl = Nothing
        Me.DmsTextBox34.Enabled = False
        Me.DmsTextBox34.IsModified = False
        Me.DmsTextBox34.IsSage = False
        Me.DmsTextBox34.Location = New System.Drawing.Point(621, 266)
        Me.DmsTextBox34.MultiLine = False
        Me.DmsTextBox34.MultiLineSeperator = "ü"
        Me.DmsTextBox34.Name = "DmsTextBox34"
        Me.DmsTextBox34.Password = False
        Me.DmsTextBox34.RecordName = "Enquiry"
        Me.DmsTextBox34.SelectionStart = 0
        Me.DmsTextBox34.Size = New System.Drawing.Size(133, 27)
        Me.DmsTextBox34.Svmc = 1
        Me.DmsTextBox34.TabIndex = 185
        Me.DmsTextBox34.Type = DorleVo.DmsTextBox.DataType.IntType
        Me.DmsTextBox34.Vmc = 7
        '
        'DmsTextBox35
        '
        Me.DmsTextBox35.Amc = 118
        Me.DmsTextBox35.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox35.Appearance.Options.UseFont = True
        Me.DmsTextBox35.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox35.DmsDataControl = Nothing
        Me.DmsTextBox35.Enabled = False
        Me.DmsTextBox35.IsModified = False
        Me.DmsTextBox35.IsSage = False
        Me.DmsTextBox35.Location = New System.Drawing.Point(621, 68)
        Me.DmsTextBox35.MultiLine = False
        Me.DmsTextBox35.MultiLineSeperator = "ü"
        Me.DmsTextBox35.Name = "DmsTextBox35"
        Me.DmsTextBox35.Password = False
        Me.DmsTextBox35.RecordName = "Enquiry"
        Me.DmsTextBox35.SelectionStart = 0
        Me.DmsTextBox35.Size = New System.Drawing.Size(133, 27)
        Me.DmsTextBox35.Svmc = 1
        Me.DmsTextBox35.TabIndex = 184
        Me.DmsTextBox35.Type = DorleVo.DmsTextBox.DataType.StringType
        Me.DmsTextBox35.Vmc = 5
        '
        'DmsTextBox36
        '
        Me.DmsTextBox36.Amc = 118
        Me.DmsTextBox36.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox36.Appearance.Options.UseFont = True
        Me.DmsTextBox36.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox36.DmsDataControl = Nothing
        Me.DmsTextBox36.Enabled = False
        Me.DmsTextBox36.IsModified = False
        Me.DmsTextBox36.IsSage = False
        Me.DmsTextBox36.Location = New System.Drawing.Point(621, 233)
        Me.DmsTextBox36.MultiLine = False
        Me.DmsTextBox36.MultiLineSeperator = "ü"
        Me.DmsTextBox36.Name = "DmsTextBox36"
        Me.DmsTextBox36.Password = False
        Me.DmsTextBox36.RecordName = "Enquiry"
        Me.DmsTextBox36.SelectionStart = 0
        Me.DmsTextBox36.Size = New System.Drawing.Size(133, 27)
        Me.DmsTextBox36.Svmc = 1
        Me.DmsTextBox36.TabIndex = 183
        Me.DmsTextBox36.Type = DorleVo.DmsTextBox.DataType.IntType
        Me.DmsTextBox36.Vmc = 6
        '
        'DmsLabel8
        '
        Me.DmsLabel8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel8.ImageAlign = Nothing
        Me.DmsLabel8.Location = New System.Drawing.Point(524, 266)
        Me.DmsLabel8.Name = "DmsLabel8"
        Me.DmsLabel8.Size = New System.Drawing.Size(56, 13)
        Me.DmsLabel8.TabIndex = 182
        Me.DmsLabel8.Text = "Total Credit"
        Me.DmsLabel8.TextAlign = "MiddleRight"
        '
        'DmsLabel9
        '
        Me.DmsLabel9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel9.ImageAlign = Nothing
        Me.DmsLabel9.Location = New System.Drawing.Point(525, 76)
        Me.DmsLabel9.Name = "DmsLabel9"
        Me.DmsLabel9.Size = New System.Drawing.Size(24, 13)
        Me.DmsLabel9.TabIndex = 180
        Me.DmsLabel9.Text = "Term"
        Me.DmsLabel9.TextAlign = "MiddleLeft"
        '
        'DmsLabel10
        '
        Me.DmsLabel10.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsLabel10.Appearance.Options.UseBackColor = True
        Me.DmsLabel10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel10.ImageAlign = Nothing
        Me.DmsLabel10.Location = New System.Drawing.Point(524, 233)
        Me.DmsLabel10.Name = "DmsLabel10"
        Me.DmsLabel10.Size = New System.Drawing.Size(36, 13)
        Me.DmsLabel10.TabIndex = 181
        Me.DmsLabel10.Text = "Deposit"
        Me.DmsLabel10.TextAlign = "MiddleLeft"
        '
        'DmsTextBox31
        '
        Me.DmsTextBox31.Amc = 118
        Me.DmsTextBox31.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox31.Appearance.Options.UseFont = True
        Me.DmsTextBox31.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox31.DmsDataControl = Nothing
        Me.DmsTextBox31.Enabled = False
        Me.DmsTextBox31.IsModified = False
        Me.DmsTextBox31.IsSage = False
        Me.DmsTextBox31.Location = New System.Drawing.Point(621, 465)
        Me.DmsTextBox31.MultiLine = False
        Me.DmsTextBox31.MultiLineSeperator = "ü"
        Me.DmsTextBox31.Name = "DmsTextBox31"
        Me.DmsTextBox31.Password = False
        Me.DmsTextBox31.RecordName = "Enquiry"
        Me.DmsTextBox31.SelectionStart = 0
        Me.DmsTextBox31.Size = New System.Drawing.Size(133, 27)
        Me.DmsTextBox31.Svmc = 1
        Me.DmsTextBox31.TabIndex = 179
        Me.DmsTextBox31.Type = DorleVo.DmsTextBox.DataType.StringType
        Me.DmsTextBox31.Vmc = 4
        '
        'DmsTextBox32
        '
        Me.DmsTextBox32.Amc = 118
        Me.DmsTextBox32.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox32.Appearance.Options.UseFont = True
        Me.DmsTextBox32.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox32.DmsDataControl = Nothing
        Me.DmsTextBox32.Enabled = False
        Me.DmsTextBox32.IsModified = False
        Me.DmsTextBox32.IsSage = False
        Me.DmsTextBox32.Location = New System.Drawing.Point(621, 134)
        Me.DmsTextBox32.MultiLine = False
        Me.DmsTextBox32.MultiLineSeperator = "ü"
        Me.DmsTextBox32.Name = "DmsTextBox32"
        Me.DmsTextBox32.Password = False
        Me.DmsTextBox32.RecordName = "Enquiry"
        Me.DmsTextBox32.SelectionStart = 0
        Me.DmsTextBox32.Size = New System.Drawing.Size(133, 27)
        Me.DmsTextBox32.Svmc = 1
        Me.DmsTextBox32.TabIndex = 178
        Me.DmsTextBox32.Type = DorleVo.DmsTextBox.DataType.IntType
        Me.DmsTextBox32.Vmc = 3
        '
        'DmsLabel5
        '
        Me.DmsLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel5.ImageAlign = Nothing
        Me.DmsLabel5.Location = New System.Drawing.Point(526, 465)
        Me.DmsLabel5.Name = "DmsLabel5"
        Me.DmsLabel5.Size = New System.Drawing.Size(24, 13)
        Me.DmsLabel5.TabIndex = 176
        Me.DmsLabel5.Text = "Type"
        Me.DmsLabel5.TextAlign = "MiddleLeft"
        '
        'DmsLabel6
        '
        Me.DmsLabel6.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsLabel6.Appearance.Options.UseBackColor = True
        Me.DmsLabel6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel6.ImageAlign = Nothing
        Me.DmsLabel6.Location = New System.Drawing.Point(525, 134)
        Me.DmsLabel6.Name = "DmsLabel6"
        Me.DmsLabel6.Size = New System.Drawing.Size(83, 13)
        Me.DmsLabel6.TabIndex = 177
        Me.DmsLabel6.Text = "Monthly Payment"
        Me.DmsLabel6.TextAlign = "MiddleLeft"
        '
        'DmsTextBox29
        '
        Me.DmsTextBox29.Amc = 118
        Me.DmsTextBox29.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox29.Appearance.Options.UseFont = True
        Me.DmsTextBox29.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox29.DmsDataControl = Nothing
        Me.DmsTextBox29.Enabled = False
        Me.DmsTextBox29.IsModified = False
        Me.DmsTextBox29.IsSage = False
        Me.DmsTextBox29.Location = New System.Drawing.Point(621, 102)
        Me.DmsTextBox29.MultiLine = False
        Me.DmsTextBox29.MultiLineSeperator = "ü"
        Me.DmsTextBox29.Name = "DmsTextBox29"
        Me.DmsTextBox29.Password = False
        Me.DmsTextBox29.RecordName = "Enquiry"
        Me.DmsTextBox29.SelectionStart = 0
        Me.DmsTextBox29.Size = New System.Drawing.Size(133, 27)
        Me.DmsTextBox29.Svmc = 1
        Me.DmsTextBox29.TabIndex = 175
        Me.DmsTextBox29.Type = DorleVo.DmsTextBox.DataType.IntType
        Me.DmsTextBox29.Vmc = 3
        '
        'DmsTextBox28
        '
        Me.DmsTextBox28.Amc = 118
        Me.DmsTextBox28.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox28.Appearance.Options.UseFont = True
        Me.DmsTextBox28.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox28.DmsDataControl = Nothing
        Me.DmsTextBox28.Enabled = False
        Me.DmsTextBox28.IsModified = False
        Me.DmsTextBox28.IsSage = False
        Me.DmsTextBox28.Location = New System.Drawing.Point(621, 498)
        Me.DmsTextBox28.MultiLine = False
        Me.DmsTextBox28.MultiLineSeperator = "ü"
        Me.DmsTextBox28.Name = "DmsTextBox28"
        Me.DmsTextBox28.Password = False
        Me.DmsTextBox28.RecordName = "Enquiry"
        Me.DmsTextBox28.SelectionStart = 0
        Me.DmsTextBox28.Size = New System.Drawing.Size(133, 27)
        Me.DmsTextBox28.Svmc = 1
        Me.DmsTextBox28.TabIndex = 174
        Me.DmsTextBox28.Type = DorleVo.DmsTextBox.DataType.IntType
        Me.DmsTextBox28.Vmc = 1
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 118
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(621, 432)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Enquiry"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(133, 27)
        Me.DmsTextBox1.Svmc = 1
        Me.DmsTextBox1.TabIndex = 173
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.StringType
        Me.DmsTextBox1.Vmc = 2
        '
        'DmsLabel1
        '
        Me.DmsLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(524, 102)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(90, 26)
        Me.DmsLabel1.TabIndex = 172
        Me.DmsLabel1.Text = "Monthly Finance Price"
        Me.DmsLabel1.TextAlign = "MiddleRight"
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(526, 498)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(37, 13)
        Me.DmsLabel2.TabIndex = 170
        Me.DmsLabel2.Text = "Balance"
        Me.DmsLabel2.TextAlign = "MiddleLeft"
        '
        'DmsLabel3
        '
        Me.DmsLabel3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsLabel3.Appearance.Options.UseBackColor = True
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(525, 432)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(72, 13)
        Me.DmsLabel3.TabIndex = 171
        Me.DmsLabel3.Text = "Annual Mileage"
        Me.DmsLabel3.TextAlign = "MiddleLeft"
        '
        'DmsWebBrowser1
        '
        Me.DmsWebBrowser1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DmsWebBrowser1.Location = New System.Drawing.Point(12, 12)
        Me.DmsWebBrowser1.Name = "DmsWebBrowser1"
        Me.DmsWebBrowser1.Size = New System.Drawing.Size(495, 809)
        Me.DmsWebBrowser1.TabIndex = 0
        Me.DmsWebBrowser1.Url = Nothing
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 133
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = Nothing
        Me.DmsCheckBox1.Location = New System.Drawing.Point(513, 685)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Initial Disclosure Complete?"
        Me.DmsCheckBox1.RecordName = "Enquiry"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(346, 20)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 198
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 3
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 133
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox2.DmsDataControl = Nothing
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = Nothing
        Me.DmsCheckBox2.Location = New System.Drawing.Point(513, 711)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox2.Properties.Caption = "Demands and Needs Complete?"
        Me.DmsCheckBox2.RecordName = "Enquiry"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(346, 20)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 199
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = False
        Me.DmsCheckBox2.Vmc = 4
        '
        'DmsCheckBox3
        '
        Me.DmsCheckBox3.Amc = 133
        Me.DmsCheckBox3.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox3.DmsDataControl = Nothing
        Me.DmsCheckBox3.enabled = True
        Me.DmsCheckBox3.FlatStyle = Nothing
        Me.DmsCheckBox3.Location = New System.Drawing.Point(513, 737)
        Me.DmsCheckBox3.Name = "DmsCheckBox3"
        Me.DmsCheckBox3.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox3.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox3.Properties.Caption = "Open for GAP?"
        Me.DmsCheckBox3.RecordName = "Enquiry"
        Me.DmsCheckBox3.Size = New System.Drawing.Size(346, 20)
        Me.DmsCheckBox3.Svmc = 0
        Me.DmsCheckBox3.TabIndex = 200
        Me.DmsCheckBox3.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox3.TextImageRelation = Nothing
        Me.DmsCheckBox3.UseVisualStyleBackColor = False
        Me.DmsCheckBox3.Vmc = 6
        '
        'consentCheckbox
        '
        Me.consentCheckbox.Amc = 0
        Me.consentCheckbox.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.consentCheckbox.DmsDataControl = Nothing
        Me.consentCheckbox.enabled = True
        Me.consentCheckbox.FlatStyle = Nothing
        Me.consentCheckbox.Location = New System.Drawing.Point(513, 763)
        Me.consentCheckbox.Name = "consentCheckbox"
        Me.consentCheckbox.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.consentCheckbox.Properties.Appearance.Options.UseFont = True
        Me.consentCheckbox.Properties.Caption = "Consent"
        Me.consentCheckbox.RecordName = ""
        Me.consentCheckbox.Size = New System.Drawing.Size(346, 20)
        Me.consentCheckbox.Svmc = 0
        Me.consentCheckbox.TabIndex = 203
        Me.consentCheckbox.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.consentCheckbox.TextImageRelation = Nothing
        Me.consentCheckbox.UseVisualStyleBackColor = False
        Me.consentCheckbox.Vmc = 0
        '
        'GalleryDropDown1
        '
        Me.GalleryDropDown1.Manager = Nothing
        Me.GalleryDropDown1.Name = "GalleryDropDown1"
        '
        'DmsLabel12
        '
        Me.DmsLabel12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel12.ImageAlign = Nothing
        Me.DmsLabel12.Location = New System.Drawing.Point(525, 24)
        Me.DmsLabel12.Name = "DmsLabel12"
        Me.DmsLabel12.Size = New System.Drawing.Size(24, 13)
        Me.DmsLabel12.TabIndex = 205
        Me.DmsLabel12.Text = "Type"
        Me.DmsLabel12.TextAlign = "MiddleLeft"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(573, 24)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(155, 21)
        Me.ComboBox1.TabIndex = 206
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 118
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(910, 563)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Enquiry"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(110, 27)
        Me.DmsTextBox2.Svmc = 1
        Me.DmsTextBox2.TabIndex = 207
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.IntType
        Me.DmsTextBox2.Vmc = 22
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(816, 563)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 13)
        Me.Label1.TabIndex = 208
        Me.Label1.Text = "Change car price"
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 118
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.Enabled = False
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(621, 200)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Enquiry"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(133, 27)
        Me.DmsTextBox3.Svmc = 1
        Me.DmsTextBox3.TabIndex = 210
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.IntType
        Me.DmsTextBox3.Vmc = 23
        '
        'DmsLabel16
        '
        Me.DmsLabel16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.DmsLabel16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel16.ImageAlign = Nothing
        Me.DmsLabel16.Location = New System.Drawing.Point(525, 201)
        Me.DmsLabel16.Name = "DmsLabel16"
        Me.DmsLabel16.Size = New System.Drawing.Size(80, 13)
        Me.DmsLabel16.TabIndex = 209
        Me.DmsLabel16.Text = "Cash Price"
        Me.DmsLabel16.TextAlign = "MiddleRight"
        '
        'frmCodeweaver
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1058, 875)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.DmsLabel16)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.DmsLabel12)
        Me.Controls.Add(Me.consentCheckbox)
        Me.Controls.Add(Me.DmsCheckBox3)
        Me.Controls.Add(Me.DmsCheckBox2)
        Me.Controls.Add(Me.DmsCheckBox1)
        Me.Controls.Add(Me.DmsTextBox37)
        Me.Controls.Add(Me.DmsLabel11)
        Me.Controls.Add(Me.DmsTextBox39)
        Me.Controls.Add(Me.DmsTextBox40)
        Me.Controls.Add(Me.DmsTextBox41)
        Me.Controls.Add(Me.DmsLabel13)
        Me.Controls.Add(Me.DmsLabel14)
        Me.Controls.Add(Me.DmsLabel15)
        Me.Controls.Add(Me.DmsTextBox30)
        Me.Controls.Add(Me.DmsTextBox33)
        Me.Controls.Add(Me.DmsLabel4)
        Me.Controls.Add(Me.DmsLabel7)
        Me.Controls.Add(Me.DmsTextBox34)
        Me.Controls.Add(Me.DmsTextBox35)
        Me.Controls.Add(Me.DmsTextBox36)
        Me.Controls.Add(Me.DmsLabel8)
        Me.Controls.Add(Me.DmsLabel9)
        Me.Controls.Add(Me.DmsLabel10)
        Me.Controls.Add(Me.DmsTextBox31)
        Me.Controls.Add(Me.DmsTextBox32)
        Me.Controls.Add(Me.DmsLabel5)
        Me.Controls.Add(Me.DmsLabel6)
        Me.Controls.Add(Me.DmsTextBox29)
        Me.Controls.Add(Me.DmsTextBox28)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.DmsLabel2)
        Me.Controls.Add(Me.DmsLabel3)
        Me.Controls.Add(Me.DmsWebBrowser1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmCodeweaver.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmCodeweaver"
        Me.Text = "frmCodeweaver"
        Me.Controls.SetChildIndex(Me.DmsWebBrowser1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel3, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel2, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox28, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox29, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel6, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel5, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox32, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox31, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel10, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel9, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel8, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox36, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox35, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox34, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel7, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel4, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox33, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox30, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel15, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel14, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel13, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox41, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox40, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox39, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel11, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox37, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox2, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox3, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.consentCheckbox, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel12, 0)
        Me.Controls.SetChildIndex(Me.ComboBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel16, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.consentCheckbox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GalleryDropDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DmsWebBrowser1 As DorleVo.dmsWebBrowser
    Friend WithEvents DmsTextBox37 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel11 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox39 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox40 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox41 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel13 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel14 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel15 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox30 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox33 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel4 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel7 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox34 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox35 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox36 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel8 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel9 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel10 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox31 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox32 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel5 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox29 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox28 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox3 As DorleVo.DmsCheckBox
    Friend WithEvents consentCheckbox As DorleVo.DmsCheckBox
    Friend WithEvents GalleryDropDown1 As DevExpress.XtraBars.Ribbon.GalleryDropDown
    Friend WithEvents DmsLabel12 As DorleVo.DmsLabel
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel16 As DorleVo.DmsLabel
End Class
