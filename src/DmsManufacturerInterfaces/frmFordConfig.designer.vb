<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFordConfig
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFordConfig))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnChooseKeyFile = New DorleVo.DmsButton()
        Me.btnChooseX509 = New DorleVo.DmsButton()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.txtNegMsg = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.txtPosMsg = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.txtKeyFile = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.txtX509 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.txtFSAServerDirectory = New DorleVo.DmsTextBox()
        Me.btnClose = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.opfDlg = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(12, 646)
        Me.StatusBar1.Size = New System.Drawing.Size(986, 24)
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
        Me.GroupBox1.Controls.Add(Me.btnChooseKeyFile)
        Me.GroupBox1.Controls.Add(Me.btnChooseX509)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox1)
        Me.GroupBox1.Controls.Add(Me.txtNegMsg)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.txtPosMsg)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.txtKeyFile)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txtX509)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtFSAServerDirectory)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(448, 365)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ford ETIS FSA Settings"
        '
        'btnChooseKeyFile
        '
        Me.btnChooseKeyFile.DefaultButton = False
        Me.btnChooseKeyFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChooseKeyFile.Location = New System.Drawing.Point(343, 133)
        Me.btnChooseKeyFile.Name = "btnChooseKeyFile"
        Me.btnChooseKeyFile.Size = New System.Drawing.Size(91, 25)
        Me.btnChooseKeyFile.TabIndex = 6
        Me.btnChooseKeyFile.Text = "Choose File"
        Me.btnChooseKeyFile.UseVisualStyleBackColor = False
        '
        'btnChooseX509
        '
        Me.btnChooseX509.DefaultButton = False
        Me.btnChooseX509.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnChooseX509.Location = New System.Drawing.Point(343, 94)
        Me.btnChooseX509.Name = "btnChooseX509"
        Me.btnChooseX509.Size = New System.Drawing.Size(91, 25)
        Me.btnChooseX509.TabIndex = 4
        Me.btnChooseX509.Text = "Choose File"
        Me.btnChooseX509.UseVisualStyleBackColor = False
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 3
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.[Near]
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(9, 34)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Caption = "Run System in QA Mode"
        Me.DmsCheckBox1.RecordName = "fsaparams"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(139, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 1
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = True
        Me.DmsCheckBox1.Vmc = 0
        '
        'txtNegMsg
        '
        Me.txtNegMsg.Amc = 5
        Me.txtNegMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.txtNegMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNegMsg.IsSage = False
        Me.txtNegMsg.Location = New System.Drawing.Point(95, 278)
        Me.txtNegMsg.MultiLine = True
        Me.txtNegMsg.MultiLineSeperator = "ü"
        Me.txtNegMsg.Name = "txtNegMsg"
        Me.txtNegMsg.Password = False
        Me.txtNegMsg.RecordName = "fsaparams"
        Me.txtNegMsg.SelectionStart = 0
        Me.txtNegMsg.Size = New System.Drawing.Size(339, 68)
        Me.txtNegMsg.Svmc = 0
        Me.txtNegMsg.TabIndex = 8
        Me.txtNegMsg.Type = DorleVo.DmsTextBox.DataType.[String]
        Me.txtNegMsg.Vmc = 0
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(92, 262)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(119, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "For Zero Alerts Received"
        Me.Label6.TextAlign = "MiddleLeft"
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(92, 167)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "For Alerts Received"
        Me.Label5.TextAlign = "MiddleLeft"
        '
        'txtPosMsg
        '
        Me.txtPosMsg.Amc = 4
        Me.txtPosMsg.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.txtPosMsg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPosMsg.IsSage = False
        Me.txtPosMsg.Location = New System.Drawing.Point(95, 183)
        Me.txtPosMsg.MultiLine = True
        Me.txtPosMsg.MultiLineSeperator = "ü"
        Me.txtPosMsg.Name = "txtPosMsg"
        Me.txtPosMsg.Password = False
        Me.txtPosMsg.RecordName = "fsaparams"
        Me.txtPosMsg.SelectionStart = 0
        Me.txtPosMsg.Size = New System.Drawing.Size(339, 67)
        Me.txtPosMsg.Svmc = 0
        Me.txtPosMsg.TabIndex = 7
        Me.txtPosMsg.Type = DorleVo.DmsTextBox.DataType.[String]
        Me.txtPosMsg.Vmc = 0
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(6, 167)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Invoice Text"
        Me.Label4.TextAlign = "MiddleLeft"
        '
        'txtKeyFile
        '
        Me.txtKeyFile.Amc = 6
        Me.txtKeyFile.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.txtKeyFile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKeyFile.IsSage = False
        Me.txtKeyFile.Location = New System.Drawing.Point(95, 133)
        Me.txtKeyFile.MultiLine = False
        Me.txtKeyFile.MultiLineSeperator = "ü"
        Me.txtKeyFile.Name = "txtKeyFile"
        Me.txtKeyFile.Password = False
        Me.txtKeyFile.RecordName = "fsaparams"
        Me.txtKeyFile.SelectionStart = 0
        Me.txtKeyFile.Size = New System.Drawing.Size(242, 28)
        Me.txtKeyFile.Svmc = 0
        Me.txtKeyFile.TabIndex = 5
        Me.txtKeyFile.Type = DorleVo.DmsTextBox.DataType.[String]
        Me.txtKeyFile.Vmc = 0
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(6, 133)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Key File"
        Me.Label3.TextAlign = "MiddleLeft"
        '
        'txtX509
        '
        Me.txtX509.Amc = 2
        Me.txtX509.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.txtX509.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtX509.IsSage = False
        Me.txtX509.Location = New System.Drawing.Point(95, 99)
        Me.txtX509.MultiLine = False
        Me.txtX509.MultiLineSeperator = "ü"
        Me.txtX509.Name = "txtX509"
        Me.txtX509.Password = False
        Me.txtX509.RecordName = "fsaparams"
        Me.txtX509.SelectionStart = 0
        Me.txtX509.Size = New System.Drawing.Size(242, 28)
        Me.txtX509.Svmc = 0
        Me.txtX509.TabIndex = 3
        Me.txtX509.Type = DorleVo.DmsTextBox.DataType.[String]
        Me.txtX509.Vmc = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(6, 99)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "x509 Certificate"
        Me.Label2.TextAlign = "MiddleLeft"
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(6, 65)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Server Directory"
        Me.Label1.TextAlign = "MiddleLeft"
        '
        'txtFSAServerDirectory
        '
        Me.txtFSAServerDirectory.Amc = 1
        Me.txtFSAServerDirectory.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.txtFSAServerDirectory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFSAServerDirectory.IsSage = False
        Me.txtFSAServerDirectory.Location = New System.Drawing.Point(95, 65)
        Me.txtFSAServerDirectory.MultiLine = False
        Me.txtFSAServerDirectory.MultiLineSeperator = "ü"
        Me.txtFSAServerDirectory.Name = "txtFSAServerDirectory"
        Me.txtFSAServerDirectory.Password = False
        Me.txtFSAServerDirectory.RecordName = "fsaparams"
        Me.txtFSAServerDirectory.SelectionStart = 0
        Me.txtFSAServerDirectory.Size = New System.Drawing.Size(339, 28)
        Me.txtFSAServerDirectory.Svmc = 0
        Me.txtFSAServerDirectory.TabIndex = 2
        Me.txtFSAServerDirectory.Type = DorleVo.DmsTextBox.DataType.[String]
        Me.txtFSAServerDirectory.Vmc = 0
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.DefaultButton = False
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(907, 615)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(91, 25)
        Me.btnClose.TabIndex = 10
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(810, 615)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(91, 25)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'opfDlg
        '
        Me.opfDlg.FileName = "OpenFileDialog1"
        '
        'frmFordConfig
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1010, 682)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmFordConfig"
        Me.Text = "Ford Interface Configuration"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnChooseKeyFile As DorleVo.DmsButton
    Friend WithEvents btnChooseX509 As DorleVo.DmsButton
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents txtNegMsg As DorleVo.DmsTextBox
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents txtPosMsg As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents txtKeyFile As DorleVo.DmsTextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents txtX509 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents txtFSAServerDirectory As DorleVo.DmsTextBox
    Friend WithEvents btnClose As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents opfDlg As System.Windows.Forms.OpenFileDialog
End Class
