<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPayLinkSettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPayLinkSettings))
        Me.XtraTabControl1 = New DorleVo.NavTabControl()
        Me.tabPaymentSense = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBoxMessage = New DorleVo.DmsTextBox()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox17 = New DorleVo.DmsTextBox()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox16 = New DorleVo.DmsTextBox()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox15 = New DorleVo.DmsTextBox()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.TestButton1 = New DorleVo.DmsButton()
        Me.SaveButton = New DorleVo.DmsButton()
        Me.DmsTextBox14 = New DorleVo.DmsTextBox()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.tabDojo = New DevExpress.XtraTab.XtraTabPage()
        Me.btnDojoSave = New DorleVo.DmsButton()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.tabStripe = New DevExpress.XtraTab.XtraTabPage()
        Me.btnStripeSave = New DorleVo.DmsButton()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.tabGlobalPay = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox18 = New DorleVo.DmsTextBox()
        Me.DmsTextBox19 = New DorleVo.DmsTextBox()
        Me.btnSaveGlobalPay = New DorleVo.DmsButton()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.tabPaymentSense.SuspendLayout()
        Me.tabDojo.SuspendLayout()
        Me.tabStripe.SuspendLayout()
        Me.tabGlobalPay.SuspendLayout()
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
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(22, 3)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tabPaymentSense
        Me.XtraTabControl1.Size = New System.Drawing.Size(716, 733)
        Me.XtraTabControl1.TabIndex = 69
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabPaymentSense, Me.tabDojo, Me.tabStripe, Me.tabGlobalPay})
        '
        'tabPaymentSense
        '
        Me.tabPaymentSense.Controls.Add(Me.DmsTextBoxMessage)
        Me.tabPaymentSense.Controls.Add(Me.LabelControl1)
        Me.tabPaymentSense.Controls.Add(Me.DmsTextBox17)
        Me.tabPaymentSense.Controls.Add(Me.LabelControl17)
        Me.tabPaymentSense.Controls.Add(Me.DmsTextBox16)
        Me.tabPaymentSense.Controls.Add(Me.LabelControl16)
        Me.tabPaymentSense.Controls.Add(Me.DmsTextBox15)
        Me.tabPaymentSense.Controls.Add(Me.LabelControl15)
        Me.tabPaymentSense.Controls.Add(Me.DmsTextBox4)
        Me.tabPaymentSense.Controls.Add(Me.DmsTextBox5)
        Me.tabPaymentSense.Controls.Add(Me.TestButton1)
        Me.tabPaymentSense.Controls.Add(Me.SaveButton)
        Me.tabPaymentSense.Controls.Add(Me.DmsTextBox14)
        Me.tabPaymentSense.Controls.Add(Me.DmsTextBox13)
        Me.tabPaymentSense.Controls.Add(Me.DmsTextBox12)
        Me.tabPaymentSense.Controls.Add(Me.DmsTextBox11)
        Me.tabPaymentSense.Controls.Add(Me.DmsTextBox10)
        Me.tabPaymentSense.Controls.Add(Me.DmsTextBox9)
        Me.tabPaymentSense.Controls.Add(Me.DmsTextBox8)
        Me.tabPaymentSense.Controls.Add(Me.DmsTextBox7)
        Me.tabPaymentSense.Controls.Add(Me.DmsTextBox6)
        Me.tabPaymentSense.Controls.Add(Me.LabelControl14)
        Me.tabPaymentSense.Controls.Add(Me.LabelControl13)
        Me.tabPaymentSense.Controls.Add(Me.LabelControl12)
        Me.tabPaymentSense.Controls.Add(Me.LabelControl11)
        Me.tabPaymentSense.Controls.Add(Me.LabelControl10)
        Me.tabPaymentSense.Controls.Add(Me.LabelControl9)
        Me.tabPaymentSense.Controls.Add(Me.LabelControl8)
        Me.tabPaymentSense.Controls.Add(Me.LabelControl7)
        Me.tabPaymentSense.Controls.Add(Me.LabelControl6)
        Me.tabPaymentSense.Controls.Add(Me.LabelControl5)
        Me.tabPaymentSense.Controls.Add(Me.LabelControl4)
        Me.tabPaymentSense.Name = "tabPaymentSense"
        Me.tabPaymentSense.Size = New System.Drawing.Size(710, 705)
        Me.tabPaymentSense.Text = "Payment Sense"
        '
        'DmsTextBoxMessage
        '
        Me.DmsTextBoxMessage.AIPrompt = ""
        Me.DmsTextBoxMessage.Amc = 15
        Me.DmsTextBoxMessage.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBoxMessage.Appearance.Options.UseFont = True
        Me.DmsTextBoxMessage.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBoxMessage.DmsDataControl = Nothing
        Me.DmsTextBoxMessage.IsModified = False
        Me.DmsTextBoxMessage.IsSage = False
        Me.DmsTextBoxMessage.Location = New System.Drawing.Point(239, 542)
        Me.DmsTextBoxMessage.MultiLine = False
        Me.DmsTextBoxMessage.MultiLineSeperator = "ü"
        Me.DmsTextBoxMessage.Name = "DmsTextBoxMessage"
        Me.DmsTextBoxMessage.Password = False
        Me.DmsTextBoxMessage.RecordName = "paymentSenseWebPortal"
        Me.DmsTextBoxMessage.SelectionStart = CType(0, Object)
        Me.DmsTextBoxMessage.Size = New System.Drawing.Size(363, 24)
        Me.DmsTextBoxMessage.Svmc = 0
        Me.DmsTextBoxMessage.TabIndex = 100
        Me.DmsTextBoxMessage.Type = DorleVo.DmsTextBox.DataType.String_Type
        Me.DmsTextBoxMessage.Vmc = 0
        Me.DmsTextBoxMessage.WordWrap = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(113, 542)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(79, 13)
        Me.LabelControl1.TabIndex = 99
        Me.LabelControl1.Text = "Thanks Message"
        '
        'DmsTextBox17
        '
        Me.DmsTextBox17.AIPrompt = ""
        Me.DmsTextBox17.Amc = 4
        Me.DmsTextBox17.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox17.Appearance.Options.UseFont = True
        Me.DmsTextBox17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox17.DmsDataControl = Nothing
        Me.DmsTextBox17.IsModified = False
        Me.DmsTextBox17.IsSage = False
        Me.DmsTextBox17.Location = New System.Drawing.Point(239, 178)
        Me.DmsTextBox17.MultiLine = False
        Me.DmsTextBox17.MultiLineSeperator = "ü"
        Me.DmsTextBox17.Name = "DmsTextBox17"
        Me.DmsTextBox17.Password = False
        Me.DmsTextBox17.RecordName = "paymentSenseWebPortal"
        Me.DmsTextBox17.SelectionStart = CType(0, Object)
        Me.DmsTextBox17.Size = New System.Drawing.Size(363, 24)
        Me.DmsTextBox17.Svmc = 0
        Me.DmsTextBox17.TabIndex = 98
        Me.DmsTextBox17.Type = DorleVo.DmsTextBox.DataType.String_Type
        Me.DmsTextBox17.Vmc = 0
        Me.DmsTextBox17.WordWrap = False
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(113, 178)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(92, 13)
        Me.LabelControl17.TabIndex = 97
        Me.LabelControl17.Text = "Gateway Password"
        '
        'DmsTextBox16
        '
        Me.DmsTextBox16.AIPrompt = ""
        Me.DmsTextBox16.Amc = 3
        Me.DmsTextBox16.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox16.Appearance.Options.UseFont = True
        Me.DmsTextBox16.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox16.DmsDataControl = Nothing
        Me.DmsTextBox16.IsModified = False
        Me.DmsTextBox16.IsSage = False
        Me.DmsTextBox16.Location = New System.Drawing.Point(239, 148)
        Me.DmsTextBox16.MultiLine = False
        Me.DmsTextBox16.MultiLineSeperator = "ü"
        Me.DmsTextBox16.Name = "DmsTextBox16"
        Me.DmsTextBox16.Password = False
        Me.DmsTextBox16.RecordName = "paymentSenseWebPortal"
        Me.DmsTextBox16.SelectionStart = CType(0, Object)
        Me.DmsTextBox16.Size = New System.Drawing.Size(363, 24)
        Me.DmsTextBox16.Svmc = 0
        Me.DmsTextBox16.TabIndex = 96
        Me.DmsTextBox16.Type = DorleVo.DmsTextBox.DataType.String_Type
        Me.DmsTextBox16.Vmc = 0
        Me.DmsTextBox16.WordWrap = False
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(113, 148)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(94, 13)
        Me.LabelControl16.TabIndex = 95
        Me.LabelControl16.Text = "Gateway Username"
        '
        'DmsTextBox15
        '
        Me.DmsTextBox15.AIPrompt = ""
        Me.DmsTextBox15.Amc = 2
        Me.DmsTextBox15.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox15.Appearance.Options.UseFont = True
        Me.DmsTextBox15.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox15.DmsDataControl = Nothing
        Me.DmsTextBox15.IsModified = False
        Me.DmsTextBox15.IsSage = False
        Me.DmsTextBox15.Location = New System.Drawing.Point(239, 118)
        Me.DmsTextBox15.MultiLine = False
        Me.DmsTextBox15.MultiLineSeperator = "ü"
        Me.DmsTextBox15.Name = "DmsTextBox15"
        Me.DmsTextBox15.Password = False
        Me.DmsTextBox15.RecordName = "paymentSenseWebPortal"
        Me.DmsTextBox15.SelectionStart = CType(0, Object)
        Me.DmsTextBox15.Size = New System.Drawing.Size(363, 24)
        Me.DmsTextBox15.Svmc = 0
        Me.DmsTextBox15.TabIndex = 94
        Me.DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.String_Type
        Me.DmsTextBox15.Vmc = 0
        Me.DmsTextBox15.WordWrap = False
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(113, 118)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(53, 13)
        Me.LabelControl15.TabIndex = 93
        Me.LabelControl15.Text = "JWT Token"
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 5
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(239, 228)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "paymentSenseWebPortal"
        Me.DmsTextBox4.SelectionStart = CType(0, Object)
        Me.DmsTextBox4.Size = New System.Drawing.Size(363, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 92
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.String_Type
        Me.DmsTextBox4.Vmc = 0
        Me.DmsTextBox4.WordWrap = False
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 1
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(239, 88)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "paymentSenseWebPortal"
        Me.DmsTextBox5.SelectionStart = CType(0, Object)
        Me.DmsTextBox5.Size = New System.Drawing.Size(363, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 91
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.String_Type
        Me.DmsTextBox5.Vmc = 0
        Me.DmsTextBox5.WordWrap = False
        '
        'TestButton1
        '
        Me.TestButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestButton1.Appearance.Options.UseFont = True
        Me.TestButton1.DefaultButton = False
        Me.TestButton1.DmsDataControl = Nothing
        Me.TestButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TestButton1.Location = New System.Drawing.Point(522, 598)
        Me.TestButton1.Name = "TestButton1"
        Me.TestButton1.Size = New System.Drawing.Size(80, 23)
        Me.TestButton1.TabIndex = 90
        Me.TestButton1.Text = "Save and Test"
        Me.TestButton1.UseVisualStyleBackColor = False
        '
        'SaveButton
        '
        Me.SaveButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.Appearance.Options.UseFont = True
        Me.SaveButton.DefaultButton = False
        Me.SaveButton.DmsDataControl = Nothing
        Me.SaveButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveButton.Location = New System.Drawing.Point(239, 598)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(75, 23)
        Me.SaveButton.TabIndex = 89
        Me.SaveButton.Text = "Save"
        Me.SaveButton.UseVisualStyleBackColor = False
        '
        'DmsTextBox14
        '
        Me.DmsTextBox14.AIPrompt = ""
        Me.DmsTextBox14.Amc = 14
        Me.DmsTextBox14.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox14.Appearance.Options.UseFont = True
        Me.DmsTextBox14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox14.DmsDataControl = Nothing
        Me.DmsTextBox14.IsModified = False
        Me.DmsTextBox14.IsSage = False
        Me.DmsTextBox14.Location = New System.Drawing.Point(239, 512)
        Me.DmsTextBox14.MultiLine = False
        Me.DmsTextBox14.MultiLineSeperator = "ü"
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.RecordName = "paymentSenseWebPortal"
        Me.DmsTextBox14.SelectionStart = CType(0, Object)
        Me.DmsTextBox14.Size = New System.Drawing.Size(363, 24)
        Me.DmsTextBox14.Svmc = 0
        Me.DmsTextBox14.TabIndex = 88
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.String_Type
        Me.DmsTextBox14.Vmc = 0
        Me.DmsTextBox14.WordWrap = False
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.AIPrompt = ""
        Me.DmsTextBox13.Amc = 13
        Me.DmsTextBox13.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox13.Appearance.Options.UseFont = True
        Me.DmsTextBox13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox13.DmsDataControl = Nothing
        Me.DmsTextBox13.IsModified = False
        Me.DmsTextBox13.IsSage = False
        Me.DmsTextBox13.Location = New System.Drawing.Point(239, 480)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.RecordName = "paymentSenseWebPortal"
        Me.DmsTextBox13.SelectionStart = CType(0, Object)
        Me.DmsTextBox13.Size = New System.Drawing.Size(363, 24)
        Me.DmsTextBox13.Svmc = 0
        Me.DmsTextBox13.TabIndex = 87
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.String_Type
        Me.DmsTextBox13.Vmc = 0
        Me.DmsTextBox13.WordWrap = False
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.AIPrompt = ""
        Me.DmsTextBox12.Amc = 12
        Me.DmsTextBox12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox12.Appearance.Options.UseFont = True
        Me.DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox12.DmsDataControl = Nothing
        Me.DmsTextBox12.IsModified = False
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(239, 448)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.RecordName = "paymentSenseWebPortal"
        Me.DmsTextBox12.SelectionStart = CType(0, Object)
        Me.DmsTextBox12.Size = New System.Drawing.Size(363, 24)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 86
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.String_Type
        Me.DmsTextBox12.Vmc = 0
        Me.DmsTextBox12.WordWrap = False
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.AIPrompt = ""
        Me.DmsTextBox11.Amc = 11
        Me.DmsTextBox11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox11.Appearance.Options.UseFont = True
        Me.DmsTextBox11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox11.DmsDataControl = Nothing
        Me.DmsTextBox11.IsModified = False
        Me.DmsTextBox11.IsSage = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(239, 416)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.RecordName = "paymentSenseWebPortal"
        Me.DmsTextBox11.SelectionStart = CType(0, Object)
        Me.DmsTextBox11.Size = New System.Drawing.Size(363, 24)
        Me.DmsTextBox11.Svmc = 0
        Me.DmsTextBox11.TabIndex = 85
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.String_Type
        Me.DmsTextBox11.Vmc = 0
        Me.DmsTextBox11.WordWrap = False
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.AIPrompt = ""
        Me.DmsTextBox10.Amc = 10
        Me.DmsTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.Appearance.Options.UseFont = True
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(239, 384)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.RecordName = "paymentSenseWebPortal"
        Me.DmsTextBox10.SelectionStart = CType(0, Object)
        Me.DmsTextBox10.Size = New System.Drawing.Size(363, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 84
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.String_Type
        Me.DmsTextBox10.Vmc = 0
        Me.DmsTextBox10.WordWrap = False
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.AIPrompt = ""
        Me.DmsTextBox9.Amc = 9
        Me.DmsTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.Appearance.Options.UseFont = True
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(239, 352)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.RecordName = "paymentSenseWebPortal"
        Me.DmsTextBox9.SelectionStart = CType(0, Object)
        Me.DmsTextBox9.Size = New System.Drawing.Size(363, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 83
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.String_Type
        Me.DmsTextBox9.Vmc = 0
        Me.DmsTextBox9.WordWrap = False
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.AIPrompt = ""
        Me.DmsTextBox8.Amc = 7
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(239, 286)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.RecordName = "paymentSenseWebPortal"
        Me.DmsTextBox8.SelectionStart = CType(0, Object)
        Me.DmsTextBox8.Size = New System.Drawing.Size(363, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 82
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.String_Type
        Me.DmsTextBox8.Vmc = 0
        Me.DmsTextBox8.WordWrap = False
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.AIPrompt = ""
        Me.DmsTextBox7.Amc = 8
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(239, 320)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.RecordName = "paymentSenseWebPortal"
        Me.DmsTextBox7.SelectionStart = CType(0, Object)
        Me.DmsTextBox7.Size = New System.Drawing.Size(363, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 81
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.String_Type
        Me.DmsTextBox7.Vmc = 0
        Me.DmsTextBox7.WordWrap = False
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.AIPrompt = ""
        Me.DmsTextBox6.Amc = 6
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(239, 256)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "paymentSenseWebPortal"
        Me.DmsTextBox6.SelectionStart = CType(0, Object)
        Me.DmsTextBox6.Size = New System.Drawing.Size(363, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 80
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.String_Type
        Me.DmsTextBox6.Vmc = 0
        Me.DmsTextBox6.WordWrap = False
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(113, 512)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(90, 13)
        Me.LabelControl14.TabIndex = 79
        Me.LabelControl14.Text = "Telephone Number"
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(113, 480)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl13.TabIndex = 78
        Me.LabelControl13.Text = "Email Address"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(113, 448)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(64, 13)
        Me.LabelControl12.TabIndex = 77
        Me.LabelControl12.Text = "Web Address"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(113, 416)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl11.TabIndex = 76
        Me.LabelControl11.Text = "Post Code"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(113, 384)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl10.TabIndex = 75
        Me.LabelControl10.Text = "Address Line 4"
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(113, 352)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl9.TabIndex = 74
        Me.LabelControl9.Text = "Address Line 3"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(113, 320)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl8.TabIndex = 73
        Me.LabelControl8.Text = "Address Line 2"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(113, 288)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl7.TabIndex = 72
        Me.LabelControl7.Text = "Address Line 1"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(113, 256)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(61, 13)
        Me.LabelControl6.TabIndex = 71
        Me.LabelControl6.Text = "Dealer Name"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(113, 228)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(71, 13)
        Me.LabelControl5.TabIndex = 70
        Me.LabelControl5.Text = "Company Logo"
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(113, 88)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl4.TabIndex = 69
        Me.LabelControl4.Text = "API Key"
        '
        'tabDojo
        '
        Me.tabDojo.Controls.Add(Me.btnDojoSave)
        Me.tabDojo.Controls.Add(Me.DmsTextBox1)
        Me.tabDojo.Controls.Add(Me.LabelControl2)
        Me.tabDojo.Name = "tabDojo"
        Me.tabDojo.Size = New System.Drawing.Size(710, 705)
        Me.tabDojo.Text = "Dojo"
        '
        'btnDojoSave
        '
        Me.btnDojoSave.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDojoSave.Appearance.Options.UseFont = True
        Me.btnDojoSave.DefaultButton = False
        Me.btnDojoSave.DmsDataControl = Nothing
        Me.btnDojoSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDojoSave.Location = New System.Drawing.Point(142, 87)
        Me.btnDojoSave.Name = "btnDojoSave"
        Me.btnDojoSave.Size = New System.Drawing.Size(75, 23)
        Me.btnDojoSave.TabIndex = 94
        Me.btnDojoSave.Text = "Save"
        Me.btnDojoSave.UseVisualStyleBackColor = False
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(142, 29)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "DojoSettings"
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(363, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 93
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.String_Type
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(16, 29)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl2.TabIndex = 92
        Me.LabelControl2.Text = "API Key"
        '
        'tabStripe
        '
        Me.tabStripe.Controls.Add(Me.btnStripeSave)
        Me.tabStripe.Controls.Add(Me.DmsTextBox2)
        Me.tabStripe.Controls.Add(Me.LabelControl3)
        Me.tabStripe.Name = "tabStripe"
        Me.tabStripe.Size = New System.Drawing.Size(710, 705)
        Me.tabStripe.Text = "Stripe"
        '
        'btnStripeSave
        '
        Me.btnStripeSave.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStripeSave.Appearance.Options.UseFont = True
        Me.btnStripeSave.DefaultButton = False
        Me.btnStripeSave.DmsDataControl = Nothing
        Me.btnStripeSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnStripeSave.Location = New System.Drawing.Point(150, 94)
        Me.btnStripeSave.Name = "btnStripeSave"
        Me.btnStripeSave.Size = New System.Drawing.Size(75, 23)
        Me.btnStripeSave.TabIndex = 97
        Me.btnStripeSave.Text = "Save"
        Me.btnStripeSave.UseVisualStyleBackColor = False
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 1
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(150, 36)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "StripeSettings"
        Me.DmsTextBox2.SelectionStart = CType(0, Object)
        Me.DmsTextBox2.Size = New System.Drawing.Size(363, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 96
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.String_Type
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(24, 36)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl3.TabIndex = 95
        Me.LabelControl3.Text = "API Key"
        '
        'tabGlobalPay
        '
        Me.tabGlobalPay.Controls.Add(Me.btnSaveGlobalPay)
        Me.tabGlobalPay.Controls.Add(Me.DmsTextBox19)
        Me.tabGlobalPay.Controls.Add(Me.DmsTextBox18)
        Me.tabGlobalPay.Controls.Add(Me.DmsTextBox3)
        Me.tabGlobalPay.Controls.Add(Me.LabelControl20)
        Me.tabGlobalPay.Controls.Add(Me.LabelControl19)
        Me.tabGlobalPay.Controls.Add(Me.LabelControl18)
        Me.tabGlobalPay.Name = "tabGlobalPay"
        Me.tabGlobalPay.Size = New System.Drawing.Size(710, 705)
        Me.tabGlobalPay.Text = "Global Pay"
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 1
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(122, 24)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "GlobalPaySettings"
        Me.DmsTextBox3.SelectionStart = CType(0, Object)
        Me.DmsTextBox3.Size = New System.Drawing.Size(310, 26)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 3
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.String_Type
        Me.DmsTextBox3.Vmc = 0
        Me.DmsTextBox3.WordWrap = False
        '
        'LabelControl20
        '
        Me.LabelControl20.Appearance.Options.UseTextOptions = True
        Me.LabelControl20.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl20.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl20.Location = New System.Drawing.Point(17, 104)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl20.TabIndex = 2
        Me.LabelControl20.Text = "Merchant Id"
        '
        'LabelControl19
        '
        Me.LabelControl19.Appearance.Options.UseTextOptions = True
        Me.LabelControl19.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl19.Location = New System.Drawing.Point(17, 61)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl19.TabIndex = 1
        Me.LabelControl19.Text = "App Key"
        '
        'LabelControl18
        '
        Me.LabelControl18.Appearance.Options.UseTextOptions = True
        Me.LabelControl18.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl18.Location = New System.Drawing.Point(17, 23)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(72, 13)
        Me.LabelControl18.TabIndex = 0
        Me.LabelControl18.Text = "App Id"
        '
        'DmsTextBox18
        '
        Me.DmsTextBox18.AIPrompt = ""
        Me.DmsTextBox18.Amc = 2
        Me.DmsTextBox18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox18.DmsDataControl = Nothing
        Me.DmsTextBox18.IsModified = False
        Me.DmsTextBox18.IsSage = False
        Me.DmsTextBox18.Location = New System.Drawing.Point(122, 61)
        Me.DmsTextBox18.MultiLine = False
        Me.DmsTextBox18.MultiLineSeperator = "ü"
        Me.DmsTextBox18.Name = "DmsTextBox18"
        Me.DmsTextBox18.Password = False
        Me.DmsTextBox18.RecordName = "GlobalPaySettings"
        Me.DmsTextBox18.SelectionStart = CType(0, Object)
        Me.DmsTextBox18.Size = New System.Drawing.Size(310, 26)
        Me.DmsTextBox18.Svmc = 0
        Me.DmsTextBox18.TabIndex = 4
        Me.DmsTextBox18.Type = DorleVo.DmsTextBox.DataType.String_Type
        Me.DmsTextBox18.Vmc = 0
        Me.DmsTextBox18.WordWrap = False
        '
        'DmsTextBox19
        '
        Me.DmsTextBox19.AIPrompt = ""
        Me.DmsTextBox19.Amc = 3
        Me.DmsTextBox19.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox19.DmsDataControl = Nothing
        Me.DmsTextBox19.IsModified = False
        Me.DmsTextBox19.IsSage = False
        Me.DmsTextBox19.Location = New System.Drawing.Point(122, 104)
        Me.DmsTextBox19.MultiLine = False
        Me.DmsTextBox19.MultiLineSeperator = "ü"
        Me.DmsTextBox19.Name = "DmsTextBox19"
        Me.DmsTextBox19.Password = False
        Me.DmsTextBox19.RecordName = "GlobalPaySettings"
        Me.DmsTextBox19.SelectionStart = CType(0, Object)
        Me.DmsTextBox19.Size = New System.Drawing.Size(310, 26)
        Me.DmsTextBox19.Svmc = 0
        Me.DmsTextBox19.TabIndex = 5
        Me.DmsTextBox19.Type = DorleVo.DmsTextBox.DataType.String_Type
        Me.DmsTextBox19.Vmc = 0
        Me.DmsTextBox19.WordWrap = False
        '
        'btnSaveGlobalPay
        '
        Me.btnSaveGlobalPay.Appearance.BackColor = System.Drawing.Color.SkyBlue
        Me.btnSaveGlobalPay.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnSaveGlobalPay.Appearance.Options.UseBackColor = True
        Me.btnSaveGlobalPay.Appearance.Options.UseForeColor = True
        Me.btnSaveGlobalPay.DefaultButton = False
        Me.btnSaveGlobalPay.DmsDataControl = Nothing
        Me.btnSaveGlobalPay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSaveGlobalPay.Location = New System.Drawing.Point(122, 161)
        Me.btnSaveGlobalPay.Name = "btnSaveGlobalPay"
        Me.btnSaveGlobalPay.Size = New System.Drawing.Size(75, 23)
        Me.btnSaveGlobalPay.TabIndex = 6
        Me.btnSaveGlobalPay.Text = "Save"
        Me.btnSaveGlobalPay.UseVisualStyleBackColor = False
        '
        'frmPayLinkSettings
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(773, 769)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmPayLinkSettings.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmPayLinkSettings.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmPayLinkSettings"
        Me.Text = "PayLinkSettings"
        Me.Controls.SetChildIndex(Me.XtraTabControl1, 0)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.tabPaymentSense.ResumeLayout(False)
        Me.tabPaymentSense.PerformLayout()
        Me.tabDojo.ResumeLayout(False)
        Me.tabDojo.PerformLayout()
        Me.tabStripe.ResumeLayout(False)
        Me.tabStripe.PerformLayout()
        Me.tabGlobalPay.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents XtraTabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabPaymentSense As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabDojo As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabStripe As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsTextBoxMessage As DorleVo.DmsTextBox
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox17 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox16 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox15 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents TestButton1 As DorleVo.DmsButton
    Friend WithEvents SaveButton As DorleVo.DmsButton
    Friend WithEvents DmsTextBox14 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox13 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox12 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox11 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnDojoSave As DorleVo.DmsButton
    Friend WithEvents btnStripeSave As DorleVo.DmsButton
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tabGlobalPay As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSaveGlobalPay As DorleVo.DmsButton
    Friend WithEvents DmsTextBox19 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox18 As DorleVo.DmsTextBox
End Class
