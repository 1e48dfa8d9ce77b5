<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLoanCarConfirm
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

    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblVrm As DorleVo.DmsLabel
    Friend WithEvents lblVehicle As DorleVo.DmsLabel
    Friend WithEvents pnlVrm As System.Windows.Forms.Panel
    Friend WithEvents pnlMake As System.Windows.Forms.Panel
    Friend WithEvents dmsBtnConfirm As DorleVo.DmsButton
    Friend WithEvents dmsBtnCancel As DorleVo.DmsButton
    Friend WithEvents dnsTxtDateFrom As DorleVo.DmsTextBox
    Friend WithEvents dmsTxtDateTo As DorleVo.DmsTextBox
    Friend WithEvents dmsTxtTimeTo As DorleVo.DmsTextBox
    Friend WithEvents dmsTxtTimeFrom As DorleVo.DmsTextBox
    Friend WithEvents dmsTxtNotes As DorleVo.DmsTextBox
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLoanCarConfirm))
        Me.pnlVrm = New System.Windows.Forms.Panel()
        Me.lblVrm = New DorleVo.DmsLabel()
        Me.pnlMake = New System.Windows.Forms.Panel()
        Me.lblVehicle = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.dnsTxtDateFrom = New DorleVo.DmsTextBox()
        Me.dmsTxtDateTo = New DorleVo.DmsTextBox()
        Me.dmsTxtTimeTo = New DorleVo.DmsTextBox()
        Me.dmsTxtTimeFrom = New DorleVo.DmsTextBox()
        Me.dmsTxtNotes = New DorleVo.DmsTextBox()
        Me.dmsBtnConfirm = New DorleVo.DmsButton()
        Me.dmsBtnCancel = New DorleVo.DmsButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.pnlVrm.SuspendLayout()
        Me.pnlMake.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 240)
        Me.StatusBar1.Size = New System.Drawing.Size(671, 24)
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
        'pnlVrm
        '
        Me.pnlVrm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlVrm.Controls.Add(Me.lblVrm)
        Me.pnlVrm.Location = New System.Drawing.Point(56, 32)
        Me.pnlVrm.Name = "pnlVrm"
        Me.pnlVrm.Size = New System.Drawing.Size(112, 24)
        Me.pnlVrm.TabIndex = 8
        '
        'lblVrm
        '
        Me.lblVrm.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblVrm.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblVrm.Appearance.Options.UseBackColor = True
        Me.lblVrm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblVrm.ImageAlign = Nothing
        Me.lblVrm.Location = New System.Drawing.Point(4, 4)
        Me.lblVrm.Name = "lblVrm"
        Me.lblVrm.Size = New System.Drawing.Size(25, 13)
        Me.lblVrm.TabIndex = 0
        Me.lblVrm.Text = "None"
        Me.lblVrm.TextAlign = "MiddleLeft"
        '
        'pnlMake
        '
        Me.pnlMake.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlMake.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMake.Controls.Add(Me.lblVehicle)
        Me.pnlMake.Location = New System.Drawing.Point(264, 32)
        Me.pnlMake.Name = "pnlMake"
        Me.pnlMake.Size = New System.Drawing.Size(375, 24)
        Me.pnlMake.TabIndex = 9
        '
        'lblVehicle
        '
        Me.lblVehicle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lblVehicle.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.lblVehicle.Appearance.Options.UseBackColor = True
        Me.lblVehicle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblVehicle.ImageAlign = Nothing
        Me.lblVehicle.Location = New System.Drawing.Point(3, 4)
        Me.lblVehicle.Name = "lblVehicle"
        Me.lblVehicle.Size = New System.Drawing.Size(25, 13)
        Me.lblVehicle.TabIndex = 0
        Me.lblVehicle.Text = "None"
        Me.lblVehicle.TextAlign = "MiddleLeft"
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "VRM"
        Me.Label2.TextAlign = "MiddleLeft"
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(191, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Make/Model"
        Me.Label3.TextAlign = "MiddleLeft"
        '
        'Label4
        '
        Me.Label4.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(16, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Date From"
        Me.Label4.TextAlign = "MiddleLeft"
        '
        'Label5
        '
        Me.Label5.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(192, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Time From"
        Me.Label5.TextAlign = "MiddleLeft"
        '
        'Label6
        '
        Me.Label6.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(192, 61)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 13)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Time To"
        Me.Label6.TextAlign = "MiddleLeft"
        '
        'Label7
        '
        Me.Label7.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(16, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Date To"
        Me.Label7.TextAlign = "MiddleLeft"
        '
        'Label8
        '
        Me.Label8.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(330, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(28, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Notes"
        Me.Label8.TextAlign = "MiddleLeft"
        '
        'dnsTxtDateFrom
        '
        Me.dnsTxtDateFrom.Amc = 1
        Me.dnsTxtDateFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.dnsTxtDateFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dnsTxtDateFrom.IsSage = False
        Me.dnsTxtDateFrom.Location = New System.Drawing.Point(88, 32)
        Me.dnsTxtDateFrom.MultiLine = False
        Me.dnsTxtDateFrom.MultiLineSeperator = "ü"
        Me.dnsTxtDateFrom.Name = "dnsTxtDateFrom"
        Me.dnsTxtDateFrom.Password = False
        Me.dnsTxtDateFrom.RecordName = "confirm"
        Me.dnsTxtDateFrom.SelectionStart = 0
        Me.dnsTxtDateFrom.Size = New System.Drawing.Size(88, 24)
        Me.dnsTxtDateFrom.Svmc = 0
        Me.dnsTxtDateFrom.TabIndex = 0
        Me.dnsTxtDateFrom.Type = DorleVo.DmsTextBox.DataType.Date
        Me.dnsTxtDateFrom.Vmc = 0
        '
        'dmsTxtDateTo
        '
        Me.dmsTxtDateTo.Amc = 3
        Me.dmsTxtDateTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.dmsTxtDateTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtDateTo.IsSage = False
        Me.dmsTxtDateTo.Location = New System.Drawing.Point(88, 60)
        Me.dmsTxtDateTo.MultiLine = False
        Me.dmsTxtDateTo.MultiLineSeperator = "ü"
        Me.dmsTxtDateTo.Name = "dmsTxtDateTo"
        Me.dmsTxtDateTo.Password = False
        Me.dmsTxtDateTo.RecordName = "confirm"
        Me.dmsTxtDateTo.SelectionStart = 0
        Me.dmsTxtDateTo.Size = New System.Drawing.Size(88, 24)
        Me.dmsTxtDateTo.Svmc = 0
        Me.dmsTxtDateTo.TabIndex = 2
        Me.dmsTxtDateTo.Type = DorleVo.DmsTextBox.DataType.Date
        Me.dmsTxtDateTo.Vmc = 0
        '
        'dmsTxtTimeTo
        '
        Me.dmsTxtTimeTo.Amc = 4
        Me.dmsTxtTimeTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.dmsTxtTimeTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtTimeTo.IsSage = False
        Me.dmsTxtTimeTo.Location = New System.Drawing.Point(264, 62)
        Me.dmsTxtTimeTo.MultiLine = False
        Me.dmsTxtTimeTo.MultiLineSeperator = "ü"
        Me.dmsTxtTimeTo.Name = "dmsTxtTimeTo"
        Me.dmsTxtTimeTo.Password = False
        Me.dmsTxtTimeTo.RecordName = "confirm"
        Me.dmsTxtTimeTo.SelectionStart = 0
        Me.dmsTxtTimeTo.Size = New System.Drawing.Size(56, 24)
        Me.dmsTxtTimeTo.Svmc = 0
        Me.dmsTxtTimeTo.TabIndex = 3
        Me.dmsTxtTimeTo.Type = DorleVo.DmsTextBox.DataType.Time
        Me.dmsTxtTimeTo.Vmc = 0
        '
        'dmsTxtTimeFrom
        '
        Me.dmsTxtTimeFrom.Amc = 2
        Me.dmsTxtTimeFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.dmsTxtTimeFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtTimeFrom.IsSage = False
        Me.dmsTxtTimeFrom.Location = New System.Drawing.Point(264, 33)
        Me.dmsTxtTimeFrom.MultiLine = False
        Me.dmsTxtTimeFrom.MultiLineSeperator = "ü"
        Me.dmsTxtTimeFrom.Name = "dmsTxtTimeFrom"
        Me.dmsTxtTimeFrom.Password = False
        Me.dmsTxtTimeFrom.RecordName = "confirm"
        Me.dmsTxtTimeFrom.SelectionStart = 0
        Me.dmsTxtTimeFrom.Size = New System.Drawing.Size(56, 24)
        Me.dmsTxtTimeFrom.Svmc = 0
        Me.dmsTxtTimeFrom.TabIndex = 1
        Me.dmsTxtTimeFrom.Type = DorleVo.DmsTextBox.DataType.Time
        Me.dmsTxtTimeFrom.Vmc = 0
        '
        'dmsTxtNotes
        '
        Me.dmsTxtNotes.Amc = 5
        Me.dmsTxtNotes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsTxtNotes.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.dmsTxtNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtNotes.IsSage = False
        Me.dmsTxtNotes.Location = New System.Drawing.Point(375, 32)
        Me.dmsTxtNotes.MultiLine = True
        Me.dmsTxtNotes.MultiLineSeperator = "ü"
        Me.dmsTxtNotes.Name = "dmsTxtNotes"
        Me.dmsTxtNotes.Password = False
        Me.dmsTxtNotes.RecordName = "confirm"
        Me.dmsTxtNotes.SelectionStart = 0
        Me.dmsTxtNotes.Size = New System.Drawing.Size(263, 48)
        Me.dmsTxtNotes.Svmc = 0
        Me.dmsTxtNotes.TabIndex = 4
        Me.dmsTxtNotes.Type = DorleVo.DmsTextBox.DataType.ucString
        Me.dmsTxtNotes.Vmc = 0
        '
        'dmsBtnConfirm
        '
        Me.dmsBtnConfirm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsBtnConfirm.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnConfirm.Appearance.Options.UseFont = True
        Me.dmsBtnConfirm.DefaultButton = False
        Me.dmsBtnConfirm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnConfirm.Location = New System.Drawing.Point(487, 208)
        Me.dmsBtnConfirm.Name = "dmsBtnConfirm"
        Me.dmsBtnConfirm.Size = New System.Drawing.Size(75, 23)
        Me.dmsBtnConfirm.TabIndex = 5
        Me.dmsBtnConfirm.Text = "Confirm"
        Me.dmsBtnConfirm.UseVisualStyleBackColor = False
        '
        'dmsBtnCancel
        '
        Me.dmsBtnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsBtnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnCancel.Appearance.Options.UseFont = True
        Me.dmsBtnCancel.DefaultButton = False
        Me.dmsBtnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnCancel.Location = New System.Drawing.Point(583, 208)
        Me.dmsBtnCancel.Name = "dmsBtnCancel"
        Me.dmsBtnCancel.Size = New System.Drawing.Size(75, 23)
        Me.dmsBtnCancel.TabIndex = 6
        Me.dmsBtnCancel.Text = "Cancel"
        Me.dmsBtnCancel.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.pnlMake)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.pnlVrm)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(647, 80)
        Me.GroupBox1.TabIndex = 24
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Vehicle Details"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.dnsTxtDateFrom)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.dmsTxtTimeFrom)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.dmsTxtDateTo)
        Me.GroupBox2.Controls.Add(Me.dmsTxtTimeTo)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.dmsTxtNotes)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 96)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(647, 96)
        Me.GroupBox2.TabIndex = 25
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Requirements"
        '
        'frmLoanCarConfirm
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(671, 242)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.dmsBtnCancel)
        Me.Controls.Add(Me.dmsBtnConfirm)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmLoanCarConfirm"
        Me.Text = "Confirm Allocation"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.dmsBtnConfirm, 0)
        Me.Controls.SetChildIndex(Me.dmsBtnCancel, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.pnlVrm.ResumeLayout(False)
        Me.pnlVrm.PerformLayout()
        Me.pnlMake.ResumeLayout(False)
        Me.pnlMake.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
