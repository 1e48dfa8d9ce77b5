<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHpiTestInterface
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHpiTestInterface))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.btnVrm = New DorleVo.DmsButton()
        Me.DmsModel1 = New DorleVo.DmsModel()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.chkXml = New System.Windows.Forms.CheckBox()
        Me.GroupControl1 = New DorleVo.DmsGroupControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.GroupControl2 = New DorleVo.DmsGroupControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(3, 729)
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
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Options.UseForeColor = False
        Me.LabelControl1.Location = New System.Drawing.Point(14, 35)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Select Test VRM"
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 1
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsRecordName = "vrms"
        Me.DmsLookup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Location = New System.Drawing.Point(97, 35)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = Nothing
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(161, 26)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 0
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Vmc = 1
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Options.UseForeColor = False
        Me.LabelControl2.Location = New System.Drawing.Point(281, 35)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(89, 13)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "Select HPI Product"
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = False
        Me.DmsLookup2.Amc = 1
        Me.DmsLookup2.DefaultValue = Nothing
        Me.DmsLookup2.Description = New String() {"HPICERT", "HPI001", "HPI11", "HPI14", "HPI19", "HPI21"}
        Me.DmsLookup2.DmsRecordName = "products"
        Me.DmsLookup2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Location = New System.Drawing.Point(376, 35)
        Me.DmsLookup2.LookupAmc = "0"
        Me.DmsLookup2.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup2.LookupItemName = Nothing
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(161, 26)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 1
        Me.DmsLookup2.Value = New String() {"HPICERT", "HPI001", "HPI11", "HPI14", "HPI19", "HPI21"}
        Me.DmsLookup2.Vmc = 0
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.Font = New System.Drawing.Font("Consolas", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(101, 72)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(792, 321)
        Me.TextBox1.TabIndex = 6
        '
        'btnVrm
        '
        Me.btnVrm.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVrm.Appearance.Options.UseFont = True
        Me.btnVrm.DefaultButton = False
        Me.btnVrm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVrm.Location = New System.Drawing.Point(716, 96)
        Me.btnVrm.Name = "btnVrm"
        Me.btnVrm.Size = New System.Drawing.Size(75, 23)
        Me.btnVrm.TabIndex = 8
        Me.btnVrm.Text = "LookUp"
        Me.btnVrm.UseVisualStyleBackColor = False
        '
        'DmsModel1
        '
        Me.DmsModel1.Amc = 1
        Me.DmsModel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsModel1.Boat = False
        Me.DmsModel1.Caravan = False
        Me.DmsModel1.Location = New System.Drawing.Point(101, 42)
        Me.DmsModel1.MultiValued = True
        Me.DmsModel1.Name = "DmsModel1"
        Me.DmsModel1.PriceListOnly = False
        Me.DmsModel1.ReadOnly = True
        Me.DmsModel1.RecordName = "Vehicle"
        Me.DmsModel1.Size = New System.Drawing.Size(871, 24)
        Me.DmsModel1.Svmc = 0
        Me.DmsModel1.TabIndex = 9
        Me.DmsModel1.TabStop = False
        Me.DmsModel1.VehicleType = Nothing
        Me.DmsModel1.ViewOnly = True
        Me.DmsModel1.Vmc = 0
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Options.UseForeColor = False
        Me.LabelControl3.Location = New System.Drawing.Point(43, 42)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl3.TabIndex = 10
        Me.LabelControl3.Text = "DMS Model"
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 2
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(376, 67)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "products"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(161, 23)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 5
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Raw
        Me.DmsTextBox1.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 3
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(97, 67)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "products"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(161, 23)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 4
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Raw
        Me.DmsTextBox2.Vmc = 0
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Options.UseForeColor = False
        Me.LabelControl4.Location = New System.Drawing.Point(334, 67)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(36, 13)
        Me.LabelControl4.TabIndex = 13
        Me.LabelControl4.Text = "Mileage"
        '
        'LabelControl5
        '
        Me.LabelControl5.Appearance.Options.UseForeColor = False
        Me.LabelControl5.Location = New System.Drawing.Point(46, 67)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(45, 13)
        Me.LabelControl5.TabIndex = 14
        Me.LabelControl5.Text = "Condition"
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 4
        Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(630, 35)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "products"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(161, 23)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 2
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Raw
        Me.DmsTextBox3.Vmc = 0
        '
        'LabelControl6
        '
        Me.LabelControl6.Appearance.Options.UseForeColor = False
        Me.LabelControl6.Location = New System.Drawing.Point(564, 35)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl6.TabIndex = 16
        Me.LabelControl6.Text = "Test Cust ID"
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 5
        Me.DmsTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(630, 67)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "products"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(161, 23)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 6
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Raw
        Me.DmsTextBox4.Vmc = 0
        '
        'LabelControl7
        '
        Me.LabelControl7.Appearance.Options.UseForeColor = False
        Me.LabelControl7.Location = New System.Drawing.Point(592, 67)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(32, 13)
        Me.LabelControl7.TabIndex = 18
        Me.LabelControl7.Text = "Device"
        '
        'chkXml
        '
        Me.chkXml.AutoSize = True
        Me.chkXml.Location = New System.Drawing.Point(807, 34)
        Me.chkXml.Name = "chkXml"
        Me.chkXml.Size = New System.Drawing.Size(45, 17)
        Me.chkXml.TabIndex = 3
        Me.chkXml.Text = "XML"
        Me.chkXml.UseVisualStyleBackColor = True
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox5)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.chkXml)
        Me.GroupControl1.Controls.Add(Me.DmsLookup1)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox4)
        Me.GroupControl1.Controls.Add(Me.DmsLookup2)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.btnVrm)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox3)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox1)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.DmsTextBox2)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(981, 133)
        Me.GroupControl1.TabIndex = 20
        Me.GroupControl1.Text = "Parameters"
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Options.UseForeColor = False
        Me.LabelControl9.Location = New System.Drawing.Point(46, 96)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(17, 13)
        Me.LabelControl9.TabIndex = 21
        Me.LabelControl9.Text = "VIN"
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 6
        Me.DmsTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(97, 96)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "products"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(161, 23)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 7
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Raw
        Me.DmsTextBox5.Vmc = 0
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.LabelControl8)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.DmsModel1)
        Me.GroupControl2.Controls.Add(Me.TextBox1)
        Me.GroupControl2.Location = New System.Drawing.Point(15, 151)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(977, 414)
        Me.GroupControl2.TabIndex = 21
        Me.GroupControl2.Text = "Results"
        '
        'LabelControl8
        '
        Me.LabelControl8.Appearance.Options.UseForeColor = False
        Me.LabelControl8.Location = New System.Drawing.Point(33, 72)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(62, 13)
        Me.LabelControl8.TabIndex = 11
        Me.LabelControl8.Text = "Return Value"
        '
        'frmHpiTestInterface
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1005, 577)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmHpiTestInterface"
        Me.Text = "HPI Test Interface"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.GroupControl1, 0)
        Me.Controls.SetChildIndex(Me.GroupControl2, 0)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsLookup2 As DorleVo.DmsLookup
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents btnVrm As DorleVo.DmsButton
    Friend WithEvents DmsModel1 As DorleVo.DmsModel
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents chkXml As System.Windows.Forms.CheckBox
    Friend WithEvents GroupControl1 As DorleVo.DmsGroupControl
    Friend WithEvents GroupControl2 As DorleVo.DmsGroupControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
End Class
