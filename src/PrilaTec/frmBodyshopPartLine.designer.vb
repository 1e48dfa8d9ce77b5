<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBodyshopPartLine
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBodyshopPartLine))
        DmsLabel1 = New DorleVo.DmsLabel()
        DmsLabel2 = New DorleVo.DmsLabel()
        DmsLabel3 = New DorleVo.DmsLabel()
        DmsLabel4 = New DorleVo.DmsLabel()
        DmsTextBox1 = New DorleVo.DmsTextBox()
        DmsTextBox2 = New DorleVo.DmsTextBox()
        DmsTextBox3 = New DorleVo.DmsTextBox()
        DmsTextBox4 = New DorleVo.DmsTextBox()
        btnAdd = New DorleVo.DmsButton()
        btnCancel = New DorleVo.DmsButton()
        SuspendLayout()
        ' 
        ' imgIcons
        ' 
        imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), ImageListStreamer)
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
        ' DmsLabel1
        ' 
        DmsLabel1.FlatStyle = FlatStyle.Flat
        DmsLabel1.ImageAlign = Nothing
        DmsLabel1.Location = New Point(36, 28)
        DmsLabel1.Name = "DmsLabel1"
        DmsLabel1.Size = New Size(36, 13)
        DmsLabel1.TabIndex = 2
        DmsLabel1.Text = "Part No"
        DmsLabel1.TextAlign = Nothing
        ' 
        ' DmsLabel2
        ' 
        DmsLabel2.FlatStyle = FlatStyle.Flat
        DmsLabel2.ImageAlign = Nothing
        DmsLabel2.Location = New Point(36, 76)
        DmsLabel2.Name = "DmsLabel2"
        DmsLabel2.Size = New Size(53, 13)
        DmsLabel2.TabIndex = 3
        DmsLabel2.Text = "Description"
        DmsLabel2.TextAlign = Nothing
        ' 
        ' DmsLabel3
        ' 
        DmsLabel3.FlatStyle = FlatStyle.Flat
        DmsLabel3.ImageAlign = Nothing
        DmsLabel3.Location = New Point(36, 126)
        DmsLabel3.Name = "DmsLabel3"
        DmsLabel3.Size = New Size(18, 13)
        DmsLabel3.TabIndex = 4
        DmsLabel3.Text = "Qty"
        DmsLabel3.TextAlign = Nothing
        ' 
        ' DmsLabel4
        ' 
        DmsLabel4.FlatStyle = FlatStyle.Flat
        DmsLabel4.ImageAlign = Nothing
        DmsLabel4.Location = New Point(36, 181)
        DmsLabel4.Name = "DmsLabel4"
        DmsLabel4.Size = New Size(23, 13)
        DmsLabel4.TabIndex = 5
        DmsLabel4.Text = "Price"
        DmsLabel4.TextAlign = Nothing
        ' 
        ' DmsTextBox1
        ' 
        DmsTextBox1.AIPrompt = ""
        DmsTextBox1.Amc = 1
        DmsTextBox1.AutoSizeMode = AutoSizeMode.GrowAndShrink
        DmsTextBox1.DmsDataControl = Nothing
        DmsTextBox1.HintText = ""
        DmsTextBox1.IsModified = False
        DmsTextBox1.IsSage = False
        DmsTextBox1.Location = New Point(162, 28)
        DmsTextBox1.MultiLine = False
        DmsTextBox1.MultiLineSeperator = "ü"
        DmsTextBox1.Name = "DmsTextBox1"
        DmsTextBox1.Password = False
        DmsTextBox1.ReadOnly = False
        DmsTextBox1.RecordName = "Part"
        DmsTextBox1.SelectionStart = 0
        DmsTextBox1.Size = New Size(310, 26)
        DmsTextBox1.Svmc = 0
        DmsTextBox1.TabIndex = 6
        DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.String
        DmsTextBox1.Vmc = 0
        DmsTextBox1.WordWrap = False
        ' 
        ' DmsTextBox2
        ' 
        DmsTextBox2.AIPrompt = ""
        DmsTextBox2.Amc = 2
        DmsTextBox2.AutoSizeMode = AutoSizeMode.GrowAndShrink
        DmsTextBox2.DmsDataControl = Nothing
        DmsTextBox2.HintText = ""
        DmsTextBox2.IsModified = False
        DmsTextBox2.IsSage = False
        DmsTextBox2.Location = New Point(162, 76)
        DmsTextBox2.MultiLine = False
        DmsTextBox2.MultiLineSeperator = "ü"
        DmsTextBox2.Name = "DmsTextBox2"
        DmsTextBox2.Password = False
        DmsTextBox2.ReadOnly = False
        DmsTextBox2.RecordName = "Part"
        DmsTextBox2.SelectionStart = 0
        DmsTextBox2.Size = New Size(310, 26)
        DmsTextBox2.Svmc = 0
        DmsTextBox2.TabIndex = 7
        DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.String
        DmsTextBox2.Vmc = 0
        DmsTextBox2.WordWrap = False
        ' 
        ' DmsTextBox3
        ' 
        DmsTextBox3.AIPrompt = ""
        DmsTextBox3.Amc = 3
        DmsTextBox3.AutoSizeMode = AutoSizeMode.GrowAndShrink
        DmsTextBox3.DmsDataControl = Nothing
        DmsTextBox3.HintText = ""
        DmsTextBox3.IsModified = False
        DmsTextBox3.IsSage = False
        DmsTextBox3.Location = New Point(162, 126)
        DmsTextBox3.MultiLine = False
        DmsTextBox3.MultiLineSeperator = "ü"
        DmsTextBox3.Name = "DmsTextBox3"
        DmsTextBox3.Password = False
        DmsTextBox3.ReadOnly = False
        DmsTextBox3.RecordName = "Part"
        DmsTextBox3.SelectionStart = 0
        DmsTextBox3.Size = New Size(64, 26)
        DmsTextBox3.Svmc = 0
        DmsTextBox3.TabIndex = 8
        DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Number
        DmsTextBox3.Vmc = 0
        DmsTextBox3.WordWrap = False
        ' 
        ' DmsTextBox4
        ' 
        DmsTextBox4.AIPrompt = ""
        DmsTextBox4.Amc = 4
        DmsTextBox4.AutoSizeMode = AutoSizeMode.GrowAndShrink
        DmsTextBox4.DmsDataControl = Nothing
        DmsTextBox4.HintText = ""
        DmsTextBox4.IsModified = False
        DmsTextBox4.IsSage = False
        DmsTextBox4.Location = New Point(162, 181)
        DmsTextBox4.MultiLine = False
        DmsTextBox4.MultiLineSeperator = "ü"
        DmsTextBox4.Name = "DmsTextBox4"
        DmsTextBox4.Password = False
        DmsTextBox4.ReadOnly = False
        DmsTextBox4.RecordName = "Part"
        DmsTextBox4.SelectionStart = 0
        DmsTextBox4.Size = New Size(81, 26)
        DmsTextBox4.Svmc = 0
        DmsTextBox4.TabIndex = 9
        DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Money
        DmsTextBox4.Vmc = 0
        DmsTextBox4.WordWrap = False
        ' 
        ' btnAdd
        ' 
        btnAdd.Appearance.BackColor = Color.Transparent
        btnAdd.Appearance.BorderColor = Color.SeaGreen
        btnAdd.Appearance.ForeColor = Color.Black
        btnAdd.Appearance.Options.UseBackColor = True
        btnAdd.Appearance.Options.UseBorderColor = True
        btnAdd.Appearance.Options.UseForeColor = True
        btnAdd.AppearanceHovered.BackColor = Color.SeaGreen
        btnAdd.AppearanceHovered.ForeColor = Color.White
        btnAdd.AppearanceHovered.Options.UseBackColor = True
        btnAdd.AppearanceHovered.Options.UseForeColor = True
        btnAdd.DefaultButton = True
        btnAdd.DmsDataControl = Nothing
        btnAdd.FlatStyle = FlatStyle.Flat
        btnAdd.Location = New Point(397, 242)
        btnAdd.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        btnAdd.Name = "btnAdd"
        btnAdd.Size = New Size(75, 23)
        btnAdd.TabIndex = 10
        btnAdd.Text = "Add"
        btnAdd.UseVisualStyleBackColor = False
        ' 
        ' btnCancel
        ' 
        btnCancel.Appearance.BackColor = Color.Transparent
        btnCancel.Appearance.ForeColor = Color.Black
        btnCancel.Appearance.Options.UseBackColor = True
        btnCancel.Appearance.Options.UseForeColor = True
        btnCancel.DefaultButton = False
        btnCancel.DialogResult = DialogResult.Cancel
        btnCancel.DmsDataControl = Nothing
        btnCancel.FlatStyle = FlatStyle.Flat
        btnCancel.Location = New Point(294, 242)
        btnCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        btnCancel.Name = "btnCancel"
        btnCancel.Size = New Size(75, 23)
        btnCancel.TabIndex = 11
        btnCancel.Text = "Cancel"
        btnCancel.UseVisualStyleBackColor = False
        ' 
        ' frmBodyshopPartLine
        ' 
        Appearance.BackColor = Color.AliceBlue
        Appearance.Options.UseBackColor = True
        Appearance.Options.UseFont = True
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(511, 289)
        Controls.Add(btnCancel)
        Controls.Add(btnAdd)
        Controls.Add(DmsTextBox4)
        Controls.Add(DmsTextBox3)
        Controls.Add(DmsTextBox2)
        Controls.Add(DmsTextBox1)
        Controls.Add(DmsLabel4)
        Controls.Add(DmsLabel3)
        Controls.Add(DmsLabel2)
        Controls.Add(DmsLabel1)
        FormBorderStyle = FormBorderStyle.FixedDialog
        IconOptions.Icon = CType(resources.GetObject("frmBodyshopPartLine.IconOptions.Icon"), Icon)
        IconOptions.SvgImage = CType(resources.GetObject("frmBodyshopPartLine.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        LookAndFeel.SkinName = "Office 2010 Blue"
        LookAndFeel.UseDefaultLookAndFeel = False
        Name = "frmBodyshopPartLine"
        Text = "Part  [BR: 0 CO: ]"
        Controls.SetChildIndex(DmsLabel1, 0)
        Controls.SetChildIndex(DmsLabel2, 0)
        Controls.SetChildIndex(DmsLabel3, 0)
        Controls.SetChildIndex(DmsLabel4, 0)
        Controls.SetChildIndex(DmsTextBox1, 0)
        Controls.SetChildIndex(DmsTextBox2, 0)
        Controls.SetChildIndex(DmsTextBox3, 0)
        Controls.SetChildIndex(DmsTextBox4, 0)
        Controls.SetChildIndex(btnAdd, 0)
        Controls.SetChildIndex(btnCancel, 0)
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel4 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents btnAdd As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
End Class
