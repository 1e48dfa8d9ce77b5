<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomerReplaceVehicle
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents btnUpdateReg As DorleVo.DmsButton
    Friend WithEvents GroupBox2 As DorleVo.DmsGroupControl
    Friend WithEvents btnReplace As DorleVo.DmsButton
    Friend WithEvents GroupBox3 As DorleVo.DmsGroupControl
    Friend WithEvents btnVRM As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents GroupBox4 As DorleVo.DmsGroupControl
    Friend WithEvents btnAddVehicle As DorleVo.DmsButton
    Friend WithEvents GroupBox5 As DorleVo.DmsGroupControl
    Friend WithEvents GroupBox6 As DorleVo.DmsGroupControl
    Friend WithEvents DmsButtonRH As DorleVo.DmsButton
    Friend WithEvents btnTransfer As DorleVo.DmsButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomerReplaceVehicle))
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.btnUpdateReg = New DorleVo.DmsButton()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.GroupBox2 = New DorleVo.DmsGroupControl()
        Me.btnReplace = New DorleVo.DmsButton()
        Me.GroupBox3 = New DorleVo.DmsGroupControl()
        Me.btnVRM = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.GroupBox4 = New DorleVo.DmsGroupControl()
        Me.btnAddVehicle = New DorleVo.DmsButton()
        Me.GroupBox5 = New DorleVo.DmsGroupControl()
        Me.btnTransfer = New DorleVo.DmsButton()
        Me.GroupBox6 = New DorleVo.DmsGroupControl()
        Me.DmsButtonRH = New DorleVo.DmsButton()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.GroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.GroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.GroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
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
        'GroupBox1
        '
        Me.GroupBox1.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox1.Appearance.Options.UseBackColor = True
        Me.GroupBox1.Controls.Add(Me.btnUpdateReg)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(354, 88)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.Text = "Change Registration No of Vehicle  (eg Cherished Plate Transfer)"
        '
        'btnUpdateReg
        '
        Me.btnUpdateReg.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateReg.Appearance.Options.UseFont = True
        Me.btnUpdateReg.DefaultButton = False
        Me.btnUpdateReg.DmsDataControl = Nothing
        Me.btnUpdateReg.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdateReg.Location = New System.Drawing.Point(256, 40)
        Me.btnUpdateReg.Name = "btnUpdateReg"
        Me.btnUpdateReg.Size = New System.Drawing.Size(75, 23)
        Me.btnUpdateReg.TabIndex = 2
        Me.btnUpdateReg.Text = "Update"
        Me.btnUpdateReg.UseVisualStyleBackColor = False
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(136, 40)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Reg"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(24, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "New Reg No"
        Me.Label1.TextAlign = Nothing
        '
        'GroupBox2
        '
        Me.GroupBox2.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox2.Appearance.Options.UseBackColor = True
        Me.GroupBox2.Controls.Add(Me.btnReplace)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 106)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(354, 72)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.Text = "Removes the current vehicle from the customer record"
        '
        'btnReplace
        '
        Me.btnReplace.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReplace.Appearance.Options.UseFont = True
        Me.btnReplace.DefaultButton = False
        Me.btnReplace.DmsDataControl = Nothing
        Me.btnReplace.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReplace.Location = New System.Drawing.Point(256, 32)
        Me.btnReplace.Name = "btnReplace"
        Me.btnReplace.Size = New System.Drawing.Size(75, 23)
        Me.btnReplace.TabIndex = 2
        Me.btnReplace.Text = "Remove"
        Me.btnReplace.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox3.Appearance.Options.UseBackColor = True
        Me.GroupBox3.Controls.Add(Me.btnVRM)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 349)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Size = New System.Drawing.Size(354, 64)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.Text = "Re-VRM Check Vehicle"
        '
        'btnVRM
        '
        Me.btnVRM.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVRM.Appearance.Options.UseFont = True
        Me.btnVRM.DefaultButton = False
        Me.btnVRM.DmsDataControl = Nothing
        Me.btnVRM.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVRM.Location = New System.Drawing.Point(256, 30)
        Me.btnVRM.Name = "btnVRM"
        Me.btnVRM.Size = New System.Drawing.Size(75, 23)
        Me.btnVRM.TabIndex = 2
        Me.btnVRM.Text = "VRM Check"
        Me.btnVRM.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.DmsDataControl = Nothing
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(287, 506)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox4.Appearance.Options.UseBackColor = True
        Me.GroupBox4.Controls.Add(Me.btnAddVehicle)
        Me.GroupBox4.Location = New System.Drawing.Point(9, 187)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Size = New System.Drawing.Size(354, 72)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.Text = "Add Additional Vehicle to Customer"
        '
        'btnAddVehicle
        '
        Me.btnAddVehicle.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddVehicle.Appearance.Options.UseFont = True
        Me.btnAddVehicle.DefaultButton = False
        Me.btnAddVehicle.DmsDataControl = Nothing
        Me.btnAddVehicle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddVehicle.Location = New System.Drawing.Point(256, 32)
        Me.btnAddVehicle.Name = "btnAddVehicle"
        Me.btnAddVehicle.Size = New System.Drawing.Size(75, 23)
        Me.btnAddVehicle.TabIndex = 2
        Me.btnAddVehicle.Text = "Add"
        Me.btnAddVehicle.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox5.Appearance.Options.UseBackColor = True
        Me.GroupBox5.Controls.Add(Me.btnTransfer)
        Me.GroupBox5.Location = New System.Drawing.Point(9, 268)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Size = New System.Drawing.Size(354, 72)
        Me.GroupBox5.TabIndex = 6
        Me.GroupBox5.Text = "Transfer Vehicle to another or new customer"
        '
        'btnTransfer
        '
        Me.btnTransfer.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTransfer.Appearance.Options.UseFont = True
        Me.btnTransfer.DefaultButton = False
        Me.btnTransfer.DmsDataControl = Nothing
        Me.btnTransfer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTransfer.Location = New System.Drawing.Point(256, 32)
        Me.btnTransfer.Name = "btnTransfer"
        Me.btnTransfer.Size = New System.Drawing.Size(75, 23)
        Me.btnTransfer.TabIndex = 2
        Me.btnTransfer.Text = "Transfer"
        Me.btnTransfer.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox6.Appearance.Options.UseBackColor = True
        Me.GroupBox6.Controls.Add(Me.DmsButtonRH)
        Me.GroupBox6.Location = New System.Drawing.Point(9, 422)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox6.Size = New System.Drawing.Size(354, 64)
        Me.GroupBox6.TabIndex = 7
        Me.GroupBox6.Text = "Re-Build History"
        '
        'DmsButtonRH
        '
        Me.DmsButtonRH.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButtonRH.Appearance.Options.UseFont = True
        Me.DmsButtonRH.DefaultButton = False
        Me.DmsButtonRH.DmsDataControl = Nothing
        Me.DmsButtonRH.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButtonRH.Location = New System.Drawing.Point(256, 29)
        Me.DmsButtonRH.Name = "DmsButtonRH"
        Me.DmsButtonRH.Size = New System.Drawing.Size(87, 23)
        Me.DmsButtonRH.TabIndex = 2
        Me.DmsButtonRH.Text = "Rebuild History"
        Me.DmsButtonRH.UseVisualStyleBackColor = False
        '
        'frmCustomerReplaceVehicle
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(373, 543)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmCustomerReplaceVehicle.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmCustomerReplaceVehicle.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmCustomerReplaceVehicle"
        Me.Text = "Add/Replace Vehicle"
        Me.Controls.SetChildIndex(Me.GroupBox4, 0)
        Me.Controls.SetChildIndex(Me.GroupBox3, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.GroupBox5, 0)
        Me.Controls.SetChildIndex(Me.GroupBox6, 0)
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.GroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.GroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.GroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
