<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMimetoInvestigate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMimetoInvestigate))
        Me.txtVrm = New DorleVo.DmsTextBox
        Me.Label1 = New DorleVo.DmsLabel
        Me.boxSearch = New System.Windows.Forms.GroupBox
        Me.DmsButton1 = New DorleVo.DmsButton
        Me.lvwSearch = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.boxItem = New System.Windows.Forms.GroupBox
        Me.lvwHistory = New System.Windows.Forms.ListView
        Me.ColumnHeader14 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader15 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader16 = New System.Windows.Forms.ColumnHeader
        Me.DmsTextBox6 = New DorleVo.DmsTextBox
        Me.DmsTextBox5 = New DorleVo.DmsTextBox
        Me.DmsTextBox4 = New DorleVo.DmsTextBox
        Me.DmsTextBox3 = New DorleVo.DmsTextBox
        Me.Label10 = New DorleVo.DmsLabel
        Me.Label9 = New DorleVo.DmsLabel
        Me.Label8 = New DorleVo.DmsLabel
        Me.Label7 = New DorleVo.DmsLabel
        Me.DmsTextBox2 = New DorleVo.DmsTextBox
        Me.Label6 = New DorleVo.DmsLabel
        Me.Label5 = New DorleVo.DmsLabel
        Me.DmsTextBox1 = New DorleVo.DmsTextBox
        Me.Label4 = New DorleVo.DmsLabel
        Me.Label3 = New DorleVo.DmsLabel
        Me.Label2 = New DorleVo.DmsLabel
        Me.lwvDates = New System.Windows.Forms.ListView
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader12 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader13 = New System.Windows.Forms.ColumnHeader
        Me.DmsButton2 = New DorleVo.DmsButton
        Me.boxSearch.SuspendLayout()
        Me.boxItem.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 658)
        Me.StatusBar1.Size = New System.Drawing.Size(1008, 24)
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
        'txtVrm
        '
        Me.txtVrm.Amc = 1
        Me.txtVrm.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.txtVrm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVrm.IsSage = False
        Me.txtVrm.Location = New System.Drawing.Point(48, 24)
        Me.txtVrm.MultiLine = False
        Me.txtVrm.MultiLineSeperator = "ü"
        Me.txtVrm.Name = "txtVrm"
        Me.txtVrm.Password = False
        Me.txtVrm.RecordName = "search"
        Me.txtVrm.SelectionStart = 0
        Me.txtVrm.Size = New System.Drawing.Size(104, 24)
        Me.txtVrm.Svmc = 0
        Me.txtVrm.TabIndex = 1
        Me.txtVrm.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtVrm.Vmc = 0
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(21, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "VRM"
        Me.Label1.TextAlign = Nothing
        '
        'boxSearch
        '
        Me.boxSearch.Controls.Add(Me.DmsButton1)
        Me.boxSearch.Controls.Add(Me.lvwSearch)
        Me.boxSearch.Controls.Add(Me.Label1)
        Me.boxSearch.Controls.Add(Me.txtVrm)
        Me.boxSearch.Location = New System.Drawing.Point(8, 8)
        Me.boxSearch.Name = "boxSearch"
        Me.boxSearch.Size = New System.Drawing.Size(992, 208)
        Me.boxSearch.TabIndex = 3
        Me.boxSearch.TabStop = False
        Me.boxSearch.Text = "Vehicle Search"
        '
        'DmsButton1
        '
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(64, 56)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(88, 24)
        Me.DmsButton1.TabIndex = 4
        Me.DmsButton1.Text = "Search"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'lvwSearch
        '
        Me.lvwSearch.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvwSearch.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.lvwSearch.FullRowSelect = True
        Me.lvwSearch.Location = New System.Drawing.Point(168, 24)
        Me.lvwSearch.MultiSelect = False
        Me.lvwSearch.Name = "lvwSearch"
        Me.lvwSearch.Size = New System.Drawing.Size(808, 168)
        Me.lvwSearch.TabIndex = 3
        Me.lvwSearch.UseCompatibleStateImageBehavior = False
        Me.lvwSearch.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "VRM"
        Me.ColumnHeader1.Width = 79
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Customer"
        Me.ColumnHeader2.Width = 156
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Make"
        Me.ColumnHeader3.Width = 106
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "Model"
        Me.ColumnHeader4.Width = 251
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Is in MIMETO System"
        Me.ColumnHeader5.Width = 153
        '
        'boxItem
        '
        Me.boxItem.Controls.Add(Me.lvwHistory)
        Me.boxItem.Controls.Add(Me.DmsTextBox6)
        Me.boxItem.Controls.Add(Me.DmsTextBox5)
        Me.boxItem.Controls.Add(Me.DmsTextBox4)
        Me.boxItem.Controls.Add(Me.DmsTextBox3)
        Me.boxItem.Controls.Add(Me.Label10)
        Me.boxItem.Controls.Add(Me.Label9)
        Me.boxItem.Controls.Add(Me.Label8)
        Me.boxItem.Controls.Add(Me.Label7)
        Me.boxItem.Controls.Add(Me.DmsTextBox2)
        Me.boxItem.Controls.Add(Me.Label6)
        Me.boxItem.Controls.Add(Me.Label5)
        Me.boxItem.Controls.Add(Me.DmsTextBox1)
        Me.boxItem.Controls.Add(Me.Label4)
        Me.boxItem.Controls.Add(Me.Label3)
        Me.boxItem.Controls.Add(Me.Label2)
        Me.boxItem.Controls.Add(Me.lwvDates)
        Me.boxItem.Location = New System.Drawing.Point(8, 224)
        Me.boxItem.Name = "boxItem"
        Me.boxItem.Size = New System.Drawing.Size(992, 392)
        Me.boxItem.TabIndex = 4
        Me.boxItem.TabStop = False
        Me.boxItem.Text = "Selected Item Data"
        '
        'lvwHistory
        '
        Me.lvwHistory.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lvwHistory.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader14, Me.ColumnHeader15, Me.ColumnHeader16})
        Me.lvwHistory.FullRowSelect = True
        Me.lvwHistory.Location = New System.Drawing.Point(16, 248)
        Me.lvwHistory.MultiSelect = False
        Me.lvwHistory.Name = "lvwHistory"
        Me.lvwHistory.Size = New System.Drawing.Size(960, 128)
        Me.lvwHistory.TabIndex = 16
        Me.lvwHistory.UseCompatibleStateImageBehavior = False
        Me.lvwHistory.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader14
        '
        Me.ColumnHeader14.Text = "Date"
        Me.ColumnHeader14.Width = 104
        '
        'ColumnHeader15
        '
        Me.ColumnHeader15.Text = "Action"
        Me.ColumnHeader15.Width = 548
        '
        'ColumnHeader16
        '
        Me.ColumnHeader16.Text = "Staff"
        Me.ColumnHeader16.Width = 275
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 15
        Me.DmsTextBox6.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(872, 160)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "itemdata"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 15
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox6.Vmc = 0
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 14
        Me.DmsTextBox5.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(720, 160)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "itemdata"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 14
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox5.Vmc = 0
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 13
        Me.DmsTextBox4.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(592, 160)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "itemdata"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(32, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 13
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox4.Vmc = 0
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 12
        Me.DmsTextBox3.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(464, 160)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "itemdata"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(32, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 12
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox3.Vmc = 0
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(848, 160)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(12, 13)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "on"
        Me.Label10.TextAlign = Nothing
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(640, 160)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 13)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Next Action"
        Me.Label9.TextAlign = Nothing
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(520, 160)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(58, 13)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "MIMETO Branch"
        Me.Label8.TextAlign = Nothing
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(336, 160)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(116, 13)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Marketing Profile Branch"
        Me.Label7.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 11
        Me.DmsTextBox2.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(224, 160)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "itemdata"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 7
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox2.Vmc = 0
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(144, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(61, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Last Contact"
        Me.Label6.TextAlign = Nothing
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(16, 160)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Job Type"
        Me.Label5.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 10
        Me.DmsTextBox1.BackColor = System.Drawing.Color.FromArgb(207, 221, 238)
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(72, 160)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "itemdata"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(56, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 4
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        '
        'Label4
        '
        Me.Label4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Appearance.Options.UseFont = True
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(16, 136)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "MIMETO Current"
        Me.Label4.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Appearance.Options.UseFont = True
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(16, 224)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "MIMETO History"
        Me.Label3.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Appearance.Options.UseFont = True
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Dates"
        Me.Label2.TextAlign = Nothing
        '
        'lwvDates
        '
        Me.lwvDates.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lwvDates.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11, Me.ColumnHeader12, Me.ColumnHeader13})
        Me.lwvDates.FullRowSelect = True
        Me.lwvDates.Location = New System.Drawing.Point(16, 40)
        Me.lwvDates.Name = "lwvDates"
        Me.lwvDates.Size = New System.Drawing.Size(960, 72)
        Me.lwvDates.TabIndex = 0
        Me.lwvDates.UseCompatibleStateImageBehavior = False
        Me.lwvDates.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Next Service"
        Me.ColumnHeader6.Width = 110
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Service Actioned"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader7.Width = 110
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Next MOT"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader8.Width = 110
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "MOT Actioned"
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader9.Width = 110
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "Next VHC"
        Me.ColumnHeader10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader10.Width = 110
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "Next PMI"
        Me.ColumnHeader11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader11.Width = 110
        '
        'ColumnHeader12
        '
        Me.ColumnHeader12.Text = "Next VOSA"
        Me.ColumnHeader12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader12.Width = 110
        '
        'ColumnHeader13
        '
        Me.ColumnHeader13.Text = "Date in MIMETO"
        Me.ColumnHeader13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader13.Width = 110
        '
        'DmsButton2
        '
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(912, 624)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(80, 24)
        Me.DmsButton2.TabIndex = 5
        Me.DmsButton2.Text = "Close"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'frmMimetoInvestigate
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1008, 682)
        Me.Controls.Add(Me.DmsButton2)
        Me.Controls.Add(Me.boxItem)
        Me.Controls.Add(Me.boxSearch)
        Me.Name = "frmMimetoInvestigate"
        Me.Text = "Vehicle Investigator"
        Me.Controls.SetChildIndex(Me.boxSearch, 0)
        Me.Controls.SetChildIndex(Me.boxItem, 0)
        Me.Controls.SetChildIndex(Me.DmsButton2, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.boxSearch.ResumeLayout(False)
        Me.boxSearch.PerformLayout()
        Me.boxItem.ResumeLayout(False)
        Me.boxItem.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtVrm As DorleVo.DmsTextBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents boxSearch As System.Windows.Forms.GroupBox
    Friend WithEvents lvwSearch As System.Windows.Forms.ListView
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents boxItem As System.Windows.Forms.GroupBox
    Friend WithEvents lwvDates As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader13 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents lvwHistory As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader14 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader15 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader16 As System.Windows.Forms.ColumnHeader
End Class
