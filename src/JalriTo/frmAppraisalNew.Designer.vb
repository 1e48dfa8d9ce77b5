<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAppraisalNew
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAppraisalNew))
        DmsReact1 = New DorleVo.DmsReact()
        PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        DmsTextBox5 = New DorleVo.DmsTextBox()
        DmsTextBox4 = New DorleVo.DmsTextBox()
        DmsTextBox3 = New DorleVo.DmsTextBox()
        DmsTextBox2 = New DorleVo.DmsTextBox()
        DmsTextBox1 = New DorleVo.DmsTextBox()
        DmsLabel5 = New DorleVo.DmsLabel()
        DmsLabel4 = New DorleVo.DmsLabel()
        DmsLabel3 = New DorleVo.DmsLabel()
        DmsLabel2 = New DorleVo.DmsLabel()
        DmsLabel1 = New DorleVo.DmsLabel()
        DmsTextBox6 = New DorleVo.DmsTextBox()
        DmsLabel6 = New DorleVo.DmsLabel()
        DmsTextBox7 = New DorleVo.DmsTextBox()
        DmsLabel7 = New DorleVo.DmsLabel()
        DmsButton1 = New DorleVo.DmsButton()
        CType(PanelControl2, ComponentModel.ISupportInitialize).BeginInit()
        PanelControl2.SuspendLayout()
        SuspendLayout()
        ' 
        ' imgIcons
        ' 
        imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), Windows.Forms.ImageListStreamer)
        imgIcons.Images.SetKeyName(0, "")
        imgIcons.Images.SetKeyName(1, "")
        imgIcons.Images.SetKeyName(2, "")
        imgIcons.Images.SetKeyName(3, "")
        imgIcons.Images.SetKeyName(4, "")
        imgIcons.Images.SetKeyName(5, "")
        imgIcons.Images.SetKeyName(6, "")
        imgIcons.Images.SetKeyName(7, "")
        imgIcons.Images.SetKeyName(8, "")
        imgIcons.Images.SetKeyName(9, "")
        imgIcons.Images.SetKeyName(10, "")
        imgIcons.Images.SetKeyName(11, "")
        imgIcons.Images.SetKeyName(12, "")
        imgIcons.Images.SetKeyName(13, "")
        imgIcons.Images.SetKeyName(14, "")
        imgIcons.Images.SetKeyName(15, "")
        imgIcons.Images.SetKeyName(16, "")
        imgIcons.Images.SetKeyName(17, "")
        imgIcons.Images.SetKeyName(18, "")
        imgIcons.Images.SetKeyName(19, "")
        imgIcons.Images.SetKeyName(20, "")
        imgIcons.Images.SetKeyName(21, "")
        imgIcons.Images.SetKeyName(22, "")
        ' 
        ' DmsReact1
        ' 
        DmsReact1.Anchor = Windows.Forms.AnchorStyles.Top Or Windows.Forms.AnchorStyles.Bottom Or Windows.Forms.AnchorStyles.Left Or Windows.Forms.AnchorStyles.Right
        DmsReact1.DmsDataControl = Nothing
        DmsReact1.Location = New Drawing.Point(0, 119)
        DmsReact1.Mode = "PROD"
        DmsReact1.Name = "DmsReact1"
        DmsReact1.Parameters = Nothing
        DmsReact1.RecordName = Nothing
        DmsReact1.Routine = ""
        DmsReact1.Routing = "Appraisal"
        DmsReact1.Size = New Drawing.Size(1022, 617)
        DmsReact1.TabIndex = 2
        DmsReact1.UrlSuffix = Nothing
        DmsReact1.User = Nothing
        ' 
        ' PanelControl2
        ' 
        PanelControl2.Anchor = Windows.Forms.AnchorStyles.Top Or Windows.Forms.AnchorStyles.Left Or Windows.Forms.AnchorStyles.Right
        PanelControl2.Controls.Add(DmsButton1)
        PanelControl2.Controls.Add(DmsTextBox7)
        PanelControl2.Controls.Add(DmsLabel7)
        PanelControl2.Controls.Add(DmsTextBox6)
        PanelControl2.Controls.Add(DmsLabel6)
        PanelControl2.Controls.Add(DmsTextBox5)
        PanelControl2.Controls.Add(DmsTextBox4)
        PanelControl2.Controls.Add(DmsTextBox3)
        PanelControl2.Controls.Add(DmsTextBox2)
        PanelControl2.Controls.Add(DmsTextBox1)
        PanelControl2.Controls.Add(DmsLabel5)
        PanelControl2.Controls.Add(DmsLabel4)
        PanelControl2.Controls.Add(DmsLabel3)
        PanelControl2.Controls.Add(DmsLabel2)
        PanelControl2.Controls.Add(DmsLabel1)
        PanelControl2.Location = New Drawing.Point(0, 13)
        PanelControl2.Name = "PanelControl2"
        PanelControl2.Size = New Drawing.Size(1022, 100)
        PanelControl2.TabIndex = 3
        ' 
        ' DmsTextBox5
        ' 
        DmsTextBox5.AIPrompt = ""
        DmsTextBox5.Amc = 5
        DmsTextBox5.AutoSizeMode = Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox5.DmsDataControl = Nothing
        DmsTextBox5.Enabled = False
        DmsTextBox5.IsModified = False
        DmsTextBox5.IsSage = False
        DmsTextBox5.Location = New Drawing.Point(578, 56)
        DmsTextBox5.MultiLine = False
        DmsTextBox5.MultiLineSeperator = "ü"
        DmsTextBox5.Name = "DmsTextBox5"
        DmsTextBox5.Password = False
        DmsTextBox5.RecordName = "Appraisal"
        DmsTextBox5.SelectionStart = 0
        DmsTextBox5.Size = New Drawing.Size(128, 26)
        DmsTextBox5.Svmc = 0
        DmsTextBox5.TabIndex = 9
        DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Date
        DmsTextBox5.Vmc = 0
        DmsTextBox5.WordWrap = False
        ' 
        ' DmsTextBox4
        ' 
        DmsTextBox4.AIPrompt = ""
        DmsTextBox4.Amc = 4
        DmsTextBox4.AutoSizeMode = Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox4.DmsDataControl = Nothing
        DmsTextBox4.Enabled = False
        DmsTextBox4.IsModified = False
        DmsTextBox4.IsSage = False
        DmsTextBox4.Location = New Drawing.Point(352, 56)
        DmsTextBox4.MultiLine = False
        DmsTextBox4.MultiLineSeperator = "ü"
        DmsTextBox4.Name = "DmsTextBox4"
        DmsTextBox4.Password = False
        DmsTextBox4.RecordName = "Appraisal"
        DmsTextBox4.SelectionStart = 0
        DmsTextBox4.Size = New Drawing.Size(157, 26)
        DmsTextBox4.Svmc = 0
        DmsTextBox4.TabIndex = 8
        DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Char
        DmsTextBox4.Vmc = 0
        DmsTextBox4.WordWrap = False
        ' 
        ' DmsTextBox3
        ' 
        DmsTextBox3.AIPrompt = ""
        DmsTextBox3.Amc = 3
        DmsTextBox3.Anchor = Windows.Forms.AnchorStyles.Top Or Windows.Forms.AnchorStyles.Left Or Windows.Forms.AnchorStyles.Right
        DmsTextBox3.AutoSizeMode = Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox3.DmsDataControl = Nothing
        DmsTextBox3.Enabled = False
        DmsTextBox3.IsModified = False
        DmsTextBox3.IsSage = False
        DmsTextBox3.Location = New Drawing.Point(352, 24)
        DmsTextBox3.MultiLine = False
        DmsTextBox3.MultiLineSeperator = "ü"
        DmsTextBox3.Name = "DmsTextBox3"
        DmsTextBox3.Password = False
        DmsTextBox3.RecordName = "Appraisal"
        DmsTextBox3.SelectionStart = 0
        DmsTextBox3.Size = New Drawing.Size(336, 26)
        DmsTextBox3.Svmc = 0
        DmsTextBox3.TabIndex = 7
        DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Char
        DmsTextBox3.Vmc = 0
        DmsTextBox3.WordWrap = False
        ' 
        ' DmsTextBox2
        ' 
        DmsTextBox2.AIPrompt = ""
        DmsTextBox2.Amc = 2
        DmsTextBox2.AutoSizeMode = Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox2.DmsDataControl = Nothing
        DmsTextBox2.Enabled = False
        DmsTextBox2.IsModified = False
        DmsTextBox2.IsSage = False
        DmsTextBox2.Location = New Drawing.Point(63, 56)
        DmsTextBox2.MultiLine = False
        DmsTextBox2.MultiLineSeperator = "ü"
        DmsTextBox2.Name = "DmsTextBox2"
        DmsTextBox2.Password = False
        DmsTextBox2.RecordName = "Appraisal"
        DmsTextBox2.SelectionStart = 0
        DmsTextBox2.Size = New Drawing.Size(184, 26)
        DmsTextBox2.Svmc = 0
        DmsTextBox2.TabIndex = 6
        DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Char
        DmsTextBox2.Vmc = 0
        DmsTextBox2.WordWrap = False
        ' 
        ' DmsTextBox1
        ' 
        DmsTextBox1.AIPrompt = ""
        DmsTextBox1.Amc = 1
        DmsTextBox1.AutoSizeMode = Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox1.DmsDataControl = Nothing
        DmsTextBox1.Enabled = False
        DmsTextBox1.IsModified = False
        DmsTextBox1.IsSage = False
        DmsTextBox1.Location = New Drawing.Point(63, 24)
        DmsTextBox1.MultiLine = False
        DmsTextBox1.MultiLineSeperator = "ü"
        DmsTextBox1.Name = "DmsTextBox1"
        DmsTextBox1.Password = False
        DmsTextBox1.RecordName = "Appraisal"
        DmsTextBox1.SelectionStart = 0
        DmsTextBox1.Size = New Drawing.Size(117, 26)
        DmsTextBox1.Svmc = 0
        DmsTextBox1.TabIndex = 5
        DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Char
        DmsTextBox1.Vmc = 0
        DmsTextBox1.WordWrap = False
        ' 
        ' DmsLabel5
        ' 
        DmsLabel5.FlatStyle = Windows.Forms.FlatStyle.Flat
        DmsLabel5.ImageAlign = Nothing
        DmsLabel5.Location = New Drawing.Point(527, 56)
        DmsLabel5.Name = "DmsLabel5"
        DmsLabel5.Size = New Drawing.Size(45, 13)
        DmsLabel5.TabIndex = 4
        DmsLabel5.Text = "Reg Date"
        DmsLabel5.TextAlign = Nothing
        ' 
        ' DmsLabel4
        ' 
        DmsLabel4.FlatStyle = Windows.Forms.FlatStyle.Flat
        DmsLabel4.ImageAlign = Nothing
        DmsLabel4.Location = New Drawing.Point(300, 54)
        DmsLabel4.Name = "DmsLabel4"
        DmsLabel4.Size = New Drawing.Size(31, 13)
        DmsLabel4.TabIndex = 3
        DmsLabel4.Text = "Colour"
        DmsLabel4.TextAlign = Nothing
        ' 
        ' DmsLabel3
        ' 
        DmsLabel3.FlatStyle = Windows.Forms.FlatStyle.Flat
        DmsLabel3.ImageAlign = Nothing
        DmsLabel3.Location = New Drawing.Point(274, 24)
        DmsLabel3.Name = "DmsLabel3"
        DmsLabel3.Size = New Drawing.Size(57, 13)
        DmsLabel3.TabIndex = 2
        DmsLabel3.Text = "Make/Model"
        DmsLabel3.TextAlign = Nothing
        ' 
        ' DmsLabel2
        ' 
        DmsLabel2.FlatStyle = Windows.Forms.FlatStyle.Flat
        DmsLabel2.ImageAlign = Nothing
        DmsLabel2.Location = New Drawing.Point(12, 54)
        DmsLabel2.Name = "DmsLabel2"
        DmsLabel2.Size = New Drawing.Size(30, 13)
        DmsLabel2.TabIndex = 1
        DmsLabel2.Text = "Vin No"
        DmsLabel2.TextAlign = Nothing
        ' 
        ' DmsLabel1
        ' 
        DmsLabel1.FlatStyle = Windows.Forms.FlatStyle.Flat
        DmsLabel1.ImageAlign = Nothing
        DmsLabel1.Location = New Drawing.Point(7, 24)
        DmsLabel1.Name = "DmsLabel1"
        DmsLabel1.Size = New Drawing.Size(35, 13)
        DmsLabel1.TabIndex = 0
        DmsLabel1.Text = "Reg No"
        DmsLabel1.TextAlign = Nothing
        ' 
        ' DmsTextBox6
        ' 
        DmsTextBox6.AIPrompt = ""
        DmsTextBox6.Amc = 6
        DmsTextBox6.Anchor = Windows.Forms.AnchorStyles.Top Or Windows.Forms.AnchorStyles.Right
        DmsTextBox6.AutoSizeMode = Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox6.DmsDataControl = Nothing
        DmsTextBox6.Enabled = False
        DmsTextBox6.IsModified = False
        DmsTextBox6.IsSage = False
        DmsTextBox6.Location = New Drawing.Point(784, 24)
        DmsTextBox6.MultiLine = False
        DmsTextBox6.MultiLineSeperator = "ü"
        DmsTextBox6.Name = "DmsTextBox6"
        DmsTextBox6.Password = False
        DmsTextBox6.RecordName = "Appraisal"
        DmsTextBox6.SelectionStart = 0
        DmsTextBox6.Size = New Drawing.Size(93, 26)
        DmsTextBox6.Svmc = 0
        DmsTextBox6.TabIndex = 11
        DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Date
        DmsTextBox6.Vmc = 0
        DmsTextBox6.WordWrap = False
        ' 
        ' DmsLabel6
        ' 
        DmsLabel6.Anchor = Windows.Forms.AnchorStyles.Top Or Windows.Forms.AnchorStyles.Right
        DmsLabel6.FlatStyle = Windows.Forms.FlatStyle.Flat
        DmsLabel6.ImageAlign = Nothing
        DmsLabel6.Location = New Drawing.Point(703, 24)
        DmsLabel6.Name = "DmsLabel6"
        DmsLabel6.Size = New Drawing.Size(70, 13)
        DmsLabel6.TabIndex = 10
        DmsLabel6.Text = "Appraisal Date"
        DmsLabel6.TextAlign = Nothing
        ' 
        ' DmsTextBox7
        ' 
        DmsTextBox7.AIPrompt = ""
        DmsTextBox7.Amc = 7
        DmsTextBox7.Anchor = Windows.Forms.AnchorStyles.Top Or Windows.Forms.AnchorStyles.Right
        DmsTextBox7.AutoSizeMode = Windows.Forms.AutoSizeMode.GrowAndShrink
        DmsTextBox7.DmsDataControl = Nothing
        DmsTextBox7.Enabled = False
        DmsTextBox7.IsModified = False
        DmsTextBox7.IsSage = False
        DmsTextBox7.Location = New Drawing.Point(784, 54)
        DmsTextBox7.MultiLine = False
        DmsTextBox7.MultiLineSeperator = "ü"
        DmsTextBox7.Name = "DmsTextBox7"
        DmsTextBox7.Password = False
        DmsTextBox7.RecordName = "Appraisal"
        DmsTextBox7.SelectionStart = 0
        DmsTextBox7.Size = New Drawing.Size(157, 26)
        DmsTextBox7.Svmc = 0
        DmsTextBox7.TabIndex = 13
        DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.Char
        DmsTextBox7.Vmc = 0
        DmsTextBox7.WordWrap = False
        ' 
        ' DmsLabel7
        ' 
        DmsLabel7.Anchor = Windows.Forms.AnchorStyles.Top Or Windows.Forms.AnchorStyles.Right
        DmsLabel7.FlatStyle = Windows.Forms.FlatStyle.Flat
        DmsLabel7.ImageAlign = Nothing
        DmsLabel7.Location = New Drawing.Point(742, 54)
        DmsLabel7.Name = "DmsLabel7"
        DmsLabel7.Size = New Drawing.Size(12, 13)
        DmsLabel7.TabIndex = 12
        DmsLabel7.Text = "By"
        DmsLabel7.TextAlign = Nothing
        ' 
        ' DmsButton1
        ' 
        DmsButton1.Anchor = Windows.Forms.AnchorStyles.Top Or Windows.Forms.AnchorStyles.Right
        DmsButton1.DefaultButton = False
        DmsButton1.DmsDataControl = Nothing
        DmsButton1.FlatStyle = Windows.Forms.FlatStyle.Flat
        DmsButton1.Location = New Drawing.Point(940, 21)
        DmsButton1.Name = "DmsButton1"
        DmsButton1.Size = New Drawing.Size(77, 29)
        DmsButton1.TabIndex = 14
        DmsButton1.Text = "Close"
        DmsButton1.UseVisualStyleBackColor = False
        ' 
        ' frmAppraisalNew
        ' 
        Appearance.Options.UseFont = True
        AutoScaleDimensions = New Drawing.SizeF(6F, 13F)
        AutoScaleMode = Windows.Forms.AutoScaleMode.Font
        ClientSize = New Drawing.Size(1022, 736)
        Controls.Add(PanelControl2)
        Controls.Add(DmsReact1)
        IconOptions.Icon = CType(resources.GetObject("frmAppraisalNew.IconOptions.Icon"), Drawing.Icon)
        Name = "frmAppraisalNew"
        Text = "Appraisal"
        WindowState = Windows.Forms.FormWindowState.Maximized
        Controls.SetChildIndex(StatusBar1, 0)
        Controls.SetChildIndex(DmsReact1, 0)
        Controls.SetChildIndex(PanelControl2, 0)
        CType(PanelControl2, ComponentModel.ISupportInitialize).EndInit()
        PanelControl2.ResumeLayout(False)
        PanelControl2.PerformLayout()
        ResumeLayout(False)
    End Sub
    Friend WithEvents DmsReact1 As DorleVo.DmsReact
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel5 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel4 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel7 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel6 As DorleVo.DmsLabel
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
End Class
