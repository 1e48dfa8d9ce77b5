<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmJobClockTech
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.txtJobNo = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Timer1 = New System.Windows.Forms.Timer()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.txtTechNo = New DorleVo.DmsTextBox()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.rptTechnician = New DorleVo.DmsReport()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.btnClockOn = New DorleVo.DmsButton()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.btnJobSearch = New DorleVo.DmsButton()
        Me.btnXfer = New DorleVo.DmsButton()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 513)
        Me.StatusBar1.Size = New System.Drawing.Size(888, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imgIcons.ImageSize = New System.Drawing.Size(32, 32)
        Me.imgIcons.ImageStream = Nothing
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 2
        Me.DmsTextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox4.Enabled = False
        Me.DmsTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(112, 80)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "Jobcard"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(120, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 7
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.dbText
        Me.DmsTextBox4.Vmc = 1
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(16, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Reg No"
        Me.Label6.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 46
        Me.DmsTextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox3.Enabled = False
        Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(112, 144)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Jobcard"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(384, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 5
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.dbText
        Me.DmsTextBox3.Vmc = 1
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(16, 144)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Vehicle"
        Me.Label5.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 45
        Me.DmsTextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox2.Enabled = False
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(112, 112)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Jobcard"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(304, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 3
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.dbText
        Me.DmsTextBox2.Vmc = 1
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(16, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Customer"
        Me.Label4.TextAlign = Nothing
        '
        'txtJobNo
        '
        Me.txtJobNo.Amc = 47
        Me.txtJobNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtJobNo.Enabled = False
        Me.txtJobNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtJobNo.IsSage = False
        Me.txtJobNo.Location = New System.Drawing.Point(112, 48)
        Me.txtJobNo.MultiLine = False
        Me.txtJobNo.MultiLineSeperator = "ü"
        Me.txtJobNo.Name = "txtJobNo"
        Me.txtJobNo.Password = False
        Me.txtJobNo.RecordName = "Jobcard"
        Me.txtJobNo.SelectionStart = 0
        Me.txtJobNo.Size = New System.Drawing.Size(64, 24)
        Me.txtJobNo.Svmc = 0
        Me.txtJobNo.TabIndex = 1
        Me.txtJobNo.Type = DorleVo.DmsTextBox.DataType.dbText
        Me.txtJobNo.Vmc = 1
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(16, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Job No"
        Me.Label3.TextAlign = Nothing
        '
        'Label1
        '
        Me.Label1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Appearance.Options.UseFont = True
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 20)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Job Card"
        Me.Label1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Appearance.Options.UseFont = True
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(511, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(170, 20)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Technician Allocation"
        Me.Label2.TextAlign = Nothing
        '
        'Timer1
        '
        Me.Timer1.Interval = 30000
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 3
        Me.DmsTextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox5.Enabled = False
        Me.DmsTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(608, 114)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "Technician"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(264, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 9
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.dbText
        Me.DmsTextBox5.Vmc = 1
        '
        'Label9
        '
        Me.Label9.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.Label9.Appearance.Options.UseBackColor = True
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(512, 114)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 13)
        Me.Label9.TabIndex = 8
        Me.Label9.Text = "Status"
        Me.Label9.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 2
        Me.DmsTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(608, 82)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Technician"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(264, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 7
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.dbText
        Me.DmsTextBox1.Vmc = 1
        '
        'Label8
        '
        Me.Label8.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.Label8.Appearance.Options.UseBackColor = True
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(512, 82)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(27, 13)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Name"
        Me.Label8.TextAlign = Nothing
        '
        'txtTechNo
        '
        Me.txtTechNo.Amc = 1
        Me.txtTechNo.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.txtTechNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTechNo.IsSage = False
        Me.txtTechNo.Location = New System.Drawing.Point(608, 50)
        Me.txtTechNo.MultiLine = False
        Me.txtTechNo.MultiLineSeperator = "ü"
        Me.txtTechNo.Name = "txtTechNo"
        Me.txtTechNo.Password = False
        Me.txtTechNo.RecordName = "Tech"
        Me.txtTechNo.SelectionStart = 0
        Me.txtTechNo.Size = New System.Drawing.Size(120, 24)
        Me.txtTechNo.Svmc = 0
        Me.txtTechNo.TabIndex = 2
        Me.txtTechNo.Type = DorleVo.DmsTextBox.DataType.dbText
        Me.txtTechNo.Vmc = 1
        '
        'Label7
        '
        Me.Label7.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.Label7.Appearance.Options.UseBackColor = True
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(512, 50)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(66, 13)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Technician No"
        Me.Label7.TextAlign = Nothing
        '
        'rptTechnician
        '
        Me.rptTechnician.AllowColumnMove = False
        Me.rptTechnician.AllowSort = False
        Me.rptTechnician.AllowUpdate = False
        Me.rptTechnician.AllowUpdateOnBlur = False
        Me.rptTechnician.AlternatingRows = True
        Me.rptTechnician.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptTechnician.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptTechnician.Appearance.Options.UseFont = True
        Me.rptTechnician.AutoFilter = True
        Me.rptTechnician.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptTechnician.CaptionHeight = 17
        Me.rptTechnician.CollapseColor = System.Drawing.Color.Black
        Me.rptTechnician.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptTechnician.DataMember = ""
        Me.rptTechnician.DataSource = Nothing
        Me.rptTechnician.DataView = Nothing
        Me.rptTechnician.DmsDataControl = Nothing
        Me.rptTechnician.ExpandColor = System.Drawing.Color.Black
        Me.rptTechnician.FetchRowStyles = True
        Me.rptTechnician.FilterBar = False
        Me.rptTechnician.GroupBar = False
        Me.rptTechnician.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptTechnician.GroupSummary = DorleVo.DmsReport.GroupFooterMode.gfSummary
        Me.rptTechnician.Heading = "Report"
        Me.rptTechnician.Location = New System.Drawing.Point(10, 250)
        Me.rptTechnician.MainViewStyle = DorleVo.DmsReport.ViewStyles.vsTreeView
        Me.rptTechnician.MarqueeStyle = Nothing
        Me.rptTechnician.MultiSelect = False
        Me.rptTechnician.Name = "rptTechnician"
        Me.rptTechnician.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptTechnician.ScrollTrack = False
        Me.rptTechnician.ShowSelectedCell = True
        Me.rptTechnician.Size = New System.Drawing.Size(870, 257)
        Me.rptTechnician.SourceDataView = Nothing
        Me.rptTechnician.TabIndex = 1
        Me.rptTechnician.TabStop = False
        Me.rptTechnician.ToolTipController = Nothing
        Me.rptTechnician.WrapCellPointer = True
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(792, 183)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.TabStop = False
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnClockOn
        '
        Me.btnClockOn.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClockOn.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClockOn.Appearance.Options.UseFont = True
        Me.btnClockOn.DefaultButton = False
        Me.btnClockOn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClockOn.Location = New System.Drawing.Point(696, 183)
        Me.btnClockOn.Name = "btnClockOn"
        Me.btnClockOn.Size = New System.Drawing.Size(75, 23)
        Me.btnClockOn.TabIndex = 2
        Me.btnClockOn.TabStop = False
        Me.btnClockOn.Text = "Clock On"
        Me.btnClockOn.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Appearance.Options.UseFont = True
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(16, 214)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(158, 20)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Technicians Activity"
        Me.Label10.TextAlign = Nothing
        '
        'btnJobSearch
        '
        Me.btnJobSearch.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnJobSearch.Appearance.Options.UseFont = True
        Me.btnJobSearch.DefaultButton = False
        Me.btnJobSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnJobSearch.Location = New System.Drawing.Point(216, 48)
        Me.btnJobSearch.Name = "btnJobSearch"
        Me.btnJobSearch.Size = New System.Drawing.Size(75, 23)
        Me.btnJobSearch.TabIndex = 11
        Me.btnJobSearch.Text = "Search"
        Me.btnJobSearch.UseVisualStyleBackColor = False
        '
        'btnXfer
        '
        Me.btnXfer.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnXfer.Appearance.Options.UseFont = True
        Me.btnXfer.DefaultButton = False
        Me.btnXfer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnXfer.Location = New System.Drawing.Point(744, 50)
        Me.btnXfer.Name = "btnXfer"
        Me.btnXfer.Size = New System.Drawing.Size(75, 23)
        Me.btnXfer.TabIndex = 12
        Me.btnXfer.TabStop = False
        Me.btnXfer.Text = "Transfer"
        Me.btnXfer.UseVisualStyleBackColor = False
        '
        'frmJobClockTech
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(888, 537)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnXfer)
        Me.Controls.Add(Me.btnJobSearch)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtJobNo)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DmsTextBox4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.rptTechnician)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtTechNo)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.btnClockOn)
        Me.Controls.Add(Me.DmsTextBox5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmJobClockTech"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Tag = "POPUP"
        Me.Text = "Allocate Technician"
        Me.Controls.SetChildIndex(Me.DmsTextBox5, 0)
        Me.Controls.SetChildIndex(Me.btnClockOn, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.txtTechNo, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.rptTechnician, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox4, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.txtJobNo, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label10, 0)
        Me.Controls.SetChildIndex(Me.btnJobSearch, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.btnXfer, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents txtJobNo As DorleVo.DmsTextBox
    Friend WithEvents Timer1 As Timer
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents txtTechNo As DorleVo.DmsTextBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents rptTechnician As DorleVo.DmsReport
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents btnClockOn As DorleVo.DmsButton
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents btnJobSearch As DorleVo.DmsButton
    Friend WithEvents btnXfer As DorleVo.DmsButton
End Class
