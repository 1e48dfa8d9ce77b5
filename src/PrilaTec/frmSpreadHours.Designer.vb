<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSpreadHours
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSpreadHours))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.originalHoursTx = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.txtOrigShift = New DorleVo.DmsTextBox()
        Me.txtOrigDate = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnDiary = New DorleVo.DmsButton()
        Me.txtNewHours = New DorleVo.DmsTextBox()
        Me.txtNewShift = New DorleVo.DmsTextBox()
        Me.txtNewDate = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.btnOk = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.GalleryDropDown1 = New DevExpress.XtraBars.Ribbon.GalleryDropDown(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.GalleryDropDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 355)
        Me.StatusBar1.Size = New System.Drawing.Size(409, 34)
        '
        'imgIcons
        '
        Me.imgIcons.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imgIcons.ImageSize = New System.Drawing.Size(32, 32)
        Me.imgIcons.ImageStream = Nothing
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.originalHoursTx)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.DmsLabel1)
        Me.GroupBox1.Controls.Add(Me.txtOrigShift)
        Me.GroupBox1.Controls.Add(Me.txtOrigDate)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(392, 166)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Original " & vbCrLf
        '
        'originalHoursTx
        '
        Me.originalHoursTx.Location = New System.Drawing.Point(116, 80)
        Me.originalHoursTx.Name = "originalHoursTx"
        Me.originalHoursTx.ReadOnly = True
        Me.originalHoursTx.Size = New System.Drawing.Size(56, 20)
        Me.originalHoursTx.TabIndex = 7
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(79, 117)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 21)
        Me.ComboBox1.TabIndex = 6
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(12, 120)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(61, 13)
        Me.DmsLabel1.TabIndex = 4
        Me.DmsLabel1.Text = "Skill To Move"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'txtOrigShift
        '
        Me.txtOrigShift.Amc = 119
        Me.txtOrigShift.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrigShift.Appearance.Options.UseFont = True
        Me.txtOrigShift.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtOrigShift.DmsDataControl = Nothing
        Me.txtOrigShift.Enabled = False
        Me.txtOrigShift.IsModified = False
        Me.txtOrigShift.IsSage = False
        Me.txtOrigShift.Location = New System.Drawing.Point(116, 50)
        Me.txtOrigShift.MultiLine = False
        Me.txtOrigShift.MultiLineSeperator = "ü"
        Me.txtOrigShift.Name = "txtOrigShift"
        Me.txtOrigShift.Password = False
        Me.txtOrigShift.RecordName = "Jobcard"
        Me.txtOrigShift.SelectionStart = 0
        Me.txtOrigShift.Size = New System.Drawing.Size(56, 24)
        Me.txtOrigShift.Svmc = 1
        Me.txtOrigShift.TabIndex = 2
        Me.txtOrigShift.Type = DorleVo.DmsTextBox.DataType.textString
        Me.txtOrigShift.Vmc = 0
        '
        'txtOrigDate
        '
        Me.txtOrigDate.Amc = 118
        Me.txtOrigDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrigDate.Appearance.Options.UseFont = True
        Me.txtOrigDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtOrigDate.DmsDataControl = Nothing
        Me.txtOrigDate.Enabled = False
        Me.txtOrigDate.IsModified = False
        Me.txtOrigDate.IsSage = False
        Me.txtOrigDate.Location = New System.Drawing.Point(116, 24)
        Me.txtOrigDate.MultiLine = False
        Me.txtOrigDate.MultiLineSeperator = "ü"
        Me.txtOrigDate.Name = "txtOrigDate"
        Me.txtOrigDate.Password = False
        Me.txtOrigDate.RecordName = "Jobcard"
        Me.txtOrigDate.SelectionStart = 0
        Me.txtOrigDate.Size = New System.Drawing.Size(104, 24)
        Me.txtOrigDate.Svmc = 1
        Me.txtOrigDate.TabIndex = 1
        Me.txtOrigDate.Type = DorleVo.DmsTextBox.DataType.textDate
        Me.txtOrigDate.Vmc = 0
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(12, 51)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Shift"
        Me.Label3.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(12, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Hours Scheduled"
        Me.Label2.TextAlign = Nothing
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(12, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Date"
        Me.Label1.TextAlign = Nothing
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnDiary)
        Me.GroupBox2.Controls.Add(Me.txtNewHours)
        Me.GroupBox2.Controls.Add(Me.txtNewShift)
        Me.GroupBox2.Controls.Add(Me.txtNewDate)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 180)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(392, 130)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "New Loading"
        '
        'btnDiary
        '
        Me.btnDiary.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDiary.Appearance.Options.UseFont = True
        Me.btnDiary.DefaultButton = False
        Me.btnDiary.DmsDataControl = Nothing
        Me.btnDiary.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDiary.Location = New System.Drawing.Point(244, 24)
        Me.btnDiary.Name = "btnDiary"
        Me.btnDiary.Size = New System.Drawing.Size(75, 23)
        Me.btnDiary.TabIndex = 6
        Me.btnDiary.Text = "Diary"
        Me.btnDiary.UseVisualStyleBackColor = False
        '
        'txtNewHours
        '
        Me.txtNewHours.Amc = 120
        Me.txtNewHours.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNewHours.Appearance.Options.UseFont = True
        Me.txtNewHours.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNewHours.DmsDataControl = Nothing
        Me.txtNewHours.IsModified = False
        Me.txtNewHours.IsSage = False
        Me.txtNewHours.Location = New System.Drawing.Point(116, 75)
        Me.txtNewHours.MultiLine = False
        Me.txtNewHours.MultiLineSeperator = "ü"
        Me.txtNewHours.Name = "txtNewHours"
        Me.txtNewHours.Password = False
        Me.txtNewHours.RecordName = "Jobcard"
        Me.txtNewHours.SelectionStart = 0
        Me.txtNewHours.Size = New System.Drawing.Size(64, 24)
        Me.txtNewHours.Svmc = 0
        Me.txtNewHours.TabIndex = 3
        Me.txtNewHours.Type = DorleVo.DmsTextBox.DataType.textNumerical
        Me.txtNewHours.Vmc = 0
        '
        'txtNewShift
        '
        Me.txtNewShift.Amc = 119
        Me.txtNewShift.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNewShift.Appearance.Options.UseFont = True
        Me.txtNewShift.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNewShift.DmsDataControl = Nothing
        Me.txtNewShift.IsModified = False
        Me.txtNewShift.IsSage = False
        Me.txtNewShift.Location = New System.Drawing.Point(116, 49)
        Me.txtNewShift.MultiLine = False
        Me.txtNewShift.MultiLineSeperator = "ü"
        Me.txtNewShift.Name = "txtNewShift"
        Me.txtNewShift.Password = False
        Me.txtNewShift.RecordName = "Jobcard"
        Me.txtNewShift.SelectionStart = 0
        Me.txtNewShift.Size = New System.Drawing.Size(56, 24)
        Me.txtNewShift.Svmc = 1
        Me.txtNewShift.TabIndex = 2
        Me.txtNewShift.Type = DorleVo.DmsTextBox.DataType.textString
        Me.txtNewShift.Vmc = 0
        '
        'txtNewDate
        '
        Me.txtNewDate.Amc = 118
        Me.txtNewDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNewDate.Appearance.Options.UseFont = True
        Me.txtNewDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNewDate.DmsDataControl = Nothing
        Me.txtNewDate.IsModified = False
        Me.txtNewDate.IsSage = False
        Me.txtNewDate.Location = New System.Drawing.Point(116, 22)
        Me.txtNewDate.MultiLine = False
        Me.txtNewDate.MultiLineSeperator = "ü"
        Me.txtNewDate.Name = "txtNewDate"
        Me.txtNewDate.Password = False
        Me.txtNewDate.RecordName = "Jobcard"
        Me.txtNewDate.SelectionStart = 0
        Me.txtNewDate.Size = New System.Drawing.Size(104, 24)
        Me.txtNewDate.Svmc = 1
        Me.txtNewDate.TabIndex = 1
        Me.txtNewDate.Type = DorleVo.DmsTextBox.DataType.textDate
        Me.txtNewDate.Vmc = 0
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(12, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(22, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Shift"
        Me.Label4.TextAlign = Nothing
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(12, 78)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 13)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Hours Scheduled"
        Me.Label5.TextAlign = Nothing
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(12, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Date"
        Me.Label6.TextAlign = Nothing
        '
        'btnOk
        '
        Me.btnOk.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOk.Appearance.Options.UseFont = True
        Me.btnOk.DefaultButton = False
        Me.btnOk.DmsDataControl = Nothing
        Me.btnOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOk.Location = New System.Drawing.Point(322, 326)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 7
        Me.btnOk.Text = "Ok"
        Me.btnOk.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.DmsDataControl = Nothing
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(227, 326)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'GalleryDropDown1
        '
        Me.GalleryDropDown1.Manager = Nothing
        Me.GalleryDropDown1.Name = "GalleryDropDown1"
        '
        'frmSpreadHours
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(409, 389)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnOk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmSpreadHours.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmSpreadHours"
        Me.Text = "Schedule Diary"
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.GalleryDropDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents txtOrigDate As DorleVo.DmsTextBox
    Friend WithEvents txtOrigShift As DorleVo.DmsTextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNewHours As DorleVo.DmsTextBox
    Friend WithEvents txtNewShift As DorleVo.DmsTextBox
    Friend WithEvents txtNewDate As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents btnDiary As DorleVo.DmsButton
    Friend WithEvents btnOk As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GalleryDropDown1 As DevExpress.XtraBars.Ribbon.GalleryDropDown
    Friend WithEvents originalHoursTx As System.Windows.Forms.TextBox

End Class
