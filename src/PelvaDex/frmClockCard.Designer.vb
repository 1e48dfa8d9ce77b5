Partial Class frmClockCard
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClockCard))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.DmsTextBox9 = New DorleVo.DmsTextBox
        Me.DmsTextBox1 = New DorleVo.DmsTextBox
        Me.Label2 = New DorleVo.DmsLabel
        Me.Label1 = New DorleVo.DmsLabel
        Me.tblDay1 = New DorleVo.DmsTable
        Me.tblDay7 = New DorleVo.DmsTable
        Me.tblDay6 = New DorleVo.DmsTable
        Me.tblDay5 = New DorleVo.DmsTable
        Me.tblDay4 = New DorleVo.DmsTable
        Me.tblDay3 = New DorleVo.DmsTable
        Me.tblDay2 = New DorleVo.DmsTable
        Me.Label3 = New DorleVo.DmsLabel
        Me.Label4 = New DorleVo.DmsLabel
        Me.Label5 = New DorleVo.DmsLabel
        Me.Label6 = New DorleVo.DmsLabel
        Me.Label7 = New DorleVo.DmsLabel
        Me.Label8 = New DorleVo.DmsLabel
        Me.Label9 = New DorleVo.DmsLabel
        Me.DmsTextBox2 = New DorleVo.DmsTextBox
        Me.DmsTextBox3 = New DorleVo.DmsTextBox
        Me.DmsTextBox4 = New DorleVo.DmsTextBox
        Me.DmsTextBox5 = New DorleVo.DmsTextBox
        Me.DmsTextBox6 = New DorleVo.DmsTextBox
        Me.DmsTextBox7 = New DorleVo.DmsTextBox
        Me.DmsTextBox8 = New DorleVo.DmsTextBox
        Me.Label10 = New DorleVo.DmsLabel
        Me.txtAttendance1 = New DorleVo.DmsTextBox
        Me.txtAttendance2 = New DorleVo.DmsTextBox
        Me.txtAttendance3 = New DorleVo.DmsTextBox
        Me.txtAttendance4 = New DorleVo.DmsTextBox
        Me.txtAttendance5 = New DorleVo.DmsTextBox
        Me.txtAttendance6 = New DorleVo.DmsTextBox
        Me.txtAttendance7 = New DorleVo.DmsTextBox
        Me.Label13 = New DorleVo.DmsLabel
        Me.DmsTextBox32 = New DorleVo.DmsTextBox
        Me.btnUpdate = New DorleVo.DmsButton
        Me.btnPrint = New DorleVo.DmsButton
        Me.txtComments1 = New DorleVo.DmsTextBox
        Me.txtComments2 = New DorleVo.DmsTextBox
        Me.txtComments3 = New DorleVo.DmsTextBox
        Me.txtComments4 = New DorleVo.DmsTextBox
        Me.txtComments5 = New DorleVo.DmsTextBox
        Me.txtComments6 = New DorleVo.DmsTextBox
        Me.txtComments7 = New DorleVo.DmsTextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.BtnAddClocking1 = New DorleVo.DmsButton
        Me.BtnAddClocking2 = New DorleVo.DmsButton
        Me.BtnAddClocking3 = New DorleVo.DmsButton
        Me.BtnAddClocking4 = New DorleVo.DmsButton
        Me.BtnAddClocking5 = New DorleVo.DmsButton
        Me.BtnAddClocking6 = New DorleVo.DmsButton
        Me.BtnAddClocking7 = New DorleVo.DmsButton
        Me.DmsLabel1 = New DorleVo.DmsLabel
        Me.DmsLabel2 = New DorleVo.DmsLabel
        Me.DmsLabel3 = New DorleVo.DmsLabel
        Me.DmsLabel4 = New DorleVo.DmsLabel
        Me.DmsLabel5 = New DorleVo.DmsLabel
        Me.DmsLabel6 = New DorleVo.DmsLabel
        Me.DmsLabel7 = New DorleVo.DmsLabel
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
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
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.DmsTextBox9)
        Me.Panel1.Controls.Add(Me.DmsTextBox1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(908, 56)
        Me.Panel1.TabIndex = 1
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.AIPrompt = ""
        Me.DmsTextBox9.Amc = 1
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.HintText = ""
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(76, 16)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.ReadOnly = True
        Me.DmsTextBox9.RecordName = "ClockCard"
        Me.DmsTextBox9.SelectionStart = CType(0, Object)
        Me.DmsTextBox9.Size = New System.Drawing.Size(155, 26)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 3
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.Character
        Me.DmsTextBox9.Vmc = 0
        Me.DmsTextBox9.WordWrap = False
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 2
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(488, 16)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = True
        Me.DmsTextBox1.RecordName = "ClockCard"
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(120, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 2
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.CharacterDate
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(440, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Date"
        Me.Label2.TextAlign = Nothing
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(45, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Staff"
        Me.Label1.TextAlign = Nothing
        '
        'tblDay1
        '
        Me.tblDay1.AllowManualSort = False
        Me.tblDay1.AllowMultiSelect = False
        Me.tblDay1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblDay1.Appearance.Options.UseFont = True
        Me.tblDay1.Backcolor = System.Drawing.Color.Empty
        Me.tblDay1.Checked = False
        Me.tblDay1.Cols = 0
        Me.tblDay1.ColumnAutoSize = True
        Me.tblDay1.DmsDataControl = Nothing
        Me.tblDay1.Location = New System.Drawing.Point(8, 115)
        Me.tblDay1.Name = "tblDay1"
        Me.tblDay1.NoRefresh = False
        Me.tblDay1.Size = New System.Drawing.Size(120, 64)
        Me.tblDay1.TabIndex = 15
        Me.tblDay1.TableStyle = DorleVo.DmsTable.Style.Normal
        '
        'tblDay7
        '
        Me.tblDay7.AllowManualSort = False
        Me.tblDay7.AllowMultiSelect = False
        Me.tblDay7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblDay7.Appearance.Options.UseFont = True
        Me.tblDay7.Backcolor = System.Drawing.Color.Empty
        Me.tblDay7.Checked = False
        Me.tblDay7.Cols = 0
        Me.tblDay7.ColumnAutoSize = True
        Me.tblDay7.DmsDataControl = Nothing
        Me.tblDay7.Location = New System.Drawing.Point(788, 115)
        Me.tblDay7.Name = "tblDay7"
        Me.tblDay7.NoRefresh = False
        Me.tblDay7.Size = New System.Drawing.Size(120, 64)
        Me.tblDay7.TabIndex = 21
        Me.tblDay7.TableStyle = DorleVo.DmsTable.Style.Normal
        '
        'tblDay6
        '
        Me.tblDay6.AllowManualSort = False
        Me.tblDay6.AllowMultiSelect = False
        Me.tblDay6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblDay6.Appearance.Options.UseFont = True
        Me.tblDay6.Backcolor = System.Drawing.Color.Empty
        Me.tblDay6.Checked = False
        Me.tblDay6.Cols = 0
        Me.tblDay6.ColumnAutoSize = True
        Me.tblDay6.DmsDataControl = Nothing
        Me.tblDay6.Location = New System.Drawing.Point(658, 115)
        Me.tblDay6.Name = "tblDay6"
        Me.tblDay6.NoRefresh = False
        Me.tblDay6.Size = New System.Drawing.Size(120, 64)
        Me.tblDay6.TabIndex = 20
        Me.tblDay6.TableStyle = DorleVo.DmsTable.Style.Normal
        '
        'tblDay5
        '
        Me.tblDay5.AllowManualSort = False
        Me.tblDay5.AllowMultiSelect = False
        Me.tblDay5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblDay5.Appearance.Options.UseFont = True
        Me.tblDay5.Backcolor = System.Drawing.Color.Empty
        Me.tblDay5.Checked = False
        Me.tblDay5.Cols = 0
        Me.tblDay5.ColumnAutoSize = True
        Me.tblDay5.DmsDataControl = Nothing
        Me.tblDay5.Location = New System.Drawing.Point(528, 115)
        Me.tblDay5.Name = "tblDay5"
        Me.tblDay5.NoRefresh = False
        Me.tblDay5.Size = New System.Drawing.Size(120, 64)
        Me.tblDay5.TabIndex = 19
        Me.tblDay5.TableStyle = DorleVo.DmsTable.Style.Normal
        '
        'tblDay4
        '
        Me.tblDay4.AllowManualSort = False
        Me.tblDay4.AllowMultiSelect = False
        Me.tblDay4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblDay4.Appearance.Options.UseFont = True
        Me.tblDay4.Backcolor = System.Drawing.Color.Empty
        Me.tblDay4.Checked = False
        Me.tblDay4.Cols = 0
        Me.tblDay4.ColumnAutoSize = True
        Me.tblDay4.DmsDataControl = Nothing
        Me.tblDay4.Location = New System.Drawing.Point(398, 115)
        Me.tblDay4.Name = "tblDay4"
        Me.tblDay4.NoRefresh = False
        Me.tblDay4.Size = New System.Drawing.Size(120, 64)
        Me.tblDay4.TabIndex = 18
        Me.tblDay4.TableStyle = DorleVo.DmsTable.Style.Normal
        '
        'tblDay3
        '
        Me.tblDay3.AllowManualSort = False
        Me.tblDay3.AllowMultiSelect = False
        Me.tblDay3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblDay3.Appearance.Options.UseFont = True
        Me.tblDay3.Backcolor = System.Drawing.Color.Empty
        Me.tblDay3.Checked = False
        Me.tblDay3.Cols = 0
        Me.tblDay3.ColumnAutoSize = True
        Me.tblDay3.DmsDataControl = Nothing
        Me.tblDay3.Location = New System.Drawing.Point(268, 115)
        Me.tblDay3.Name = "tblDay3"
        Me.tblDay3.NoRefresh = False
        Me.tblDay3.Size = New System.Drawing.Size(120, 64)
        Me.tblDay3.TabIndex = 17
        Me.tblDay3.TableStyle = DorleVo.DmsTable.Style.Normal
        '
        'tblDay2
        '
        Me.tblDay2.AllowManualSort = False
        Me.tblDay2.AllowMultiSelect = False
        Me.tblDay2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblDay2.Appearance.Options.UseFont = True
        Me.tblDay2.Backcolor = System.Drawing.Color.Empty
        Me.tblDay2.Checked = False
        Me.tblDay2.Cols = 0
        Me.tblDay2.ColumnAutoSize = True
        Me.tblDay2.DmsDataControl = Nothing
        Me.tblDay2.Location = New System.Drawing.Point(138, 115)
        Me.tblDay2.Name = "tblDay2"
        Me.tblDay2.NoRefresh = False
        Me.tblDay2.Size = New System.Drawing.Size(120, 64)
        Me.tblDay2.TabIndex = 16
        Me.tblDay2.TableStyle = DorleVo.DmsTable.Style.Normal
        '
        'Label3
        '
        Me.Label3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Appearance.Options.UseFont = True
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(8, 232)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(49, 16)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Monday"
        Me.Label3.TextAlign = "MiddleRight"
        '
        'Label4
        '
        Me.Label4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Appearance.Options.UseFont = True
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(8, 264)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 16)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Tuesday"
        Me.Label4.TextAlign = "MiddleRight"
        '
        'Label5
        '
        Me.Label5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Appearance.Options.UseFont = True
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(8, 296)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 16)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Wednesday"
        Me.Label5.TextAlign = "MiddleRight"
        '
        'Label6
        '
        Me.Label6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Appearance.Options.UseFont = True
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(8, 328)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 16)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Thursday"
        Me.Label6.TextAlign = "MiddleRight"
        '
        'Label7
        '
        Me.Label7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Appearance.Options.UseFont = True
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(8, 360)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 16)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Friday"
        Me.Label7.TextAlign = "MiddleRight"
        '
        'Label8
        '
        Me.Label8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Appearance.Options.UseFont = True
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(8, 392)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(54, 16)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Saturday"
        Me.Label8.TextAlign = "MiddleRight"
        '
        'Label9
        '
        Me.Label9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Appearance.Options.UseFont = True
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(8, 424)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 16)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Sunday"
        Me.Label9.TextAlign = "MiddleRight"
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 3
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.Enabled = False
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(8, 91)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = True
        Me.DmsTextBox2.RecordName = "ClockCardDetails"
        Me.DmsTextBox2.SelectionStart = CType(0, Object)
        Me.DmsTextBox2.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 8
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.CharacterDate
        Me.DmsTextBox2.Vmc = 1
        Me.DmsTextBox2.WordWrap = False
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 3
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.Enabled = False
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(138, 91)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = True
        Me.DmsTextBox3.RecordName = "ClockCardDetails"
        Me.DmsTextBox3.SelectionStart = CType(0, Object)
        Me.DmsTextBox3.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 9
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.CharacterDate
        Me.DmsTextBox3.Vmc = 2
        Me.DmsTextBox3.WordWrap = False
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 3
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.Enabled = False
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(268, 91)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = True
        Me.DmsTextBox4.RecordName = "ClockCardDetails"
        Me.DmsTextBox4.SelectionStart = CType(0, Object)
        Me.DmsTextBox4.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 10
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.CharacterDate
        Me.DmsTextBox4.Vmc = 3
        Me.DmsTextBox4.WordWrap = False
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 3
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.Enabled = False
        Me.DmsTextBox5.HintText = ""
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(398, 91)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = True
        Me.DmsTextBox5.RecordName = "ClockCardDetails"
        Me.DmsTextBox5.SelectionStart = CType(0, Object)
        Me.DmsTextBox5.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 11
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.CharacterDate
        Me.DmsTextBox5.Vmc = 4
        Me.DmsTextBox5.WordWrap = False
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.AIPrompt = ""
        Me.DmsTextBox6.Amc = 3
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.Enabled = False
        Me.DmsTextBox6.HintText = ""
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(528, 91)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.ReadOnly = True
        Me.DmsTextBox6.RecordName = "ClockCardDetails"
        Me.DmsTextBox6.SelectionStart = CType(0, Object)
        Me.DmsTextBox6.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 12
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.CharacterDate
        Me.DmsTextBox6.Vmc = 5
        Me.DmsTextBox6.WordWrap = False
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.AIPrompt = ""
        Me.DmsTextBox7.Amc = 3
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.Enabled = False
        Me.DmsTextBox7.HintText = ""
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(658, 91)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.ReadOnly = True
        Me.DmsTextBox7.RecordName = "ClockCardDetails"
        Me.DmsTextBox7.SelectionStart = CType(0, Object)
        Me.DmsTextBox7.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 13
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.CharacterDate
        Me.DmsTextBox7.Vmc = 6
        Me.DmsTextBox7.WordWrap = False
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.AIPrompt = ""
        Me.DmsTextBox8.Amc = 3
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.Enabled = False
        Me.DmsTextBox8.HintText = ""
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(788, 91)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.ReadOnly = True
        Me.DmsTextBox8.RecordName = "ClockCardDetails"
        Me.DmsTextBox8.SelectionStart = CType(0, Object)
        Me.DmsTextBox8.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 14
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.CharacterDate
        Me.DmsTextBox8.Vmc = 7
        Me.DmsTextBox8.WordWrap = False
        '
        'Label10
        '
        Me.Label10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Appearance.Options.UseFont = True
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(128, 201)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 12)
        Me.Label10.TabIndex = 23
        Me.Label10.Text = "Attendance"
        Me.Label10.TextAlign = Nothing
        '
        'txtAttendance1
        '
        Me.txtAttendance1.AIPrompt = ""
        Me.txtAttendance1.Amc = 6
        Me.txtAttendance1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAttendance1.Appearance.Options.UseFont = True
        Me.txtAttendance1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtAttendance1.DmsDataControl = Nothing
        Me.txtAttendance1.Enabled = False
        Me.txtAttendance1.HintText = ""
        Me.txtAttendance1.IsModified = False
        Me.txtAttendance1.IsSage = False
        Me.txtAttendance1.Location = New System.Drawing.Point(136, 232)
        Me.txtAttendance1.MultiLine = False
        Me.txtAttendance1.MultiLineSeperator = "ü"
        Me.txtAttendance1.Name = "txtAttendance1"
        Me.txtAttendance1.Password = False
        Me.txtAttendance1.ReadOnly = True
        Me.txtAttendance1.RecordName = "ClockCardDetails"
        Me.txtAttendance1.SelectionStart = CType(0, Object)
        Me.txtAttendance1.Size = New System.Drawing.Size(40, 24)
        Me.txtAttendance1.Svmc = 0
        Me.txtAttendance1.TabIndex = 22
        Me.txtAttendance1.Type = DorleVo.DmsTextBox.DataType.Integer
        Me.txtAttendance1.Vmc = 1
        Me.txtAttendance1.WordWrap = False
        '
        'txtAttendance2
        '
        Me.txtAttendance2.AIPrompt = ""
        Me.txtAttendance2.Amc = 6
        Me.txtAttendance2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAttendance2.Appearance.Options.UseFont = True
        Me.txtAttendance2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtAttendance2.DmsDataControl = Nothing
        Me.txtAttendance2.Enabled = False
        Me.txtAttendance2.HintText = ""
        Me.txtAttendance2.IsModified = False
        Me.txtAttendance2.IsSage = False
        Me.txtAttendance2.Location = New System.Drawing.Point(136, 264)
        Me.txtAttendance2.MultiLine = False
        Me.txtAttendance2.MultiLineSeperator = "ü"
        Me.txtAttendance2.Name = "txtAttendance2"
        Me.txtAttendance2.Password = False
        Me.txtAttendance2.ReadOnly = True
        Me.txtAttendance2.RecordName = "ClockCardDetails"
        Me.txtAttendance2.SelectionStart = CType(0, Object)
        Me.txtAttendance2.Size = New System.Drawing.Size(40, 24)
        Me.txtAttendance2.Svmc = 0
        Me.txtAttendance2.TabIndex = 26
        Me.txtAttendance2.Type = DorleVo.DmsTextBox.DataType.Integer
        Me.txtAttendance2.Vmc = 2
        Me.txtAttendance2.WordWrap = False
        '
        'txtAttendance3
        '
        Me.txtAttendance3.AIPrompt = ""
        Me.txtAttendance3.Amc = 6
        Me.txtAttendance3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAttendance3.Appearance.Options.UseFont = True
        Me.txtAttendance3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtAttendance3.DmsDataControl = Nothing
        Me.txtAttendance3.Enabled = False
        Me.txtAttendance3.HintText = ""
        Me.txtAttendance3.IsModified = False
        Me.txtAttendance3.IsSage = False
        Me.txtAttendance3.Location = New System.Drawing.Point(136, 296)
        Me.txtAttendance3.MultiLine = False
        Me.txtAttendance3.MultiLineSeperator = "ü"
        Me.txtAttendance3.Name = "txtAttendance3"
        Me.txtAttendance3.Password = False
        Me.txtAttendance3.ReadOnly = True
        Me.txtAttendance3.RecordName = "ClockCardDetails"
        Me.txtAttendance3.SelectionStart = CType(0, Object)
        Me.txtAttendance3.Size = New System.Drawing.Size(40, 24)
        Me.txtAttendance3.Svmc = 0
        Me.txtAttendance3.TabIndex = 29
        Me.txtAttendance3.Type = DorleVo.DmsTextBox.DataType.Integer
        Me.txtAttendance3.Vmc = 3
        Me.txtAttendance3.WordWrap = False
        '
        'txtAttendance4
        '
        Me.txtAttendance4.AIPrompt = ""
        Me.txtAttendance4.Amc = 6
        Me.txtAttendance4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAttendance4.Appearance.Options.UseFont = True
        Me.txtAttendance4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtAttendance4.DmsDataControl = Nothing
        Me.txtAttendance4.Enabled = False
        Me.txtAttendance4.HintText = ""
        Me.txtAttendance4.IsModified = False
        Me.txtAttendance4.IsSage = False
        Me.txtAttendance4.Location = New System.Drawing.Point(136, 328)
        Me.txtAttendance4.MultiLine = False
        Me.txtAttendance4.MultiLineSeperator = "ü"
        Me.txtAttendance4.Name = "txtAttendance4"
        Me.txtAttendance4.Password = False
        Me.txtAttendance4.ReadOnly = True
        Me.txtAttendance4.RecordName = "ClockCardDetails"
        Me.txtAttendance4.SelectionStart = CType(0, Object)
        Me.txtAttendance4.Size = New System.Drawing.Size(40, 24)
        Me.txtAttendance4.Svmc = 0
        Me.txtAttendance4.TabIndex = 33
        Me.txtAttendance4.Type = DorleVo.DmsTextBox.DataType.Integer
        Me.txtAttendance4.Vmc = 4
        Me.txtAttendance4.WordWrap = False
        '
        'txtAttendance5
        '
        Me.txtAttendance5.AIPrompt = ""
        Me.txtAttendance5.Amc = 6
        Me.txtAttendance5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAttendance5.Appearance.Options.UseFont = True
        Me.txtAttendance5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtAttendance5.DmsDataControl = Nothing
        Me.txtAttendance5.Enabled = False
        Me.txtAttendance5.HintText = ""
        Me.txtAttendance5.IsModified = False
        Me.txtAttendance5.IsSage = False
        Me.txtAttendance5.Location = New System.Drawing.Point(136, 360)
        Me.txtAttendance5.MultiLine = False
        Me.txtAttendance5.MultiLineSeperator = "ü"
        Me.txtAttendance5.Name = "txtAttendance5"
        Me.txtAttendance5.Password = False
        Me.txtAttendance5.ReadOnly = True
        Me.txtAttendance5.RecordName = "ClockCardDetails"
        Me.txtAttendance5.SelectionStart = CType(0, Object)
        Me.txtAttendance5.Size = New System.Drawing.Size(40, 24)
        Me.txtAttendance5.Svmc = 0
        Me.txtAttendance5.TabIndex = 37
        Me.txtAttendance5.Type = DorleVo.DmsTextBox.DataType.Integer
        Me.txtAttendance5.Vmc = 5
        Me.txtAttendance5.WordWrap = False
        '
        'txtAttendance6
        '
        Me.txtAttendance6.AIPrompt = ""
        Me.txtAttendance6.Amc = 6
        Me.txtAttendance6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAttendance6.Appearance.Options.UseFont = True
        Me.txtAttendance6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtAttendance6.DmsDataControl = Nothing
        Me.txtAttendance6.Enabled = False
        Me.txtAttendance6.HintText = ""
        Me.txtAttendance6.IsModified = False
        Me.txtAttendance6.IsSage = False
        Me.txtAttendance6.Location = New System.Drawing.Point(136, 392)
        Me.txtAttendance6.MultiLine = False
        Me.txtAttendance6.MultiLineSeperator = "ü"
        Me.txtAttendance6.Name = "txtAttendance6"
        Me.txtAttendance6.Password = False
        Me.txtAttendance6.ReadOnly = True
        Me.txtAttendance6.RecordName = "ClockCardDetails"
        Me.txtAttendance6.SelectionStart = CType(0, Object)
        Me.txtAttendance6.Size = New System.Drawing.Size(40, 24)
        Me.txtAttendance6.Svmc = 0
        Me.txtAttendance6.TabIndex = 41
        Me.txtAttendance6.Type = DorleVo.DmsTextBox.DataType.Integer
        Me.txtAttendance6.Vmc = 6
        Me.txtAttendance6.WordWrap = False
        '
        'txtAttendance7
        '
        Me.txtAttendance7.AIPrompt = ""
        Me.txtAttendance7.Amc = 6
        Me.txtAttendance7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAttendance7.Appearance.Options.UseFont = True
        Me.txtAttendance7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtAttendance7.DmsDataControl = Nothing
        Me.txtAttendance7.Enabled = False
        Me.txtAttendance7.HintText = ""
        Me.txtAttendance7.IsModified = False
        Me.txtAttendance7.IsSage = False
        Me.txtAttendance7.Location = New System.Drawing.Point(136, 424)
        Me.txtAttendance7.MultiLine = False
        Me.txtAttendance7.MultiLineSeperator = "ü"
        Me.txtAttendance7.Name = "txtAttendance7"
        Me.txtAttendance7.Password = False
        Me.txtAttendance7.ReadOnly = True
        Me.txtAttendance7.RecordName = "ClockCardDetails"
        Me.txtAttendance7.SelectionStart = CType(0, Object)
        Me.txtAttendance7.Size = New System.Drawing.Size(40, 24)
        Me.txtAttendance7.Svmc = 0
        Me.txtAttendance7.TabIndex = 45
        Me.txtAttendance7.Type = DorleVo.DmsTextBox.DataType.Integer
        Me.txtAttendance7.Vmc = 7
        Me.txtAttendance7.WordWrap = False
        '
        'Label13
        '
        Me.Label13.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Appearance.Options.UseFont = True
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(8, 456)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(31, 16)
        Me.Label13.TabIndex = 48
        Me.Label13.Text = "Total"
        Me.Label13.TextAlign = "MiddleRight"
        '
        'DmsTextBox32
        '
        Me.DmsTextBox32.AIPrompt = ""
        Me.DmsTextBox32.Amc = 1
        Me.DmsTextBox32.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox32.Appearance.Options.UseFont = True
        Me.DmsTextBox32.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox32.DmsDataControl = Nothing
        Me.DmsTextBox32.Enabled = False
        Me.DmsTextBox32.HintText = ""
        Me.DmsTextBox32.IsModified = False
        Me.DmsTextBox32.IsSage = False
        Me.DmsTextBox32.Location = New System.Drawing.Point(136, 456)
        Me.DmsTextBox32.MultiLine = False
        Me.DmsTextBox32.MultiLineSeperator = "ü"
        Me.DmsTextBox32.Name = "DmsTextBox32"
        Me.DmsTextBox32.Password = False
        Me.DmsTextBox32.ReadOnly = True
        Me.DmsTextBox32.RecordName = "ClockCardTots"
        Me.DmsTextBox32.SelectionStart = CType(0, Object)
        Me.DmsTextBox32.Size = New System.Drawing.Size(40, 24)
        Me.DmsTextBox32.Svmc = 0
        Me.DmsTextBox32.TabIndex = 49
        Me.DmsTextBox32.Type = DorleVo.DmsTextBox.DataType.Integer
        Me.DmsTextBox32.Vmc = 0
        Me.DmsTextBox32.WordWrap = False
        '
        'btnUpdate
        '
        Me.btnUpdate.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnUpdate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnUpdate.Appearance.Options.UseBackColor = True
        Me.btnUpdate.Appearance.Options.UseFont = True
        Me.btnUpdate.Appearance.Options.UseForeColor = True
        Me.btnUpdate.DefaultButton = False
        Me.btnUpdate.DmsDataControl = Nothing
        Me.btnUpdate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdate.Location = New System.Drawing.Point(801, 475)
        Me.btnUpdate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdate.TabIndex = 7
        Me.btnUpdate.Text = "Close"
        Me.btnUpdate.UseVisualStyleBackColor = False
        '
        'btnPrint
        '
        Me.btnPrint.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnPrint.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnPrint.Appearance.Options.UseBackColor = True
        Me.btnPrint.Appearance.Options.UseFont = True
        Me.btnPrint.Appearance.Options.UseForeColor = True
        Me.btnPrint.DefaultButton = False
        Me.btnPrint.DmsDataControl = Nothing
        Me.btnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrint.Location = New System.Drawing.Point(720, 475)
        Me.btnPrint.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 6
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'txtComments1
        '
        Me.txtComments1.AIPrompt = ""
        Me.txtComments1.Amc = 32
        Me.txtComments1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComments1.Appearance.Options.UseFont = True
        Me.txtComments1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtComments1.DmsDataControl = Nothing
        Me.txtComments1.HintText = ""
        Me.txtComments1.IsModified = False
        Me.txtComments1.IsSage = False
        Me.txtComments1.Location = New System.Drawing.Point(24, 32)
        Me.txtComments1.MultiLine = False
        Me.txtComments1.MultiLineSeperator = "ü"
        Me.txtComments1.Name = "txtComments1"
        Me.txtComments1.Password = False
        Me.txtComments1.ReadOnly = False
        Me.txtComments1.RecordName = "ClockCardDetails"
        Me.txtComments1.SelectionStart = CType(0, Object)
        Me.txtComments1.Size = New System.Drawing.Size(608, 24)
        Me.txtComments1.Svmc = 0
        Me.txtComments1.TabIndex = 24
        Me.txtComments1.Type = DorleVo.DmsTextBox.DataType.Character
        Me.txtComments1.Vmc = 1
        Me.txtComments1.WordWrap = False
        '
        'txtComments2
        '
        Me.txtComments2.AIPrompt = ""
        Me.txtComments2.Amc = 32
        Me.txtComments2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComments2.Appearance.Options.UseFont = True
        Me.txtComments2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtComments2.DmsDataControl = Nothing
        Me.txtComments2.HintText = ""
        Me.txtComments2.IsModified = False
        Me.txtComments2.IsSage = False
        Me.txtComments2.Location = New System.Drawing.Point(24, 64)
        Me.txtComments2.MultiLine = False
        Me.txtComments2.MultiLineSeperator = "ü"
        Me.txtComments2.Name = "txtComments2"
        Me.txtComments2.Password = False
        Me.txtComments2.ReadOnly = False
        Me.txtComments2.RecordName = "ClockCardDetails"
        Me.txtComments2.SelectionStart = CType(0, Object)
        Me.txtComments2.Size = New System.Drawing.Size(608, 24)
        Me.txtComments2.Svmc = 0
        Me.txtComments2.TabIndex = 28
        Me.txtComments2.Type = DorleVo.DmsTextBox.DataType.Character
        Me.txtComments2.Vmc = 2
        Me.txtComments2.WordWrap = False
        '
        'txtComments3
        '
        Me.txtComments3.AIPrompt = ""
        Me.txtComments3.Amc = 32
        Me.txtComments3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComments3.Appearance.Options.UseFont = True
        Me.txtComments3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtComments3.DmsDataControl = Nothing
        Me.txtComments3.HintText = ""
        Me.txtComments3.IsModified = False
        Me.txtComments3.IsSage = False
        Me.txtComments3.Location = New System.Drawing.Point(24, 96)
        Me.txtComments3.MultiLine = False
        Me.txtComments3.MultiLineSeperator = "ü"
        Me.txtComments3.Name = "txtComments3"
        Me.txtComments3.Password = False
        Me.txtComments3.ReadOnly = False
        Me.txtComments3.RecordName = "ClockCardDetails"
        Me.txtComments3.SelectionStart = CType(0, Object)
        Me.txtComments3.Size = New System.Drawing.Size(608, 24)
        Me.txtComments3.Svmc = 0
        Me.txtComments3.TabIndex = 31
        Me.txtComments3.Type = DorleVo.DmsTextBox.DataType.Character
        Me.txtComments3.Vmc = 3
        Me.txtComments3.WordWrap = False
        '
        'txtComments4
        '
        Me.txtComments4.AIPrompt = ""
        Me.txtComments4.Amc = 32
        Me.txtComments4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComments4.Appearance.Options.UseFont = True
        Me.txtComments4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtComments4.DmsDataControl = Nothing
        Me.txtComments4.HintText = ""
        Me.txtComments4.IsModified = False
        Me.txtComments4.IsSage = False
        Me.txtComments4.Location = New System.Drawing.Point(24, 128)
        Me.txtComments4.MultiLine = False
        Me.txtComments4.MultiLineSeperator = "ü"
        Me.txtComments4.Name = "txtComments4"
        Me.txtComments4.Password = False
        Me.txtComments4.ReadOnly = False
        Me.txtComments4.RecordName = "ClockCardDetails"
        Me.txtComments4.SelectionStart = CType(0, Object)
        Me.txtComments4.Size = New System.Drawing.Size(608, 24)
        Me.txtComments4.Svmc = 0
        Me.txtComments4.TabIndex = 35
        Me.txtComments4.Type = DorleVo.DmsTextBox.DataType.Character
        Me.txtComments4.Vmc = 4
        Me.txtComments4.WordWrap = False
        '
        'txtComments5
        '
        Me.txtComments5.AIPrompt = ""
        Me.txtComments5.Amc = 32
        Me.txtComments5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComments5.Appearance.Options.UseFont = True
        Me.txtComments5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtComments5.DmsDataControl = Nothing
        Me.txtComments5.HintText = ""
        Me.txtComments5.IsModified = False
        Me.txtComments5.IsSage = False
        Me.txtComments5.Location = New System.Drawing.Point(24, 160)
        Me.txtComments5.MultiLine = False
        Me.txtComments5.MultiLineSeperator = "ü"
        Me.txtComments5.Name = "txtComments5"
        Me.txtComments5.Password = False
        Me.txtComments5.ReadOnly = False
        Me.txtComments5.RecordName = "ClockCardDetails"
        Me.txtComments5.SelectionStart = CType(0, Object)
        Me.txtComments5.Size = New System.Drawing.Size(608, 24)
        Me.txtComments5.Svmc = 0
        Me.txtComments5.TabIndex = 39
        Me.txtComments5.Type = DorleVo.DmsTextBox.DataType.Character
        Me.txtComments5.Vmc = 5
        Me.txtComments5.WordWrap = False
        '
        'txtComments6
        '
        Me.txtComments6.AIPrompt = ""
        Me.txtComments6.Amc = 32
        Me.txtComments6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComments6.Appearance.Options.UseFont = True
        Me.txtComments6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtComments6.DmsDataControl = Nothing
        Me.txtComments6.HintText = ""
        Me.txtComments6.IsModified = False
        Me.txtComments6.IsSage = False
        Me.txtComments6.Location = New System.Drawing.Point(24, 192)
        Me.txtComments6.MultiLine = False
        Me.txtComments6.MultiLineSeperator = "ü"
        Me.txtComments6.Name = "txtComments6"
        Me.txtComments6.Password = False
        Me.txtComments6.ReadOnly = False
        Me.txtComments6.RecordName = "ClockCardDetails"
        Me.txtComments6.SelectionStart = CType(0, Object)
        Me.txtComments6.Size = New System.Drawing.Size(608, 24)
        Me.txtComments6.Svmc = 0
        Me.txtComments6.TabIndex = 43
        Me.txtComments6.Type = DorleVo.DmsTextBox.DataType.Character
        Me.txtComments6.Vmc = 6
        Me.txtComments6.WordWrap = False
        '
        'txtComments7
        '
        Me.txtComments7.AIPrompt = ""
        Me.txtComments7.Amc = 32
        Me.txtComments7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComments7.Appearance.Options.UseFont = True
        Me.txtComments7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtComments7.DmsDataControl = Nothing
        Me.txtComments7.HintText = ""
        Me.txtComments7.IsModified = False
        Me.txtComments7.IsSage = False
        Me.txtComments7.Location = New System.Drawing.Point(24, 224)
        Me.txtComments7.MultiLine = False
        Me.txtComments7.MultiLineSeperator = "ü"
        Me.txtComments7.Name = "txtComments7"
        Me.txtComments7.Password = False
        Me.txtComments7.ReadOnly = False
        Me.txtComments7.RecordName = "ClockCardDetails"
        Me.txtComments7.SelectionStart = CType(0, Object)
        Me.txtComments7.Size = New System.Drawing.Size(608, 24)
        Me.txtComments7.Svmc = 0
        Me.txtComments7.TabIndex = 47
        Me.txtComments7.Type = DorleVo.DmsTextBox.DataType.Character
        Me.txtComments7.Vmc = 7
        Me.txtComments7.WordWrap = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtComments1)
        Me.GroupBox1.Controls.Add(Me.txtComments2)
        Me.GroupBox1.Controls.Add(Me.txtComments7)
        Me.GroupBox1.Controls.Add(Me.txtComments3)
        Me.GroupBox1.Controls.Add(Me.txtComments6)
        Me.GroupBox1.Controls.Add(Me.txtComments4)
        Me.GroupBox1.Controls.Add(Me.txtComments5)
        Me.GroupBox1.Location = New System.Drawing.Point(228, 201)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(648, 256)
        Me.GroupBox1.TabIndex = 95
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Managers Comments"
        '
        'BtnAddClocking1
        '
        Me.BtnAddClocking1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnAddClocking1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnAddClocking1.Appearance.Options.UseBackColor = True
        Me.BtnAddClocking1.Appearance.Options.UseForeColor = True
        Me.BtnAddClocking1.DefaultButton = False
        Me.BtnAddClocking1.DmsDataControl = Nothing
        Me.BtnAddClocking1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAddClocking1.Location = New System.Drawing.Point(109, 94)
        Me.BtnAddClocking1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnAddClocking1.Name = "BtnAddClocking1"
        Me.BtnAddClocking1.Size = New System.Drawing.Size(19, 15)
        Me.BtnAddClocking1.TabIndex = 107
        Me.BtnAddClocking1.Text = "+"
        Me.BtnAddClocking1.UseVisualStyleBackColor = False
        '
        'BtnAddClocking2
        '
        Me.BtnAddClocking2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnAddClocking2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnAddClocking2.Appearance.Options.UseBackColor = True
        Me.BtnAddClocking2.Appearance.Options.UseForeColor = True
        Me.BtnAddClocking2.DefaultButton = False
        Me.BtnAddClocking2.DmsDataControl = Nothing
        Me.BtnAddClocking2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAddClocking2.Location = New System.Drawing.Point(239, 94)
        Me.BtnAddClocking2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnAddClocking2.Name = "BtnAddClocking2"
        Me.BtnAddClocking2.Size = New System.Drawing.Size(19, 15)
        Me.BtnAddClocking2.TabIndex = 108
        Me.BtnAddClocking2.Text = "+"
        Me.BtnAddClocking2.UseVisualStyleBackColor = False
        '
        'BtnAddClocking3
        '
        Me.BtnAddClocking3.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnAddClocking3.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnAddClocking3.Appearance.Options.UseBackColor = True
        Me.BtnAddClocking3.Appearance.Options.UseForeColor = True
        Me.BtnAddClocking3.DefaultButton = False
        Me.BtnAddClocking3.DmsDataControl = Nothing
        Me.BtnAddClocking3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAddClocking3.Location = New System.Drawing.Point(369, 94)
        Me.BtnAddClocking3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnAddClocking3.Name = "BtnAddClocking3"
        Me.BtnAddClocking3.Size = New System.Drawing.Size(19, 15)
        Me.BtnAddClocking3.TabIndex = 109
        Me.BtnAddClocking3.Text = "+"
        Me.BtnAddClocking3.UseVisualStyleBackColor = False
        '
        'BtnAddClocking4
        '
        Me.BtnAddClocking4.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnAddClocking4.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnAddClocking4.Appearance.Options.UseBackColor = True
        Me.BtnAddClocking4.Appearance.Options.UseForeColor = True
        Me.BtnAddClocking4.DefaultButton = False
        Me.BtnAddClocking4.DmsDataControl = Nothing
        Me.BtnAddClocking4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAddClocking4.Location = New System.Drawing.Point(499, 94)
        Me.BtnAddClocking4.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnAddClocking4.Name = "BtnAddClocking4"
        Me.BtnAddClocking4.Size = New System.Drawing.Size(19, 15)
        Me.BtnAddClocking4.TabIndex = 110
        Me.BtnAddClocking4.Text = "+"
        Me.BtnAddClocking4.UseVisualStyleBackColor = False
        '
        'BtnAddClocking5
        '
        Me.BtnAddClocking5.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnAddClocking5.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnAddClocking5.Appearance.Options.UseBackColor = True
        Me.BtnAddClocking5.Appearance.Options.UseForeColor = True
        Me.BtnAddClocking5.DefaultButton = False
        Me.BtnAddClocking5.DmsDataControl = Nothing
        Me.BtnAddClocking5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAddClocking5.Location = New System.Drawing.Point(629, 94)
        Me.BtnAddClocking5.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnAddClocking5.Name = "BtnAddClocking5"
        Me.BtnAddClocking5.Size = New System.Drawing.Size(19, 15)
        Me.BtnAddClocking5.TabIndex = 111
        Me.BtnAddClocking5.Text = "+"
        Me.BtnAddClocking5.UseVisualStyleBackColor = False
        '
        'BtnAddClocking6
        '
        Me.BtnAddClocking6.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnAddClocking6.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnAddClocking6.Appearance.Options.UseBackColor = True
        Me.BtnAddClocking6.Appearance.Options.UseForeColor = True
        Me.BtnAddClocking6.DefaultButton = False
        Me.BtnAddClocking6.DmsDataControl = Nothing
        Me.BtnAddClocking6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAddClocking6.Location = New System.Drawing.Point(759, 94)
        Me.BtnAddClocking6.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnAddClocking6.Name = "BtnAddClocking6"
        Me.BtnAddClocking6.Size = New System.Drawing.Size(19, 15)
        Me.BtnAddClocking6.TabIndex = 112
        Me.BtnAddClocking6.Text = "+"
        Me.BtnAddClocking6.UseVisualStyleBackColor = False
        '
        'BtnAddClocking7
        '
        Me.BtnAddClocking7.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnAddClocking7.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnAddClocking7.Appearance.Options.UseBackColor = True
        Me.BtnAddClocking7.Appearance.Options.UseForeColor = True
        Me.BtnAddClocking7.DefaultButton = False
        Me.BtnAddClocking7.DmsDataControl = Nothing
        Me.BtnAddClocking7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAddClocking7.Location = New System.Drawing.Point(889, 94)
        Me.BtnAddClocking7.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnAddClocking7.Name = "BtnAddClocking7"
        Me.BtnAddClocking7.Size = New System.Drawing.Size(19, 15)
        Me.BtnAddClocking7.TabIndex = 113
        Me.BtnAddClocking7.Text = "+"
        Me.BtnAddClocking7.UseVisualStyleBackColor = False
        '
        'DmsLabel1
        '
        Me.DmsLabel1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLabel1.Appearance.Options.UseFont = True
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(8, 69)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(49, 16)
        Me.DmsLabel1.TabIndex = 114
        Me.DmsLabel1.Text = "Monday"
        Me.DmsLabel1.TextAlign = "MiddleRight"
        '
        'DmsLabel2
        '
        Me.DmsLabel2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLabel2.Appearance.Options.UseFont = True
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(138, 69)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(54, 16)
        Me.DmsLabel2.TabIndex = 115
        Me.DmsLabel2.Text = "Tuesday"
        Me.DmsLabel2.TextAlign = "MiddleRight"
        '
        'DmsLabel3
        '
        Me.DmsLabel3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLabel3.Appearance.Options.UseFont = True
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(268, 69)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(74, 16)
        Me.DmsLabel3.TabIndex = 116
        Me.DmsLabel3.Text = "Wednesday"
        Me.DmsLabel3.TextAlign = "MiddleRight"
        '
        'DmsLabel4
        '
        Me.DmsLabel4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLabel4.Appearance.Options.UseFont = True
        Me.DmsLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel4.ImageAlign = Nothing
        Me.DmsLabel4.Location = New System.Drawing.Point(398, 69)
        Me.DmsLabel4.Name = "DmsLabel4"
        Me.DmsLabel4.Size = New System.Drawing.Size(57, 16)
        Me.DmsLabel4.TabIndex = 117
        Me.DmsLabel4.Text = "Thursday"
        Me.DmsLabel4.TextAlign = "MiddleRight"
        '
        'DmsLabel5
        '
        Me.DmsLabel5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLabel5.Appearance.Options.UseFont = True
        Me.DmsLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel5.ImageAlign = Nothing
        Me.DmsLabel5.Location = New System.Drawing.Point(528, 69)
        Me.DmsLabel5.Name = "DmsLabel5"
        Me.DmsLabel5.Size = New System.Drawing.Size(38, 16)
        Me.DmsLabel5.TabIndex = 118
        Me.DmsLabel5.Text = "Friday"
        Me.DmsLabel5.TextAlign = "MiddleRight"
        '
        'DmsLabel6
        '
        Me.DmsLabel6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLabel6.Appearance.Options.UseFont = True
        Me.DmsLabel6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel6.ImageAlign = Nothing
        Me.DmsLabel6.Location = New System.Drawing.Point(658, 69)
        Me.DmsLabel6.Name = "DmsLabel6"
        Me.DmsLabel6.Size = New System.Drawing.Size(54, 16)
        Me.DmsLabel6.TabIndex = 119
        Me.DmsLabel6.Text = "Saturday"
        Me.DmsLabel6.TextAlign = "MiddleRight"
        '
        'DmsLabel7
        '
        Me.DmsLabel7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLabel7.Appearance.Options.UseFont = True
        Me.DmsLabel7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel7.ImageAlign = Nothing
        Me.DmsLabel7.Location = New System.Drawing.Point(788, 69)
        Me.DmsLabel7.Name = "DmsLabel7"
        Me.DmsLabel7.Size = New System.Drawing.Size(46, 16)
        Me.DmsLabel7.TabIndex = 120
        Me.DmsLabel7.Text = "Sunday"
        Me.DmsLabel7.TextAlign = "MiddleRight"
        '
        'frmClockCard
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(922, 543)
        Me.Controls.Add(Me.DmsLabel7)
        Me.Controls.Add(Me.DmsLabel6)
        Me.Controls.Add(Me.DmsLabel5)
        Me.Controls.Add(Me.DmsLabel4)
        Me.Controls.Add(Me.DmsLabel3)
        Me.Controls.Add(Me.DmsLabel2)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.BtnAddClocking7)
        Me.Controls.Add(Me.BtnAddClocking6)
        Me.Controls.Add(Me.BtnAddClocking5)
        Me.Controls.Add(Me.BtnAddClocking4)
        Me.Controls.Add(Me.BtnAddClocking3)
        Me.Controls.Add(Me.BtnAddClocking2)
        Me.Controls.Add(Me.BtnAddClocking1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.DmsTextBox32)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtAttendance7)
        Me.Controls.Add(Me.txtAttendance6)
        Me.Controls.Add(Me.txtAttendance5)
        Me.Controls.Add(Me.txtAttendance4)
        Me.Controls.Add(Me.txtAttendance3)
        Me.Controls.Add(Me.txtAttendance2)
        Me.Controls.Add(Me.txtAttendance1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.DmsTextBox8)
        Me.Controls.Add(Me.DmsTextBox7)
        Me.Controls.Add(Me.DmsTextBox6)
        Me.Controls.Add(Me.DmsTextBox5)
        Me.Controls.Add(Me.DmsTextBox4)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.tblDay2)
        Me.Controls.Add(Me.tblDay3)
        Me.Controls.Add(Me.tblDay4)
        Me.Controls.Add(Me.tblDay5)
        Me.Controls.Add(Me.tblDay6)
        Me.Controls.Add(Me.tblDay7)
        Me.Controls.Add(Me.tblDay1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmClockCard.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmClockCard.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmClockCard"
        Me.Text = "Timesheet [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.tblDay1, 0)
        Me.Controls.SetChildIndex(Me.tblDay7, 0)
        Me.Controls.SetChildIndex(Me.tblDay6, 0)
        Me.Controls.SetChildIndex(Me.tblDay5, 0)
        Me.Controls.SetChildIndex(Me.tblDay4, 0)
        Me.Controls.SetChildIndex(Me.tblDay3, 0)
        Me.Controls.SetChildIndex(Me.tblDay2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox4, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox5, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox6, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox7, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox8, 0)
        Me.Controls.SetChildIndex(Me.Label10, 0)
        Me.Controls.SetChildIndex(Me.txtAttendance1, 0)
        Me.Controls.SetChildIndex(Me.txtAttendance2, 0)
        Me.Controls.SetChildIndex(Me.txtAttendance3, 0)
        Me.Controls.SetChildIndex(Me.txtAttendance4, 0)
        Me.Controls.SetChildIndex(Me.txtAttendance5, 0)
        Me.Controls.SetChildIndex(Me.txtAttendance6, 0)
        Me.Controls.SetChildIndex(Me.txtAttendance7, 0)
        Me.Controls.SetChildIndex(Me.Label13, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox32, 0)
        Me.Controls.SetChildIndex(Me.btnUpdate, 0)
        Me.Controls.SetChildIndex(Me.btnPrint, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.BtnAddClocking1, 0)
        Me.Controls.SetChildIndex(Me.BtnAddClocking2, 0)
        Me.Controls.SetChildIndex(Me.BtnAddClocking3, 0)
        Me.Controls.SetChildIndex(Me.BtnAddClocking4, 0)
        Me.Controls.SetChildIndex(Me.BtnAddClocking5, 0)
        Me.Controls.SetChildIndex(Me.BtnAddClocking6, 0)
        Me.Controls.SetChildIndex(Me.BtnAddClocking7, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel2, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel3, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel4, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel5, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel6, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel7, 0)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#Region " CONTROLS "

    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnAddClocking1 As DorleVo.DmsButton
    Friend WithEvents BtnAddClocking2 As DorleVo.DmsButton
    Friend WithEvents BtnAddClocking3 As DorleVo.DmsButton
    Friend WithEvents BtnAddClocking4 As DorleVo.DmsButton
    Friend WithEvents BtnAddClocking5 As DorleVo.DmsButton
    Friend WithEvents BtnAddClocking6 As DorleVo.DmsButton
    Friend WithEvents BtnAddClocking7 As DorleVo.DmsButton
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel4 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel5 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel6 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel7 As DorleVo.DmsLabel

#End Region
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents tblDay1 As DorleVo.DmsTable
    Friend WithEvents tblDay7 As DorleVo.DmsTable
    Friend WithEvents tblDay6 As DorleVo.DmsTable
    Friend WithEvents tblDay5 As DorleVo.DmsTable
    Friend WithEvents tblDay4 As DorleVo.DmsTable
    Friend WithEvents tblDay3 As DorleVo.DmsTable
    Friend WithEvents tblDay2 As DorleVo.DmsTable
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox32 As DorleVo.DmsTextBox
    Friend WithEvents btnUpdate As DorleVo.DmsButton
    Friend WithEvents btnPrint As DorleVo.DmsButton
    Friend WithEvents txtAttendance1 As DorleVo.DmsTextBox
    Friend WithEvents txtAttendance2 As DorleVo.DmsTextBox
    Friend WithEvents txtAttendance3 As DorleVo.DmsTextBox
    Friend WithEvents txtAttendance4 As DorleVo.DmsTextBox
    Friend WithEvents txtAttendance5 As DorleVo.DmsTextBox
    Friend WithEvents txtAttendance6 As DorleVo.DmsTextBox
    Friend WithEvents txtAttendance7 As DorleVo.DmsTextBox
    Friend WithEvents txtComments1 As DorleVo.DmsTextBox
    Friend WithEvents txtComments2 As DorleVo.DmsTextBox
    Friend WithEvents txtComments3 As DorleVo.DmsTextBox
    Friend WithEvents txtComments4 As DorleVo.DmsTextBox
    Friend WithEvents txtComments5 As DorleVo.DmsTextBox
    Friend WithEvents txtComments6 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents txtComments7 As DorleVo.DmsTextBox
End Class
