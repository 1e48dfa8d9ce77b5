<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFordLabourCodes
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFordLabourCodes))
        Me.LabourCodeTextBox = New DorleVo.DmsTextBox
        Me.LabourCodeLabel = New DorleVo.DmsLabel
        Me.btnAddJob = New DorleVo.DmsButton
        Me.LabourDescTextBox = New DorleVo.DmsTextBox
        Me.SubmitLabourCodeButton = New DorleVo.DmsButton
        Me.LabourDescLabel = New DorleVo.DmsLabel
        Me.OpCodeLabel = New DorleVo.DmsLabel
        Me.OpCodeTextBox = New DorleVo.DmsTextBox
        Me.HoursLabel = New DorleVo.DmsLabel
        Me.HoursTextBox = New DorleVo.DmsTextBox
        Me.btnAddJob2 = New DorleVo.DmsButton
        Me.DmsTextBox1 = New DorleVo.DmsTextBox
        Me.DmsTextBox2 = New DorleVo.DmsTextBox
        Me.DmsTextBox3 = New DorleVo.DmsTextBox
        Me.DmsTextBox4 = New DorleVo.DmsTextBox
        Me.DmsTextBox5 = New DorleVo.DmsTextBox
        Me.DmsLabel1 = New DorleVo.DmsLabel
        Me.DmsLabel2 = New DorleVo.DmsLabel
        Me.DmsLabel3 = New DorleVo.DmsLabel
        Me.DmsLabel4 = New DorleVo.DmsLabel
        Me.DmsLabel5 = New DorleVo.DmsLabel
        Me.DmsLabel6 = New DorleVo.DmsLabel
        Me.DmsTextBox6 = New DorleVo.DmsTextBox
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 762)
        Me.StatusBar1.Size = New System.Drawing.Size(0, 0)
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
        'LabourCodeTextBox
        '
        Me.LabourCodeTextBox.Amc = 1
        Me.LabourCodeTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.LabourCodeTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabourCodeTextBox.IsSage = False
        Me.LabourCodeTextBox.Location = New System.Drawing.Point(127, 32)
        Me.LabourCodeTextBox.MultiLine = False
        Me.LabourCodeTextBox.MultiLineSeperator = "ü"
        Me.LabourCodeTextBox.Name = "LabourCodeTextBox"
        Me.LabourCodeTextBox.Password = False
        Me.LabourCodeTextBox.RecordName = "Request"
        Me.LabourCodeTextBox.SelectionStart = 0
        Me.LabourCodeTextBox.Size = New System.Drawing.Size(204, 24)
        Me.LabourCodeTextBox.Svmc = 0
        Me.LabourCodeTextBox.TabIndex = 13
        Me.LabourCodeTextBox.Type = DorleVo.DmsTextBox.DataType.AplhaNumeric
        Me.LabourCodeTextBox.Vmc = 0
        '
        'LabourCodeLabel
        '
        Me.LabourCodeLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabourCodeLabel.ImageAlign = Nothing
        Me.LabourCodeLabel.Location = New System.Drawing.Point(29, 32)
        Me.LabourCodeLabel.Name = "LabourCodeLabel"
        Me.LabourCodeLabel.Size = New System.Drawing.Size(48, 13)
        Me.LabourCodeLabel.TabIndex = 14
        Me.LabourCodeLabel.Text = "LON Code"
        Me.LabourCodeLabel.TextAlign = Nothing
        '
        'btnAddJob
        '
        Me.btnAddJob.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddJob.Appearance.Options.UseFont = True
        Me.btnAddJob.DefaultButton = False
        Me.btnAddJob.Enabled = False
        Me.btnAddJob.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddJob.Location = New System.Drawing.Point(348, 333)
        Me.btnAddJob.Name = "btnAddJob"
        Me.btnAddJob.Size = New System.Drawing.Size(109, 23)
        Me.btnAddJob.TabIndex = 20
        Me.btnAddJob.Text = "Add LON14"
        Me.btnAddJob.UseVisualStyleBackColor = False
        '
        'LabourDescTextBox
        '
        Me.LabourDescTextBox.Amc = 2
        Me.LabourDescTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.LabourDescTextBox.Enabled = False
        Me.LabourDescTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabourDescTextBox.IsSage = False
        Me.LabourDescTextBox.Location = New System.Drawing.Point(127, 66)
        Me.LabourDescTextBox.MultiLine = False
        Me.LabourDescTextBox.MultiLineSeperator = "ü"
        Me.LabourDescTextBox.Name = "LabourDescTextBox"
        Me.LabourDescTextBox.Password = False
        Me.LabourDescTextBox.RecordName = "Response"
        Me.LabourDescTextBox.SelectionStart = 0
        Me.LabourDescTextBox.Size = New System.Drawing.Size(330, 24)
        Me.LabourDescTextBox.Svmc = 0
        Me.LabourDescTextBox.TabIndex = 21
        Me.LabourDescTextBox.Type = DorleVo.DmsTextBox.DataType.AplhaNumeric
        Me.LabourDescTextBox.Vmc = 0
        '
        'SubmitLabourCodeButton
        '
        Me.SubmitLabourCodeButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubmitLabourCodeButton.Appearance.Options.UseFont = True
        Me.SubmitLabourCodeButton.DefaultButton = False
        Me.SubmitLabourCodeButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SubmitLabourCodeButton.Location = New System.Drawing.Point(348, 32)
        Me.SubmitLabourCodeButton.Name = "SubmitLabourCodeButton"
        Me.SubmitLabourCodeButton.Size = New System.Drawing.Size(109, 23)
        Me.SubmitLabourCodeButton.TabIndex = 22
        Me.SubmitLabourCodeButton.Text = "Submit"
        Me.SubmitLabourCodeButton.UseVisualStyleBackColor = False
        '
        'LabourDescLabel
        '
        Me.LabourDescLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabourDescLabel.ImageAlign = Nothing
        Me.LabourDescLabel.Location = New System.Drawing.Point(29, 66)
        Me.LabourDescLabel.Name = "LabourDescLabel"
        Me.LabourDescLabel.Size = New System.Drawing.Size(89, 13)
        Me.LabourDescLabel.TabIndex = 23
        Me.LabourDescLabel.Text = "Labour Description"
        Me.LabourDescLabel.TextAlign = Nothing
        '
        'OpCodeLabel
        '
        Me.OpCodeLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.OpCodeLabel.ImageAlign = Nothing
        Me.OpCodeLabel.Location = New System.Drawing.Point(29, 332)
        Me.OpCodeLabel.Name = "OpCodeLabel"
        Me.OpCodeLabel.Size = New System.Drawing.Size(60, 13)
        Me.OpCodeLabel.TabIndex = 24
        Me.OpCodeLabel.Text = "LON14 Code"
        Me.OpCodeLabel.TextAlign = Nothing
        '
        'OpCodeTextBox
        '
        Me.OpCodeTextBox.Amc = 3
        Me.OpCodeTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.OpCodeTextBox.Enabled = False
        Me.OpCodeTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpCodeTextBox.IsSage = False
        Me.OpCodeTextBox.Location = New System.Drawing.Point(127, 332)
        Me.OpCodeTextBox.MultiLine = False
        Me.OpCodeTextBox.MultiLineSeperator = "ü"
        Me.OpCodeTextBox.Name = "OpCodeTextBox"
        Me.OpCodeTextBox.Password = False
        Me.OpCodeTextBox.RecordName = "Response"
        Me.OpCodeTextBox.SelectionStart = 0
        Me.OpCodeTextBox.Size = New System.Drawing.Size(204, 24)
        Me.OpCodeTextBox.Svmc = 0
        Me.OpCodeTextBox.TabIndex = 25
        Me.OpCodeTextBox.Type = DorleVo.DmsTextBox.DataType.AplhaNumeric
        Me.OpCodeTextBox.Vmc = 0
        '
        'HoursLabel
        '
        Me.HoursLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.HoursLabel.ImageAlign = Nothing
        Me.HoursLabel.Location = New System.Drawing.Point(29, 99)
        Me.HoursLabel.Name = "HoursLabel"
        Me.HoursLabel.Size = New System.Drawing.Size(28, 13)
        Me.HoursLabel.TabIndex = 26
        Me.HoursLabel.Text = "Hours"
        Me.HoursLabel.TextAlign = Nothing
        '
        'HoursTextBox
        '
        Me.HoursTextBox.Amc = 4
        Me.HoursTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.HoursTextBox.Enabled = False
        Me.HoursTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HoursTextBox.IsSage = False
        Me.HoursTextBox.Location = New System.Drawing.Point(127, 96)
        Me.HoursTextBox.MultiLine = False
        Me.HoursTextBox.MultiLineSeperator = "ü"
        Me.HoursTextBox.Name = "HoursTextBox"
        Me.HoursTextBox.Password = False
        Me.HoursTextBox.RecordName = "Response"
        Me.HoursTextBox.SelectionStart = 0
        Me.HoursTextBox.Size = New System.Drawing.Size(86, 24)
        Me.HoursTextBox.Svmc = 0
        Me.HoursTextBox.TabIndex = 27
        Me.HoursTextBox.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.HoursTextBox.Vmc = 0
        '
        'btnAddJob2
        '
        Me.btnAddJob2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddJob2.Appearance.Options.UseFont = True
        Me.btnAddJob2.DefaultButton = False
        Me.btnAddJob2.Enabled = False
        Me.btnAddJob2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddJob2.Location = New System.Drawing.Point(472, 333)
        Me.btnAddJob2.Name = "btnAddJob2"
        Me.btnAddJob2.Size = New System.Drawing.Size(109, 23)
        Me.btnAddJob2.TabIndex = 28
        Me.btnAddJob2.Text = "Add LON Code"
        Me.btnAddJob2.UseVisualStyleBackColor = False
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 5
        Me.DmsTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(127, 126)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Response"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(330, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 29
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.AplhaNumeric
        Me.DmsTextBox1.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 6
        Me.DmsTextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox2.Enabled = False
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(127, 156)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Response"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(330, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 30
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.AplhaNumeric
        Me.DmsTextBox2.Vmc = 0
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 7
        Me.DmsTextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox3.Enabled = False
        Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(127, 186)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Response"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(330, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 31
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.AplhaNumeric
        Me.DmsTextBox3.Vmc = 0
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 8
        Me.DmsTextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox4.Enabled = False
        Me.DmsTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(127, 216)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "Response"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(330, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 32
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.AplhaNumeric
        Me.DmsTextBox4.Vmc = 0
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 9
        Me.DmsTextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox5.Enabled = False
        Me.DmsTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(127, 246)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "Response"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(330, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 33
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.AplhaNumeric
        Me.DmsTextBox5.Vmc = 0
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(29, 126)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(29, 13)
        Me.DmsLabel1.TabIndex = 34
        Me.DmsLabel1.Text = "Group"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(29, 156)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(35, 13)
        Me.DmsLabel2.TabIndex = 35
        Me.DmsLabel2.Text = "Section"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(29, 186)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(80, 13)
        Me.DmsLabel3.TabIndex = 36
        Me.DmsLabel3.Text = "Operation Group"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'DmsLabel4
        '
        Me.DmsLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel4.ImageAlign = Nothing
        Me.DmsLabel4.Location = New System.Drawing.Point(29, 216)
        Me.DmsLabel4.Name = "DmsLabel4"
        Me.DmsLabel4.Size = New System.Drawing.Size(48, 13)
        Me.DmsLabel4.TabIndex = 37
        Me.DmsLabel4.Text = "Operation"
        Me.DmsLabel4.TextAlign = Nothing
        '
        'DmsLabel5
        '
        Me.DmsLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel5.ImageAlign = Nothing
        Me.DmsLabel5.Location = New System.Drawing.Point(29, 246)
        Me.DmsLabel5.Name = "DmsLabel5"
        Me.DmsLabel5.Size = New System.Drawing.Size(45, 13)
        Me.DmsLabel5.TabIndex = 38
        Me.DmsLabel5.Text = "Condition"
        Me.DmsLabel5.TextAlign = Nothing
        '
        'DmsLabel6
        '
        Me.DmsLabel6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel6.ImageAlign = Nothing
        Me.DmsLabel6.Location = New System.Drawing.Point(29, 278)
        Me.DmsLabel6.Name = "DmsLabel6"
        Me.DmsLabel6.Size = New System.Drawing.Size(53, 13)
        Me.DmsLabel6.TabIndex = 39
        Me.DmsLabel6.Text = "Description"
        Me.DmsLabel6.TextAlign = Nothing
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 10
        Me.DmsTextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox6.Enabled = False
        Me.DmsTextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(127, 278)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "Response"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(330, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 40
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.AplhaNumeric
        Me.DmsTextBox6.Vmc = 0
        '
        'frmFordLabourCodes
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(744, 784)
        Me.ControlBox = False
        Me.Controls.Add(Me.DmsTextBox6)
        Me.Controls.Add(Me.DmsLabel6)
        Me.Controls.Add(Me.DmsLabel5)
        Me.Controls.Add(Me.DmsLabel4)
        Me.Controls.Add(Me.DmsLabel3)
        Me.Controls.Add(Me.DmsLabel2)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.DmsTextBox5)
        Me.Controls.Add(Me.DmsTextBox4)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.btnAddJob2)
        Me.Controls.Add(Me.HoursTextBox)
        Me.Controls.Add(Me.HoursLabel)
        Me.Controls.Add(Me.OpCodeTextBox)
        Me.Controls.Add(Me.OpCodeLabel)
        Me.Controls.Add(Me.LabourDescLabel)
        Me.Controls.Add(Me.SubmitLabourCodeButton)
        Me.Controls.Add(Me.LabourDescTextBox)
        Me.Controls.Add(Me.btnAddJob)
        Me.Controls.Add(Me.LabourCodeLabel)
        Me.Controls.Add(Me.LabourCodeTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MinimumSize = New System.Drawing.Size(746, 786)
        Me.Name = "frmFordLabourCodes"
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.LabourCodeTextBox, 0)
        Me.Controls.SetChildIndex(Me.LabourCodeLabel, 0)
        Me.Controls.SetChildIndex(Me.btnAddJob, 0)
        Me.Controls.SetChildIndex(Me.LabourDescTextBox, 0)
        Me.Controls.SetChildIndex(Me.SubmitLabourCodeButton, 0)
        Me.Controls.SetChildIndex(Me.LabourDescLabel, 0)
        Me.Controls.SetChildIndex(Me.OpCodeLabel, 0)
        Me.Controls.SetChildIndex(Me.OpCodeTextBox, 0)
        Me.Controls.SetChildIndex(Me.HoursLabel, 0)
        Me.Controls.SetChildIndex(Me.HoursTextBox, 0)
        Me.Controls.SetChildIndex(Me.btnAddJob2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox4, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox5, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel2, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel3, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel4, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel5, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel6, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox6, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabourCodeTextBox As DorleVo.DmsTextBox
    Friend WithEvents LabourCodeLabel As DorleVo.DmsLabel
    Friend WithEvents btnAddJob As DorleVo.DmsButton
    Friend WithEvents LabourDescTextBox As DorleVo.DmsTextBox
    Friend WithEvents SubmitLabourCodeButton As DorleVo.DmsButton
    Friend WithEvents LabourDescLabel As DorleVo.DmsLabel
    Friend WithEvents OpCodeLabel As DorleVo.DmsLabel
    Friend WithEvents OpCodeTextBox As DorleVo.DmsTextBox
    Friend WithEvents HoursLabel As DorleVo.DmsLabel
    Friend WithEvents HoursTextBox As DorleVo.DmsTextBox
    Friend WithEvents btnAddJob2 As DorleVo.DmsButton
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel4 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel5 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
End Class
