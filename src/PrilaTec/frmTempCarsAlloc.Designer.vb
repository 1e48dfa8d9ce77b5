<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTempCarsAlloc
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTempCarsAlloc))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.dmsTxtVrm = New DorleVo.DmsTextBox()
        Me.dmsBtnVrmLookUp = New DorleVo.DmsButton()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.dmsTxtDateFrom = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.dmsTxtTimeFrom = New DorleVo.DmsTextBox()
        Me.dmsTxtDateTom = New DorleVo.DmsTextBox()
        Me.dmsTxtTimeTo = New DorleVo.DmsTextBox()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.dmsTxtNotes = New DorleVo.DmsTextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DmsModel1 = New DorleVo.DmsModel()
        Me.dmsBtnConfirm = New DorleVo.DmsButton()
        Me.dmsBtnCancel = New DorleVo.DmsButton()
        Me.GroupBox2.SuspendLayout()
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
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(21, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "VRM"
        Me.Label1.TextAlign = "MiddleLeft"
        '
        'dmsTxtVrm
        '
        Me.dmsTxtVrm.AIPrompt = ""
        Me.dmsTxtVrm.Amc = 1
        Me.dmsTxtVrm.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtVrm.Appearance.Options.UseFont = True
        Me.dmsTxtVrm.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtVrm.DmsDataControl = Nothing
        Me.dmsTxtVrm.HintText = ""
        Me.dmsTxtVrm.IsModified = False
        Me.dmsTxtVrm.IsSage = False
        Me.dmsTxtVrm.Location = New System.Drawing.Point(94, 26)
        Me.dmsTxtVrm.MultiLine = False
        Me.dmsTxtVrm.MultiLineSeperator = "ü"
        Me.dmsTxtVrm.Name = "dmsTxtVrm"
        Me.dmsTxtVrm.Password = False
        Me.dmsTxtVrm.ReadOnly = False
        Me.dmsTxtVrm.RecordName = "tempcar"
        Me.dmsTxtVrm.SelectionStart = CType(0, Object)
        Me.dmsTxtVrm.Size = New System.Drawing.Size(88, 24)
        Me.dmsTxtVrm.Svmc = 0
        Me.dmsTxtVrm.TabIndex = 0
        Me.dmsTxtVrm.Type = DorleVo.DmsTextBox.DataType.Display
        Me.dmsTxtVrm.Vmc = 0
        Me.dmsTxtVrm.WordWrap = False
        '
        'dmsBtnVrmLookUp
        '
        Me.dmsBtnVrmLookUp.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.dmsBtnVrmLookUp.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnVrmLookUp.Appearance.ForeColor = System.Drawing.Color.Black
        Me.dmsBtnVrmLookUp.Appearance.Options.UseBackColor = True
        Me.dmsBtnVrmLookUp.Appearance.Options.UseFont = True
        Me.dmsBtnVrmLookUp.Appearance.Options.UseForeColor = True
        Me.dmsBtnVrmLookUp.DefaultButton = False
        Me.dmsBtnVrmLookUp.DmsDataControl = Nothing
        Me.dmsBtnVrmLookUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnVrmLookUp.Location = New System.Drawing.Point(190, 26)
        Me.dmsBtnVrmLookUp.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.dmsBtnVrmLookUp.Name = "dmsBtnVrmLookUp"
        Me.dmsBtnVrmLookUp.Size = New System.Drawing.Size(75, 23)
        Me.dmsBtnVrmLookUp.TabIndex = 1
        Me.dmsBtnVrmLookUp.Text = "Look Up"
        Me.dmsBtnVrmLookUp.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Make/Model"
        Me.Label2.TextAlign = "MiddleLeft"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.dmsTxtDateFrom)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.dmsTxtTimeFrom)
        Me.GroupBox2.Controls.Add(Me.dmsTxtDateTom)
        Me.GroupBox2.Controls.Add(Me.dmsTxtTimeTo)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.dmsTxtNotes)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 112)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(600, 96)
        Me.GroupBox2.TabIndex = 26
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Requirements"
        '
        'Label4
        '
        Me.Label4.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(27, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(23, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Book"
        Me.Label4.TextAlign = "MiddleLeft"
        '
        'dmsTxtDateFrom
        '
        Me.dmsTxtDateFrom.AIPrompt = ""
        Me.dmsTxtDateFrom.Amc = 3
        Me.dmsTxtDateFrom.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtDateFrom.Appearance.Options.UseFont = True
        Me.dmsTxtDateFrom.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtDateFrom.DmsDataControl = Nothing
        Me.dmsTxtDateFrom.HintText = ""
        Me.dmsTxtDateFrom.IsModified = False
        Me.dmsTxtDateFrom.IsSage = False
        Me.dmsTxtDateFrom.Location = New System.Drawing.Point(56, 25)
        Me.dmsTxtDateFrom.MultiLine = False
        Me.dmsTxtDateFrom.MultiLineSeperator = "ü"
        Me.dmsTxtDateFrom.Name = "dmsTxtDateFrom"
        Me.dmsTxtDateFrom.Password = False
        Me.dmsTxtDateFrom.ReadOnly = False
        Me.dmsTxtDateFrom.RecordName = "tempcar"
        Me.dmsTxtDateFrom.SelectionStart = CType(0, Object)
        Me.dmsTxtDateFrom.Size = New System.Drawing.Size(88, 24)
        Me.dmsTxtDateFrom.Svmc = 0
        Me.dmsTxtDateFrom.TabIndex = 3
        Me.dmsTxtDateFrom.Type = DorleVo.DmsTextBox.DataType.Date
        Me.dmsTxtDateFrom.Vmc = 0
        Me.dmsTxtDateFrom.WordWrap = False
        '
        'Label5
        '
        Me.Label5.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(190, 26)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Return"
        Me.Label5.TextAlign = "MiddleLeft"
        '
        'dmsTxtTimeFrom
        '
        Me.dmsTxtTimeFrom.AIPrompt = ""
        Me.dmsTxtTimeFrom.Amc = 4
        Me.dmsTxtTimeFrom.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtTimeFrom.Appearance.Options.UseFont = True
        Me.dmsTxtTimeFrom.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtTimeFrom.DmsDataControl = Nothing
        Me.dmsTxtTimeFrom.HintText = ""
        Me.dmsTxtTimeFrom.IsModified = False
        Me.dmsTxtTimeFrom.IsSage = False
        Me.dmsTxtTimeFrom.Location = New System.Drawing.Point(56, 55)
        Me.dmsTxtTimeFrom.MultiLine = False
        Me.dmsTxtTimeFrom.MultiLineSeperator = "ü"
        Me.dmsTxtTimeFrom.Name = "dmsTxtTimeFrom"
        Me.dmsTxtTimeFrom.Password = False
        Me.dmsTxtTimeFrom.ReadOnly = False
        Me.dmsTxtTimeFrom.RecordName = "tempcar"
        Me.dmsTxtTimeFrom.SelectionStart = CType(0, Object)
        Me.dmsTxtTimeFrom.Size = New System.Drawing.Size(88, 24)
        Me.dmsTxtTimeFrom.Svmc = 0
        Me.dmsTxtTimeFrom.TabIndex = 4
        Me.dmsTxtTimeFrom.Type = DorleVo.DmsTextBox.DataType.Time
        Me.dmsTxtTimeFrom.Vmc = 0
        Me.dmsTxtTimeFrom.WordWrap = False
        '
        'dmsTxtDateTom
        '
        Me.dmsTxtDateTom.AIPrompt = ""
        Me.dmsTxtDateTom.Amc = 5
        Me.dmsTxtDateTom.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtDateTom.Appearance.Options.UseFont = True
        Me.dmsTxtDateTom.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtDateTom.DmsDataControl = Nothing
        Me.dmsTxtDateTom.HintText = ""
        Me.dmsTxtDateTom.IsModified = False
        Me.dmsTxtDateTom.IsSage = False
        Me.dmsTxtDateTom.Location = New System.Drawing.Point(229, 25)
        Me.dmsTxtDateTom.MultiLine = False
        Me.dmsTxtDateTom.MultiLineSeperator = "ü"
        Me.dmsTxtDateTom.Name = "dmsTxtDateTom"
        Me.dmsTxtDateTom.Password = False
        Me.dmsTxtDateTom.ReadOnly = False
        Me.dmsTxtDateTom.RecordName = "tempcar"
        Me.dmsTxtDateTom.SelectionStart = CType(0, Object)
        Me.dmsTxtDateTom.Size = New System.Drawing.Size(88, 24)
        Me.dmsTxtDateTom.Svmc = 0
        Me.dmsTxtDateTom.TabIndex = 5
        Me.dmsTxtDateTom.Type = DorleVo.DmsTextBox.DataType.Date
        Me.dmsTxtDateTom.Vmc = 0
        Me.dmsTxtDateTom.WordWrap = False
        '
        'dmsTxtTimeTo
        '
        Me.dmsTxtTimeTo.AIPrompt = ""
        Me.dmsTxtTimeTo.Amc = 6
        Me.dmsTxtTimeTo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtTimeTo.Appearance.Options.UseFont = True
        Me.dmsTxtTimeTo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtTimeTo.DmsDataControl = Nothing
        Me.dmsTxtTimeTo.HintText = ""
        Me.dmsTxtTimeTo.IsModified = False
        Me.dmsTxtTimeTo.IsSage = False
        Me.dmsTxtTimeTo.Location = New System.Drawing.Point(229, 55)
        Me.dmsTxtTimeTo.MultiLine = False
        Me.dmsTxtTimeTo.MultiLineSeperator = "ü"
        Me.dmsTxtTimeTo.Name = "dmsTxtTimeTo"
        Me.dmsTxtTimeTo.Password = False
        Me.dmsTxtTimeTo.ReadOnly = False
        Me.dmsTxtTimeTo.RecordName = "tempcar"
        Me.dmsTxtTimeTo.SelectionStart = CType(0, Object)
        Me.dmsTxtTimeTo.Size = New System.Drawing.Size(88, 24)
        Me.dmsTxtTimeTo.Svmc = 0
        Me.dmsTxtTimeTo.TabIndex = 6
        Me.dmsTxtTimeTo.Type = DorleVo.DmsTextBox.DataType.Time
        Me.dmsTxtTimeTo.Vmc = 0
        Me.dmsTxtTimeTo.WordWrap = False
        '
        'Label8
        '
        Me.Label8.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(340, 26)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(28, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Notes"
        Me.Label8.TextAlign = "MiddleLeft"
        '
        'dmsTxtNotes
        '
        Me.dmsTxtNotes.AIPrompt = ""
        Me.dmsTxtNotes.Amc = 7
        Me.dmsTxtNotes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsTxtNotes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtNotes.Appearance.Options.UseFont = True
        Me.dmsTxtNotes.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtNotes.DmsDataControl = Nothing
        Me.dmsTxtNotes.HintText = ""
        Me.dmsTxtNotes.IsModified = False
        Me.dmsTxtNotes.IsSage = False
        Me.dmsTxtNotes.Location = New System.Drawing.Point(374, 27)
        Me.dmsTxtNotes.MultiLine = True
        Me.dmsTxtNotes.MultiLineSeperator = "ü"
        Me.dmsTxtNotes.Name = "dmsTxtNotes"
        Me.dmsTxtNotes.Password = False
        Me.dmsTxtNotes.ReadOnly = False
        Me.dmsTxtNotes.RecordName = "tempcar"
        Me.dmsTxtNotes.SelectionStart = CType(0, Object)
        Me.dmsTxtNotes.Size = New System.Drawing.Size(216, 48)
        Me.dmsTxtNotes.Svmc = 0
        Me.dmsTxtNotes.TabIndex = 7
        Me.dmsTxtNotes.Type = DorleVo.DmsTextBox.DataType.Text
        Me.dmsTxtNotes.Vmc = 0
        Me.dmsTxtNotes.WordWrap = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.DmsModel1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.dmsTxtVrm)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.dmsBtnVrmLookUp)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(600, 98)
        Me.GroupBox1.TabIndex = 27
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Vehicle Details"
        '
        'DmsModel1
        '
        Me.DmsModel1.Amc = 2
        Me.DmsModel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsModel1.BackColor = System.Drawing.Color.Transparent
        Me.DmsModel1.Boat = False
        Me.DmsModel1.Caravan = False
        Me.DmsModel1.DmsDataControl = Nothing
        Me.DmsModel1.Location = New System.Drawing.Point(94, 57)
        Me.DmsModel1.MultiValued = False
        Me.DmsModel1.Name = "DmsModel1"
        Me.DmsModel1.PriceListOnly = False
        Me.DmsModel1.ReadOnly = False
        Me.DmsModel1.RecordName = "tempcar"
        Me.DmsModel1.Size = New System.Drawing.Size(490, 24)
        Me.DmsModel1.Svmc = 0
        Me.DmsModel1.TabIndex = 5
        Me.DmsModel1.VehicleType = Nothing
        Me.DmsModel1.ViewOnly = False
        Me.DmsModel1.Vmc = 0
        '
        'dmsBtnConfirm
        '
        Me.dmsBtnConfirm.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsBtnConfirm.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.dmsBtnConfirm.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnConfirm.Appearance.ForeColor = System.Drawing.Color.Black
        Me.dmsBtnConfirm.Appearance.Options.UseBackColor = True
        Me.dmsBtnConfirm.Appearance.Options.UseFont = True
        Me.dmsBtnConfirm.Appearance.Options.UseForeColor = True
        Me.dmsBtnConfirm.DefaultButton = False
        Me.dmsBtnConfirm.DmsDataControl = Nothing
        Me.dmsBtnConfirm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnConfirm.Location = New System.Drawing.Point(432, 226)
        Me.dmsBtnConfirm.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.dmsBtnConfirm.Name = "dmsBtnConfirm"
        Me.dmsBtnConfirm.Size = New System.Drawing.Size(75, 23)
        Me.dmsBtnConfirm.TabIndex = 8
        Me.dmsBtnConfirm.Text = "Confirm"
        Me.dmsBtnConfirm.UseVisualStyleBackColor = False
        '
        'dmsBtnCancel
        '
        Me.dmsBtnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsBtnCancel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.dmsBtnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnCancel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.dmsBtnCancel.Appearance.Options.UseBackColor = True
        Me.dmsBtnCancel.Appearance.Options.UseFont = True
        Me.dmsBtnCancel.Appearance.Options.UseForeColor = True
        Me.dmsBtnCancel.DefaultButton = False
        Me.dmsBtnCancel.DmsDataControl = Nothing
        Me.dmsBtnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnCancel.Location = New System.Drawing.Point(528, 226)
        Me.dmsBtnCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.dmsBtnCancel.Name = "dmsBtnCancel"
        Me.dmsBtnCancel.Size = New System.Drawing.Size(75, 23)
        Me.dmsBtnCancel.TabIndex = 9
        Me.dmsBtnCancel.Text = "Cancel"
        Me.dmsBtnCancel.UseVisualStyleBackColor = False
        '
        'frmTempCarsAlloc
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(616, 269)
        Me.Controls.Add(Me.dmsBtnCancel)
        Me.Controls.Add(Me.dmsBtnConfirm)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmTempCarsAlloc.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmTempCarsAlloc.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmTempCarsAlloc"
        Me.Text = "Allocate Temporary Vehicle [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.dmsBtnConfirm, 0)
        Me.Controls.SetChildIndex(Me.dmsBtnCancel, 0)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents dmsBtnVrmLookUp As DorleVo.DmsButton
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents dmsBtnConfirm As DorleVo.DmsButton
    Friend WithEvents dmsBtnCancel As DorleVo.DmsButton
    Friend WithEvents dmsTxtVrm As DorleVo.DmsTextBox
    Friend WithEvents dmsTxtDateFrom As DorleVo.DmsTextBox
    Friend WithEvents dmsTxtTimeFrom As DorleVo.DmsTextBox
    Friend WithEvents dmsTxtDateTom As DorleVo.DmsTextBox
    Friend WithEvents dmsTxtTimeTo As DorleVo.DmsTextBox
    Friend WithEvents dmsTxtNotes As DorleVo.DmsTextBox
    Friend WithEvents DmsModel1 As DorleVo.DmsModel

End Class
