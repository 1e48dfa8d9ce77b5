<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAttendanceMyTimesheet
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAttendanceMyTimesheet))
        Me.lblStaff = New DorleVo.DmsLabel()
        Me.txtStaffNo = New DorleVo.DmsTextBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.txtDateInput = New DorleVo.DmsTextBox()
        Me.btnShowCC = New DorleVo.DmsButton()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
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
        'lblStaff
        '
        Me.lblStaff.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblStaff.ImageAlign = Nothing
        Me.lblStaff.Location = New System.Drawing.Point(171, 54)
        Me.lblStaff.Name = "lblStaff"
        Me.lblStaff.Size = New System.Drawing.Size(25, 13)
        Me.lblStaff.TabIndex = 2
        Me.lblStaff.Text = "Staff"
        Me.lblStaff.TextAlign = Nothing
        '
        'txtStaffNo
        '
        Me.txtStaffNo.AIPrompt = ""
        Me.txtStaffNo.Amc = 1
        Me.txtStaffNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtStaffNo.DmsDataControl = Nothing
        Me.txtStaffNo.HintText = ""
        Me.txtStaffNo.IsModified = False
        Me.txtStaffNo.IsSage = False
        Me.txtStaffNo.Location = New System.Drawing.Point(205, 54)
        Me.txtStaffNo.MultiLine = False
        Me.txtStaffNo.MultiLineSeperator = "ü"
        Me.txtStaffNo.Name = "txtStaffNo"
        Me.txtStaffNo.Password = False
        Me.txtStaffNo.ReadOnly = True
        Me.txtStaffNo.RecordName = "tmp"
        Me.txtStaffNo.SelectionStart = CType(0, Object)
        Me.txtStaffNo.Size = New System.Drawing.Size(136, 26)
        Me.txtStaffNo.Svmc = 0
        Me.txtStaffNo.TabIndex = 3
        Me.txtStaffNo.Type = DorleVo.DmsTextBox.DataType.[NvarChar]
        Me.txtStaffNo.Vmc = 0
        Me.txtStaffNo.WordWrap = False
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(29, 105)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(167, 13)
        Me.DmsLabel1.TabIndex = 4
        Me.DmsLabel1.Text = "Pick a Date to Display Week Range"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'txtDateInput
        '
        Me.txtDateInput.AIPrompt = ""
        Me.txtDateInput.Amc = 2
        Me.txtDateInput.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDateInput.DmsDataControl = Nothing
        Me.txtDateInput.HintText = ""
        Me.txtDateInput.IsModified = False
        Me.txtDateInput.IsSage = False
        Me.txtDateInput.Location = New System.Drawing.Point(205, 105)
        Me.txtDateInput.MultiLine = False
        Me.txtDateInput.MultiLineSeperator = "ü"
        Me.txtDateInput.Name = "txtDateInput"
        Me.txtDateInput.Password = False
        Me.txtDateInput.ReadOnly = False
        Me.txtDateInput.RecordName = "tmp"
        Me.txtDateInput.SelectionStart = CType(0, Object)
        Me.txtDateInput.Size = New System.Drawing.Size(157, 26)
        Me.txtDateInput.Svmc = 0
        Me.txtDateInput.TabIndex = 5
        Me.txtDateInput.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.txtDateInput.Vmc = 0
        Me.txtDateInput.WordWrap = False
        '
        'btnShowCC
        '
        Me.btnShowCC.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnShowCC.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnShowCC.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnShowCC.Appearance.Options.UseBackColor = True
        Me.btnShowCC.Appearance.Options.UseBorderColor = True
        Me.btnShowCC.Appearance.Options.UseForeColor = True
        Me.btnShowCC.Appearance.Options.UseTextOptions = True
        Me.btnShowCC.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnShowCC.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnShowCC.AppearanceHovered.Options.UseBackColor = True
        Me.btnShowCC.AppearanceHovered.Options.UseForeColor = True
        Me.btnShowCC.DefaultButton = False
        Me.btnShowCC.DmsDataControl = Nothing
        Me.btnShowCC.Location = New System.Drawing.Point(484, 108)
        Me.btnShowCC.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnShowCC.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnShowCC.Name = "btnShowCC"
        Me.btnShowCC.Size = New System.Drawing.Size(75, 23)
        Me.btnShowCC.TabIndex = 6
        Me.btnShowCC.Text = "Show"
        Me.btnShowCC.UseVisualStyleBackColor = False
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 0
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(205, 54)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = Nothing
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(136, 26)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 3
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.[NvarChar]
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'frmAttendanceMyTimesheet
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.btnShowCC)
        Me.Controls.Add(Me.txtDateInput)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.txtStaffNo)
        Me.Controls.Add(Me.lblStaff)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmAttendanceMyTimesheet.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmAttendanceMyTimesheet.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmAttendanceMyTimesheet"
        Me.Text = "frmAttendanceMyTimesheet [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.lblStaff, 0)
        Me.Controls.SetChildIndex(Me.txtStaffNo, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.txtDateInput, 0)
        Me.Controls.SetChildIndex(Me.btnShowCC, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblStaff As DorleVo.DmsLabel
    Friend WithEvents txtStaffNo As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents txtDateInput As DorleVo.DmsTextBox
    Friend WithEvents btnShowCC As DorleVo.DmsButton
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
End Class
