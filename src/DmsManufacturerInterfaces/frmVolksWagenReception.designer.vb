<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVolksWagenReception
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVolksWagenReception))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DmsCheckBox42 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox41 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox40 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox39 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox38 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox37 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox36 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox35 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox34 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox33 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox17 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox32 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox31 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox30 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox29 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox28 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox27 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox26 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox25 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox24 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox23 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox22 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox21 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox20 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox19 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox18 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox16 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox15 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox14 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox8 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox7 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox6 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox5 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox4 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox3 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtNoVms = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox13 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox12 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox11 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox10 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox9 = New DorleVo.DmsCheckBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.warrantyDate = New DorleVo.DmsTextBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DmsCheckBox42.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox41.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox40.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox39.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox38.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox37.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox36.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox35.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox34.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox33.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox32.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox31.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox30.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox29.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox28.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox27.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox26.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox25.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox24.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox23.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox22.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox21.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox20.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox19.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox18.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.txtNoVms.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(2, 543)
        Me.StatusBar1.Size = New System.Drawing.Size(649, 24)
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
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox42)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox41)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox40)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox39)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox38)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox37)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox36)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox35)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox34)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox33)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox17)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox32)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox31)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox30)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox29)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox28)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox27)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox26)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox25)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox24)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox23)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox22)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox21)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox20)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox19)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox18)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox16)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox15)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox14)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox8)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox7)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox6)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox5)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox4)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox3)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox2)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(624, 348)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Service Events"
        '
        'DmsCheckBox42
        '
        Me.DmsCheckBox42.Amc = 156
        Me.DmsCheckBox42.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox42.DmsDataControl = Nothing
        Me.DmsCheckBox42.enabled = True
        Me.DmsCheckBox42.FlatStyle = "Flat"
        Me.DmsCheckBox42.Location = New System.Drawing.Point(23, 325)
        Me.DmsCheckBox42.Name = "DmsCheckBox42"
        Me.DmsCheckBox42.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox42.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox42.Properties.Caption = "Gearbox Oil Change"
        Me.DmsCheckBox42.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox42.RecordName = "JobCard"
        Me.DmsCheckBox42.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox42.Svmc = 43
        Me.DmsCheckBox42.TabIndex = 37
        Me.DmsCheckBox42.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox42.TextImageRelation = Nothing
        Me.DmsCheckBox42.UseVisualStyleBackColor = False
        Me.DmsCheckBox42.Vmc = 1
        '
        'DmsCheckBox41
        '
        Me.DmsCheckBox41.Amc = 156
        Me.DmsCheckBox41.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox41.DmsDataControl = Nothing
        Me.DmsCheckBox41.enabled = True
        Me.DmsCheckBox41.FlatStyle = "Flat"
        Me.DmsCheckBox41.Location = New System.Drawing.Point(24, 224)
        Me.DmsCheckBox41.Name = "DmsCheckBox41"
        Me.DmsCheckBox41.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox41.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox41.Properties.Caption = "Air Filter Change"
        Me.DmsCheckBox41.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox41.RecordName = "JobCard"
        Me.DmsCheckBox41.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox41.Svmc = 17
        Me.DmsCheckBox41.TabIndex = 36
        Me.DmsCheckBox41.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox41.TextImageRelation = Nothing
        Me.DmsCheckBox41.UseVisualStyleBackColor = False
        Me.DmsCheckBox41.Vmc = 1
        '
        'DmsCheckBox40
        '
        Me.DmsCheckBox40.Amc = 156
        Me.DmsCheckBox40.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox40.DmsDataControl = Nothing
        Me.DmsCheckBox40.enabled = True
        Me.DmsCheckBox40.FlatStyle = "Flat"
        Me.DmsCheckBox40.Location = New System.Drawing.Point(424, 274)
        Me.DmsCheckBox40.Name = "DmsCheckBox40"
        Me.DmsCheckBox40.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox40.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox40.Properties.Caption = "Repair Non Warranty"
        Me.DmsCheckBox40.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox40.RecordName = "JobCard"
        Me.DmsCheckBox40.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox40.Svmc = 41
        Me.DmsCheckBox40.TabIndex = 35
        Me.DmsCheckBox40.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox40.TextImageRelation = Nothing
        Me.DmsCheckBox40.UseVisualStyleBackColor = False
        Me.DmsCheckBox40.Vmc = 1
        '
        'DmsCheckBox39
        '
        Me.DmsCheckBox39.Amc = 156
        Me.DmsCheckBox39.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox39.DmsDataControl = Nothing
        Me.DmsCheckBox39.enabled = True
        Me.DmsCheckBox39.FlatStyle = "Flat"
        Me.DmsCheckBox39.Location = New System.Drawing.Point(232, 299)
        Me.DmsCheckBox39.Name = "DmsCheckBox39"
        Me.DmsCheckBox39.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox39.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox39.Properties.Caption = "Emissions Fix"
        Me.DmsCheckBox39.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox39.RecordName = "JobCard"
        Me.DmsCheckBox39.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox39.Svmc = 40
        Me.DmsCheckBox39.TabIndex = 34
        Me.DmsCheckBox39.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox39.TextImageRelation = Nothing
        Me.DmsCheckBox39.UseVisualStyleBackColor = False
        Me.DmsCheckBox39.Vmc = 1
        '
        'DmsCheckBox38
        '
        Me.DmsCheckBox38.Amc = 156
        Me.DmsCheckBox38.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox38.DmsDataControl = Nothing
        Me.DmsCheckBox38.enabled = True
        Me.DmsCheckBox38.FlatStyle = "Flat"
        Me.DmsCheckBox38.Location = New System.Drawing.Point(24, 299)
        Me.DmsCheckBox38.Name = "DmsCheckBox38"
        Me.DmsCheckBox38.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox38.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox38.Properties.Caption = "EA189 Extended Road Side Assistance"
        Me.DmsCheckBox38.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox38.RecordName = "JobCard"
        Me.DmsCheckBox38.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox38.Svmc = 42
        Me.DmsCheckBox38.TabIndex = 33
        Me.DmsCheckBox38.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox38.TextImageRelation = Nothing
        Me.DmsCheckBox38.UseVisualStyleBackColor = False
        Me.DmsCheckBox38.Vmc = 1
        '
        'DmsCheckBox37
        '
        Me.DmsCheckBox37.Amc = 156
        Me.DmsCheckBox37.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox37.DmsDataControl = Nothing
        Me.DmsCheckBox37.enabled = True
        Me.DmsCheckBox37.FlatStyle = "Flat"
        Me.DmsCheckBox37.Location = New System.Drawing.Point(232, 274)
        Me.DmsCheckBox37.Name = "DmsCheckBox37"
        Me.DmsCheckBox37.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox37.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox37.Properties.Caption = "Water Pump Change"
        Me.DmsCheckBox37.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox37.RecordName = "JobCard"
        Me.DmsCheckBox37.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox37.Svmc = 38
        Me.DmsCheckBox37.TabIndex = 32
        Me.DmsCheckBox37.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox37.TextImageRelation = Nothing
        Me.DmsCheckBox37.UseVisualStyleBackColor = False
        Me.DmsCheckBox37.Vmc = 1
        '
        'DmsCheckBox36
        '
        Me.DmsCheckBox36.Amc = 156
        Me.DmsCheckBox36.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox36.DmsDataControl = Nothing
        Me.DmsCheckBox36.enabled = True
        Me.DmsCheckBox36.FlatStyle = "Flat"
        Me.DmsCheckBox36.Location = New System.Drawing.Point(232, 99)
        Me.DmsCheckBox36.Name = "DmsCheckBox36"
        Me.DmsCheckBox36.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox36.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox36.Properties.Caption = "MOT Pre-Inspection"
        Me.DmsCheckBox36.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox36.RecordName = "JobCard"
        Me.DmsCheckBox36.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox36.Svmc = 37
        Me.DmsCheckBox36.TabIndex = 31
        Me.DmsCheckBox36.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox36.TextImageRelation = Nothing
        Me.DmsCheckBox36.UseVisualStyleBackColor = False
        Me.DmsCheckBox36.Vmc = 1
        '
        'DmsCheckBox35
        '
        Me.DmsCheckBox35.Amc = 156
        Me.DmsCheckBox35.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox35.DmsDataControl = Nothing
        Me.DmsCheckBox35.enabled = True
        Me.DmsCheckBox35.FlatStyle = "Flat"
        Me.DmsCheckBox35.Location = New System.Drawing.Point(424, 49)
        Me.DmsCheckBox35.Name = "DmsCheckBox35"
        Me.DmsCheckBox35.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox35.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox35.Properties.Caption = "Brake Discs Front"
        Me.DmsCheckBox35.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox35.RecordName = "JobCard"
        Me.DmsCheckBox35.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox35.Svmc = 33
        Me.DmsCheckBox35.TabIndex = 30
        Me.DmsCheckBox35.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox35.TextImageRelation = Nothing
        Me.DmsCheckBox35.UseVisualStyleBackColor = False
        Me.DmsCheckBox35.Vmc = 1
        '
        'DmsCheckBox34
        '
        Me.DmsCheckBox34.Amc = 156
        Me.DmsCheckBox34.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox34.DmsDataControl = Nothing
        Me.DmsCheckBox34.enabled = True
        Me.DmsCheckBox34.FlatStyle = "Flat"
        Me.DmsCheckBox34.Location = New System.Drawing.Point(424, 74)
        Me.DmsCheckBox34.Name = "DmsCheckBox34"
        Me.DmsCheckBox34.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox34.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox34.Properties.Caption = "Brake Discs Rear"
        Me.DmsCheckBox34.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox34.RecordName = "JobCard"
        Me.DmsCheckBox34.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox34.Svmc = 34
        Me.DmsCheckBox34.TabIndex = 29
        Me.DmsCheckBox34.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox34.TextImageRelation = Nothing
        Me.DmsCheckBox34.UseVisualStyleBackColor = False
        Me.DmsCheckBox34.Vmc = 1
        '
        'DmsCheckBox33
        '
        Me.DmsCheckBox33.Amc = 156
        Me.DmsCheckBox33.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox33.DmsDataControl = Nothing
        Me.DmsCheckBox33.enabled = True
        Me.DmsCheckBox33.FlatStyle = "Flat"
        Me.DmsCheckBox33.Location = New System.Drawing.Point(424, 99)
        Me.DmsCheckBox33.Name = "DmsCheckBox33"
        Me.DmsCheckBox33.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox33.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox33.Properties.Caption = "Brake Pads Front"
        Me.DmsCheckBox33.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox33.RecordName = "JobCard"
        Me.DmsCheckBox33.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox33.Svmc = 35
        Me.DmsCheckBox33.TabIndex = 28
        Me.DmsCheckBox33.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox33.TextImageRelation = Nothing
        Me.DmsCheckBox33.UseVisualStyleBackColor = False
        Me.DmsCheckBox33.Vmc = 1
        '
        'DmsCheckBox17
        '
        Me.DmsCheckBox17.Amc = 156
        Me.DmsCheckBox17.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox17.DmsDataControl = Nothing
        Me.DmsCheckBox17.enabled = True
        Me.DmsCheckBox17.FlatStyle = "Flat"
        Me.DmsCheckBox17.Location = New System.Drawing.Point(424, 124)
        Me.DmsCheckBox17.Name = "DmsCheckBox17"
        Me.DmsCheckBox17.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox17.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox17.Properties.Caption = "Brake Pads Rear"
        Me.DmsCheckBox17.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox17.RecordName = "JobCard"
        Me.DmsCheckBox17.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox17.Svmc = 36
        Me.DmsCheckBox17.TabIndex = 27
        Me.DmsCheckBox17.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox17.TextImageRelation = Nothing
        Me.DmsCheckBox17.UseVisualStyleBackColor = False
        Me.DmsCheckBox17.Vmc = 1
        '
        'DmsCheckBox32
        '
        Me.DmsCheckBox32.Amc = 156
        Me.DmsCheckBox32.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox32.DmsDataControl = Nothing
        Me.DmsCheckBox32.enabled = True
        Me.DmsCheckBox32.FlatStyle = "Flat"
        Me.DmsCheckBox32.Location = New System.Drawing.Point(424, 299)
        Me.DmsCheckBox32.Name = "DmsCheckBox32"
        Me.DmsCheckBox32.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox32.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox32.Properties.Caption = "Major/Full Service"
        Me.DmsCheckBox32.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox32.RecordName = "JobCard"
        Me.DmsCheckBox32.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox32.Svmc = 31
        Me.DmsCheckBox32.TabIndex = 26
        Me.DmsCheckBox32.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox32.TextImageRelation = Nothing
        Me.DmsCheckBox32.UseVisualStyleBackColor = False
        Me.DmsCheckBox32.Vmc = 1
        '
        'DmsCheckBox31
        '
        Me.DmsCheckBox31.Amc = 156
        Me.DmsCheckBox31.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox31.DmsDataControl = Nothing
        Me.DmsCheckBox31.enabled = True
        Me.DmsCheckBox31.FlatStyle = "Flat"
        Me.DmsCheckBox31.Location = New System.Drawing.Point(24, 174)
        Me.DmsCheckBox31.Name = "DmsCheckBox31"
        Me.DmsCheckBox31.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox31.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox31.Properties.Caption = "Minor/Interim Service"
        Me.DmsCheckBox31.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox31.RecordName = "JobCard"
        Me.DmsCheckBox31.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox31.Svmc = 32
        Me.DmsCheckBox31.TabIndex = 25
        Me.DmsCheckBox31.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox31.TextImageRelation = Nothing
        Me.DmsCheckBox31.UseVisualStyleBackColor = False
        Me.DmsCheckBox31.Vmc = 1
        '
        'DmsCheckBox30
        '
        Me.DmsCheckBox30.Amc = 156
        Me.DmsCheckBox30.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox30.DmsDataControl = Nothing
        Me.DmsCheckBox30.enabled = True
        Me.DmsCheckBox30.FlatStyle = "Flat"
        Me.DmsCheckBox30.Location = New System.Drawing.Point(24, 149)
        Me.DmsCheckBox30.Name = "DmsCheckBox30"
        Me.DmsCheckBox30.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox30.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox30.Properties.Caption = "Inspection with add./ex.scope"
        Me.DmsCheckBox30.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox30.RecordName = "JobCard"
        Me.DmsCheckBox30.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox30.Svmc = 39
        Me.DmsCheckBox30.TabIndex = 24
        Me.DmsCheckBox30.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox30.TextImageRelation = Nothing
        Me.DmsCheckBox30.UseVisualStyleBackColor = False
        Me.DmsCheckBox30.Vmc = 1
        '
        'DmsCheckBox29
        '
        Me.DmsCheckBox29.Amc = 156
        Me.DmsCheckBox29.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox29.DmsDataControl = Nothing
        Me.DmsCheckBox29.enabled = True
        Me.DmsCheckBox29.FlatStyle = "Flat"
        Me.DmsCheckBox29.Location = New System.Drawing.Point(424, 249)
        Me.DmsCheckBox29.Name = "DmsCheckBox29"
        Me.DmsCheckBox29.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox29.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox29.Properties.Caption = "Tyre"
        Me.DmsCheckBox29.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox29.RecordName = "JobCard"
        Me.DmsCheckBox29.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox29.Svmc = 29
        Me.DmsCheckBox29.TabIndex = 23
        Me.DmsCheckBox29.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox29.TextImageRelation = Nothing
        Me.DmsCheckBox29.UseVisualStyleBackColor = False
        Me.DmsCheckBox29.Vmc = 1
        '
        'DmsCheckBox28
        '
        Me.DmsCheckBox28.Amc = 156
        Me.DmsCheckBox28.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox28.DmsDataControl = Nothing
        Me.DmsCheckBox28.enabled = True
        Me.DmsCheckBox28.FlatStyle = "Flat"
        Me.DmsCheckBox28.Location = New System.Drawing.Point(24, 274)
        Me.DmsCheckBox28.Name = "DmsCheckBox28"
        Me.DmsCheckBox28.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox28.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox28.Properties.Caption = "Seasonal Check"
        Me.DmsCheckBox28.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox28.RecordName = "JobCard"
        Me.DmsCheckBox28.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox28.Svmc = 28
        Me.DmsCheckBox28.TabIndex = 22
        Me.DmsCheckBox28.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox28.TextImageRelation = Nothing
        Me.DmsCheckBox28.UseVisualStyleBackColor = False
        Me.DmsCheckBox28.Vmc = 1
        '
        'DmsCheckBox27
        '
        Me.DmsCheckBox27.Amc = 156
        Me.DmsCheckBox27.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox27.DmsDataControl = Nothing
        Me.DmsCheckBox27.enabled = True
        Me.DmsCheckBox27.FlatStyle = "Flat"
        Me.DmsCheckBox27.Location = New System.Drawing.Point(424, 224)
        Me.DmsCheckBox27.Name = "DmsCheckBox27"
        Me.DmsCheckBox27.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox27.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox27.Properties.Caption = "Promotion"
        Me.DmsCheckBox27.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox27.RecordName = "JobCard"
        Me.DmsCheckBox27.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox27.Svmc = 27
        Me.DmsCheckBox27.TabIndex = 21
        Me.DmsCheckBox27.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox27.TextImageRelation = Nothing
        Me.DmsCheckBox27.UseVisualStyleBackColor = False
        Me.DmsCheckBox27.Vmc = 1
        '
        'DmsCheckBox26
        '
        Me.DmsCheckBox26.Amc = 156
        Me.DmsCheckBox26.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox26.DmsDataControl = Nothing
        Me.DmsCheckBox26.enabled = True
        Me.DmsCheckBox26.FlatStyle = "Flat"
        Me.DmsCheckBox26.Location = New System.Drawing.Point(424, 199)
        Me.DmsCheckBox26.Name = "DmsCheckBox26"
        Me.DmsCheckBox26.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox26.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox26.Properties.Caption = "Haldex Oil Change"
        Me.DmsCheckBox26.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox26.RecordName = "JobCard"
        Me.DmsCheckBox26.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox26.Svmc = 26
        Me.DmsCheckBox26.TabIndex = 20
        Me.DmsCheckBox26.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox26.TextImageRelation = Nothing
        Me.DmsCheckBox26.UseVisualStyleBackColor = False
        Me.DmsCheckBox26.Vmc = 1
        '
        'DmsCheckBox25
        '
        Me.DmsCheckBox25.Amc = 156
        Me.DmsCheckBox25.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox25.DmsDataControl = Nothing
        Me.DmsCheckBox25.enabled = True
        Me.DmsCheckBox25.FlatStyle = "Flat"
        Me.DmsCheckBox25.Location = New System.Drawing.Point(424, 174)
        Me.DmsCheckBox25.Name = "DmsCheckBox25"
        Me.DmsCheckBox25.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox25.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox25.Properties.Caption = "Clutch"
        Me.DmsCheckBox25.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox25.RecordName = "JobCard"
        Me.DmsCheckBox25.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox25.Svmc = 25
        Me.DmsCheckBox25.TabIndex = 19
        Me.DmsCheckBox25.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox25.TextImageRelation = Nothing
        Me.DmsCheckBox25.UseVisualStyleBackColor = False
        Me.DmsCheckBox25.Vmc = 1
        '
        'DmsCheckBox24
        '
        Me.DmsCheckBox24.Amc = 156
        Me.DmsCheckBox24.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox24.DmsDataControl = Nothing
        Me.DmsCheckBox24.enabled = True
        Me.DmsCheckBox24.FlatStyle = "Flat"
        Me.DmsCheckBox24.Location = New System.Drawing.Point(232, 199)
        Me.DmsCheckBox24.Name = "DmsCheckBox24"
        Me.DmsCheckBox24.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox24.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox24.Properties.Caption = "Spark Plug Change"
        Me.DmsCheckBox24.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox24.RecordName = "JobCard"
        Me.DmsCheckBox24.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox24.Svmc = 24
        Me.DmsCheckBox24.TabIndex = 18
        Me.DmsCheckBox24.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox24.TextImageRelation = Nothing
        Me.DmsCheckBox24.UseVisualStyleBackColor = False
        Me.DmsCheckBox24.Vmc = 1
        '
        'DmsCheckBox23
        '
        Me.DmsCheckBox23.Amc = 156
        Me.DmsCheckBox23.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox23.DmsDataControl = Nothing
        Me.DmsCheckBox23.enabled = True
        Me.DmsCheckBox23.FlatStyle = "Flat"
        Me.DmsCheckBox23.Location = New System.Drawing.Point(232, 149)
        Me.DmsCheckBox23.Name = "DmsCheckBox23"
        Me.DmsCheckBox23.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox23.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox23.Properties.Caption = "Pollen Filter Change"
        Me.DmsCheckBox23.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox23.RecordName = "JobCard"
        Me.DmsCheckBox23.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox23.Svmc = 23
        Me.DmsCheckBox23.TabIndex = 17
        Me.DmsCheckBox23.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox23.TextImageRelation = Nothing
        Me.DmsCheckBox23.UseVisualStyleBackColor = False
        Me.DmsCheckBox23.Vmc = 1
        '
        'DmsCheckBox22
        '
        Me.DmsCheckBox22.Amc = 156
        Me.DmsCheckBox22.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox22.DmsDataControl = Nothing
        Me.DmsCheckBox22.enabled = True
        Me.DmsCheckBox22.FlatStyle = "Flat"
        Me.DmsCheckBox22.Location = New System.Drawing.Point(232, 49)
        Me.DmsCheckBox22.Name = "DmsCheckBox22"
        Me.DmsCheckBox22.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox22.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox22.Properties.Caption = "MOT (Failed)"
        Me.DmsCheckBox22.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox22.RecordName = "JobCard"
        Me.DmsCheckBox22.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox22.Svmc = 22
        Me.DmsCheckBox22.TabIndex = 16
        Me.DmsCheckBox22.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox22.TextImageRelation = Nothing
        Me.DmsCheckBox22.UseVisualStyleBackColor = False
        Me.DmsCheckBox22.Vmc = 1
        '
        'DmsCheckBox21
        '
        Me.DmsCheckBox21.Amc = 156
        Me.DmsCheckBox21.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox21.DmsDataControl = Nothing
        Me.DmsCheckBox21.enabled = True
        Me.DmsCheckBox21.FlatStyle = "Flat"
        Me.DmsCheckBox21.Location = New System.Drawing.Point(232, 24)
        Me.DmsCheckBox21.Name = "DmsCheckBox21"
        Me.DmsCheckBox21.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox21.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox21.Properties.Caption = "Fuel Filter Change"
        Me.DmsCheckBox21.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox21.RecordName = "JobCard"
        Me.DmsCheckBox21.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox21.Svmc = 21
        Me.DmsCheckBox21.TabIndex = 15
        Me.DmsCheckBox21.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox21.TextImageRelation = Nothing
        Me.DmsCheckBox21.UseVisualStyleBackColor = False
        Me.DmsCheckBox21.Vmc = 1
        '
        'DmsCheckBox20
        '
        Me.DmsCheckBox20.Amc = 156
        Me.DmsCheckBox20.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox20.DmsDataControl = Nothing
        Me.DmsCheckBox20.enabled = True
        Me.DmsCheckBox20.FlatStyle = "Flat"
        Me.DmsCheckBox20.Location = New System.Drawing.Point(424, 149)
        Me.DmsCheckBox20.Name = "DmsCheckBox20"
        Me.DmsCheckBox20.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox20.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox20.Properties.Caption = "Cambelt Change"
        Me.DmsCheckBox20.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox20.RecordName = "JobCard"
        Me.DmsCheckBox20.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox20.Svmc = 20
        Me.DmsCheckBox20.TabIndex = 14
        Me.DmsCheckBox20.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox20.TextImageRelation = Nothing
        Me.DmsCheckBox20.UseVisualStyleBackColor = False
        Me.DmsCheckBox20.Vmc = 1
        '
        'DmsCheckBox19
        '
        Me.DmsCheckBox19.Amc = 156
        Me.DmsCheckBox19.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox19.DmsDataControl = Nothing
        Me.DmsCheckBox19.enabled = True
        Me.DmsCheckBox19.FlatStyle = "Flat"
        Me.DmsCheckBox19.Location = New System.Drawing.Point(424, 24)
        Me.DmsCheckBox19.Name = "DmsCheckBox19"
        Me.DmsCheckBox19.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox19.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox19.Properties.Caption = "Brake Fluid Change"
        Me.DmsCheckBox19.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox19.RecordName = "JobCard"
        Me.DmsCheckBox19.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox19.Svmc = 19
        Me.DmsCheckBox19.TabIndex = 13
        Me.DmsCheckBox19.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox19.TextImageRelation = Nothing
        Me.DmsCheckBox19.UseVisualStyleBackColor = False
        Me.DmsCheckBox19.Vmc = 1
        '
        'DmsCheckBox18
        '
        Me.DmsCheckBox18.Amc = 156
        Me.DmsCheckBox18.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox18.DmsDataControl = Nothing
        Me.DmsCheckBox18.enabled = True
        Me.DmsCheckBox18.FlatStyle = "Flat"
        Me.DmsCheckBox18.Location = New System.Drawing.Point(24, 249)
        Me.DmsCheckBox18.Name = "DmsCheckBox18"
        Me.DmsCheckBox18.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox18.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox18.Properties.Caption = "Aircon Service"
        Me.DmsCheckBox18.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox18.RecordName = "JobCard"
        Me.DmsCheckBox18.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox18.Svmc = 18
        Me.DmsCheckBox18.TabIndex = 12
        Me.DmsCheckBox18.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox18.TextImageRelation = Nothing
        Me.DmsCheckBox18.UseVisualStyleBackColor = False
        Me.DmsCheckBox18.Vmc = 1
        '
        'DmsCheckBox16
        '
        Me.DmsCheckBox16.Amc = 156
        Me.DmsCheckBox16.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox16.DmsDataControl = Nothing
        Me.DmsCheckBox16.enabled = True
        Me.DmsCheckBox16.FlatStyle = "Flat"
        Me.DmsCheckBox16.Location = New System.Drawing.Point(24, 199)
        Me.DmsCheckBox16.Name = "DmsCheckBox16"
        Me.DmsCheckBox16.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox16.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox16.Properties.Caption = "Adblue Top Up"
        Me.DmsCheckBox16.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox16.RecordName = "JobCard"
        Me.DmsCheckBox16.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox16.Svmc = 16
        Me.DmsCheckBox16.TabIndex = 10
        Me.DmsCheckBox16.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox16.TextImageRelation = Nothing
        Me.DmsCheckBox16.UseVisualStyleBackColor = False
        Me.DmsCheckBox16.Vmc = 1
        '
        'DmsCheckBox15
        '
        Me.DmsCheckBox15.Amc = 156
        Me.DmsCheckBox15.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox15.DmsDataControl = Nothing
        Me.DmsCheckBox15.enabled = True
        Me.DmsCheckBox15.FlatStyle = "Flat"
        Me.DmsCheckBox15.Location = New System.Drawing.Point(24, 124)
        Me.DmsCheckBox15.Name = "DmsCheckBox15"
        Me.DmsCheckBox15.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox15.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox15.Properties.Caption = "Internal Service"
        Me.DmsCheckBox15.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox15.RecordName = "JobCard"
        Me.DmsCheckBox15.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox15.Svmc = 15
        Me.DmsCheckBox15.TabIndex = 9
        Me.DmsCheckBox15.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox15.TextImageRelation = Nothing
        Me.DmsCheckBox15.UseVisualStyleBackColor = False
        Me.DmsCheckBox15.Vmc = 1
        '
        'DmsCheckBox14
        '
        Me.DmsCheckBox14.Amc = 156
        Me.DmsCheckBox14.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox14.DmsDataControl = Nothing
        Me.DmsCheckBox14.enabled = True
        Me.DmsCheckBox14.FlatStyle = "Flat"
        Me.DmsCheckBox14.Location = New System.Drawing.Point(24, 74)
        Me.DmsCheckBox14.Name = "DmsCheckBox14"
        Me.DmsCheckBox14.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox14.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox14.Properties.Caption = "Interval  Service"
        Me.DmsCheckBox14.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox14.RecordName = "JobCard"
        Me.DmsCheckBox14.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox14.Svmc = 9
        Me.DmsCheckBox14.TabIndex = 8
        Me.DmsCheckBox14.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox14.TextImageRelation = Nothing
        Me.DmsCheckBox14.UseVisualStyleBackColor = False
        Me.DmsCheckBox14.Vmc = 1
        '
        'DmsCheckBox8
        '
        Me.DmsCheckBox8.Amc = 156
        Me.DmsCheckBox8.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox8.DmsDataControl = Nothing
        Me.DmsCheckBox8.enabled = True
        Me.DmsCheckBox8.FlatStyle = "Flat"
        Me.DmsCheckBox8.Location = New System.Drawing.Point(232, 124)
        Me.DmsCheckBox8.Name = "DmsCheckBox8"
        Me.DmsCheckBox8.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox8.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox8.Properties.Caption = "Paint & Body Repair"
        Me.DmsCheckBox8.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox8.RecordName = "JobCard"
        Me.DmsCheckBox8.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox8.Svmc = 8
        Me.DmsCheckBox8.TabIndex = 7
        Me.DmsCheckBox8.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox8.TextImageRelation = Nothing
        Me.DmsCheckBox8.UseVisualStyleBackColor = False
        Me.DmsCheckBox8.Vmc = 1
        '
        'DmsCheckBox7
        '
        Me.DmsCheckBox7.Amc = 156
        Me.DmsCheckBox7.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox7.DmsDataControl = Nothing
        Me.DmsCheckBox7.enabled = True
        Me.DmsCheckBox7.FlatStyle = "Flat"
        Me.DmsCheckBox7.Location = New System.Drawing.Point(232, 74)
        Me.DmsCheckBox7.Name = "DmsCheckBox7"
        Me.DmsCheckBox7.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox7.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox7.Properties.Caption = "MOT (Passed)"
        Me.DmsCheckBox7.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox7.RecordName = "JobCard"
        Me.DmsCheckBox7.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox7.Svmc = 7
        Me.DmsCheckBox7.TabIndex = 6
        Me.DmsCheckBox7.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox7.TextImageRelation = Nothing
        Me.DmsCheckBox7.UseVisualStyleBackColor = False
        Me.DmsCheckBox7.Vmc = 1
        '
        'DmsCheckBox6
        '
        Me.DmsCheckBox6.Amc = 156
        Me.DmsCheckBox6.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox6.DmsDataControl = Nothing
        Me.DmsCheckBox6.enabled = True
        Me.DmsCheckBox6.FlatStyle = "Flat"
        Me.DmsCheckBox6.Location = New System.Drawing.Point(232, 224)
        Me.DmsCheckBox6.Name = "DmsCheckBox6"
        Me.DmsCheckBox6.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox6.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox6.Properties.Caption = "Used Car Multipoint Check"
        Me.DmsCheckBox6.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox6.RecordName = "JobCard"
        Me.DmsCheckBox6.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox6.Svmc = 6
        Me.DmsCheckBox6.TabIndex = 5
        Me.DmsCheckBox6.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox6.TextImageRelation = Nothing
        Me.DmsCheckBox6.UseVisualStyleBackColor = False
        Me.DmsCheckBox6.Vmc = 1
        '
        'DmsCheckBox5
        '
        Me.DmsCheckBox5.Amc = 156
        Me.DmsCheckBox5.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox5.DmsDataControl = Nothing
        Me.DmsCheckBox5.enabled = True
        Me.DmsCheckBox5.FlatStyle = "Flat"
        Me.DmsCheckBox5.Location = New System.Drawing.Point(232, 249)
        Me.DmsCheckBox5.Name = "DmsCheckBox5"
        Me.DmsCheckBox5.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox5.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox5.Properties.Caption = "Warranty"
        Me.DmsCheckBox5.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox5.RecordName = "JobCard"
        Me.DmsCheckBox5.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox5.Svmc = 5
        Me.DmsCheckBox5.TabIndex = 4
        Me.DmsCheckBox5.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox5.TextImageRelation = Nothing
        Me.DmsCheckBox5.UseVisualStyleBackColor = False
        Me.DmsCheckBox5.Vmc = 1
        '
        'DmsCheckBox4
        '
        Me.DmsCheckBox4.Amc = 156
        Me.DmsCheckBox4.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox4.DmsDataControl = Nothing
        Me.DmsCheckBox4.enabled = True
        Me.DmsCheckBox4.FlatStyle = "Flat"
        Me.DmsCheckBox4.Location = New System.Drawing.Point(232, 174)
        Me.DmsCheckBox4.Name = "DmsCheckBox4"
        Me.DmsCheckBox4.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox4.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox4.Properties.Caption = "Repair"
        Me.DmsCheckBox4.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox4.RecordName = "JobCard"
        Me.DmsCheckBox4.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox4.Svmc = 4
        Me.DmsCheckBox4.TabIndex = 3
        Me.DmsCheckBox4.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox4.TextImageRelation = Nothing
        Me.DmsCheckBox4.UseVisualStyleBackColor = False
        Me.DmsCheckBox4.Vmc = 1
        '
        'DmsCheckBox3
        '
        Me.DmsCheckBox3.Amc = 156
        Me.DmsCheckBox3.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox3.DmsDataControl = Nothing
        Me.DmsCheckBox3.enabled = True
        Me.DmsCheckBox3.FlatStyle = "Flat"
        Me.DmsCheckBox3.Location = New System.Drawing.Point(24, 24)
        Me.DmsCheckBox3.Name = "DmsCheckBox3"
        Me.DmsCheckBox3.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox3.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox3.Properties.Caption = "Oil Change Service"
        Me.DmsCheckBox3.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox3.RecordName = "JobCard"
        Me.DmsCheckBox3.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox3.Svmc = 3
        Me.DmsCheckBox3.TabIndex = 2
        Me.DmsCheckBox3.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox3.TextImageRelation = Nothing
        Me.DmsCheckBox3.UseVisualStyleBackColor = False
        Me.DmsCheckBox3.Vmc = 1
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 156
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.DmsDataControl = Nothing
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = "Flat"
        Me.DmsCheckBox2.Location = New System.Drawing.Point(24, 49)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox2.Properties.Caption = "Inspection Service"
        Me.DmsCheckBox2.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.RecordName = "JobCard"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox2.Svmc = 2
        Me.DmsCheckBox2.TabIndex = 1
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = False
        Me.DmsCheckBox2.Vmc = 1
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 156
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(24, 99)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Interval Service Inspection"
        Me.DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.RecordName = "JobCard"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(152, 20)
        Me.DmsCheckBox1.Svmc = 1
        Me.DmsCheckBox1.TabIndex = 0
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtNoVms)
        Me.GroupBox2.Controls.Add(Me.DmsCheckBox13)
        Me.GroupBox2.Controls.Add(Me.DmsCheckBox12)
        Me.GroupBox2.Controls.Add(Me.DmsCheckBox11)
        Me.GroupBox2.Controls.Add(Me.DmsCheckBox10)
        Me.GroupBox2.Controls.Add(Me.DmsCheckBox9)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 363)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(624, 88)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Marketing Preferences"
        '
        'txtNoVms
        '
        Me.txtNoVms.Amc = 156
        Me.txtNoVms.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.txtNoVms.DmsDataControl = Nothing
        Me.txtNoVms.enabled = True
        Me.txtNoVms.FlatStyle = "Flat"
        Me.txtNoVms.Location = New System.Drawing.Point(400, 50)
        Me.txtNoVms.Name = "txtNoVms"
        Me.txtNoVms.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNoVms.Properties.Appearance.Options.UseFont = True
        Me.txtNoVms.Properties.Caption = "Do not upload to VMS"
        Me.txtNoVms.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtNoVms.RecordName = "JobCard"
        Me.txtNoVms.Size = New System.Drawing.Size(168, 20)
        Me.txtNoVms.Svmc = 30
        Me.txtNoVms.TabIndex = 13
        Me.txtNoVms.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.txtNoVms.TextImageRelation = Nothing
        Me.txtNoVms.UseVisualStyleBackColor = False
        Me.txtNoVms.Visible = False
        Me.txtNoVms.Vmc = 1
        '
        'DmsCheckBox13
        '
        Me.DmsCheckBox13.Amc = 156
        Me.DmsCheckBox13.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox13.DmsDataControl = Nothing
        Me.DmsCheckBox13.enabled = True
        Me.DmsCheckBox13.FlatStyle = "Flat"
        Me.DmsCheckBox13.Location = New System.Drawing.Point(200, 50)
        Me.DmsCheckBox13.Name = "DmsCheckBox13"
        Me.DmsCheckBox13.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox13.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox13.Properties.Caption = "Allow Contact by SMS?"
        Me.DmsCheckBox13.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox13.RecordName = "JobCard"
        Me.DmsCheckBox13.Size = New System.Drawing.Size(168, 20)
        Me.DmsCheckBox13.Svmc = 14
        Me.DmsCheckBox13.TabIndex = 12
        Me.DmsCheckBox13.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox13.TextImageRelation = Nothing
        Me.DmsCheckBox13.UseVisualStyleBackColor = False
        Me.DmsCheckBox13.Vmc = 1
        '
        'DmsCheckBox12
        '
        Me.DmsCheckBox12.Amc = 156
        Me.DmsCheckBox12.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox12.DmsDataControl = Nothing
        Me.DmsCheckBox12.enabled = True
        Me.DmsCheckBox12.FlatStyle = "Flat"
        Me.DmsCheckBox12.Location = New System.Drawing.Point(24, 50)
        Me.DmsCheckBox12.Name = "DmsCheckBox12"
        Me.DmsCheckBox12.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox12.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox12.Properties.Caption = "Allow Contact by Email?"
        Me.DmsCheckBox12.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox12.RecordName = "JobCard"
        Me.DmsCheckBox12.Size = New System.Drawing.Size(168, 20)
        Me.DmsCheckBox12.Svmc = 13
        Me.DmsCheckBox12.TabIndex = 11
        Me.DmsCheckBox12.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox12.TextImageRelation = Nothing
        Me.DmsCheckBox12.UseVisualStyleBackColor = False
        Me.DmsCheckBox12.Vmc = 1
        '
        'DmsCheckBox11
        '
        Me.DmsCheckBox11.Amc = 156
        Me.DmsCheckBox11.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox11.DmsDataControl = Nothing
        Me.DmsCheckBox11.enabled = True
        Me.DmsCheckBox11.FlatStyle = "Flat"
        Me.DmsCheckBox11.Location = New System.Drawing.Point(400, 26)
        Me.DmsCheckBox11.Name = "DmsCheckBox11"
        Me.DmsCheckBox11.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox11.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox11.Properties.Caption = "Allow Contact by Letter?"
        Me.DmsCheckBox11.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox11.RecordName = "JobCard"
        Me.DmsCheckBox11.Size = New System.Drawing.Size(168, 20)
        Me.DmsCheckBox11.Svmc = 12
        Me.DmsCheckBox11.TabIndex = 10
        Me.DmsCheckBox11.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox11.TextImageRelation = Nothing
        Me.DmsCheckBox11.UseVisualStyleBackColor = False
        Me.DmsCheckBox11.Vmc = 1
        '
        'DmsCheckBox10
        '
        Me.DmsCheckBox10.Amc = 156
        Me.DmsCheckBox10.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox10.DmsDataControl = Nothing
        Me.DmsCheckBox10.enabled = True
        Me.DmsCheckBox10.FlatStyle = "Flat"
        Me.DmsCheckBox10.Location = New System.Drawing.Point(200, 26)
        Me.DmsCheckBox10.Name = "DmsCheckBox10"
        Me.DmsCheckBox10.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox10.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox10.Properties.Caption = "Allow Contact by Phone?"
        Me.DmsCheckBox10.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox10.RecordName = "JobCard"
        Me.DmsCheckBox10.Size = New System.Drawing.Size(168, 20)
        Me.DmsCheckBox10.Svmc = 11
        Me.DmsCheckBox10.TabIndex = 9
        Me.DmsCheckBox10.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox10.TextImageRelation = Nothing
        Me.DmsCheckBox10.UseVisualStyleBackColor = False
        Me.DmsCheckBox10.Vmc = 1
        '
        'DmsCheckBox9
        '
        Me.DmsCheckBox9.Amc = 156
        Me.DmsCheckBox9.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox9.DmsDataControl = Nothing
        Me.DmsCheckBox9.enabled = True
        Me.DmsCheckBox9.FlatStyle = "Flat"
        Me.DmsCheckBox9.Location = New System.Drawing.Point(24, 26)
        Me.DmsCheckBox9.Name = "DmsCheckBox9"
        Me.DmsCheckBox9.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox9.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox9.Properties.Caption = "Allow Brand Marketing"
        Me.DmsCheckBox9.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox9.RecordName = "JobCard"
        Me.DmsCheckBox9.Size = New System.Drawing.Size(168, 20)
        Me.DmsCheckBox9.Svmc = 10
        Me.DmsCheckBox9.TabIndex = 8
        Me.DmsCheckBox9.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox9.TextImageRelation = Nothing
        Me.DmsCheckBox9.UseVisualStyleBackColor = False
        Me.DmsCheckBox9.Vmc = 1
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(23, 458)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(145, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Franchise Transaction Number"
        Me.Label2.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 156
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(187, 458)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "JobCard"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(232, 24)
        Me.DmsTextBox2.Svmc = 44
        Me.DmsTextBox2.TabIndex = 4
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.StringT
        Me.DmsTextBox2.Vmc = 1
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(23, 503)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(71, 13)
        Me.DmsLabel1.TabIndex = 7
        Me.DmsLabel1.Text = "Warranty date"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'warrantyDate
        '
        Me.warrantyDate.Amc = 156
        Me.warrantyDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.warrantyDate.Appearance.Options.UseFont = True
        Me.warrantyDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.warrantyDate.DmsDataControl = Nothing
        Me.warrantyDate.IsModified = False
        Me.warrantyDate.IsSage = False
        Me.warrantyDate.Location = New System.Drawing.Point(187, 503)
        Me.warrantyDate.MultiLine = False
        Me.warrantyDate.MultiLineSeperator = "ü"
        Me.warrantyDate.Name = "warrantyDate"
        Me.warrantyDate.Password = False
        Me.warrantyDate.RecordName = "JobCard"
        Me.warrantyDate.SelectionStart = 0
        Me.warrantyDate.Size = New System.Drawing.Size(150, 24)
        Me.warrantyDate.Svmc = 45
        Me.warrantyDate.TabIndex = 6
        Me.warrantyDate.Type = DorleVo.DmsTextBox.DataType.DateT
        Me.warrantyDate.Vmc = 1
        '
        'frmVolksWagenReception
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(651, 572)
        Me.ControlBox = False
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.warrantyDate)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.IconOptions.Icon = CType(resources.GetObject("frmVolksWagenReception.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmVolksWagenReception"
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.warrantyDate, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.DmsCheckBox42.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox41.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox40.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox39.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox38.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox37.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox36.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox35.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox34.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox33.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox17.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox32.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox31.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox30.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox29.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox28.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox27.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox26.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox25.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox24.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox23.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox22.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox21.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox20.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox19.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox18.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.txtNoVms.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox3 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox4 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox5 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox6 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox7 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox8 As DorleVo.DmsCheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents DmsCheckBox9 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox10 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox11 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox12 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox13 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox14 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox15 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox16 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox18 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox19 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox20 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox21 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox22 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox23 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox24 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox25 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox26 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox27 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox28 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox29 As DorleVo.DmsCheckBox
    Friend WithEvents txtNoVms As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox30 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox31 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox32 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox17 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox33 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox34 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox35 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox36 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox40 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox39 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox38 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox41 As DorleVo.DmsCheckBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox42 As DorleVo.DmsCheckBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents warrantyDate As DorleVo.DmsTextBox
    Friend WithEvents DmsCheckBox37 As DorleVo.DmsCheckBox
End Class
