<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPartPriceFileImport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPartPriceFileImport))
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.BtnLocate = New DorleVo.DmsButton()
        Me.BtnImport = New DorleVo.DmsButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.BtnDownloadTemplate = New DorleVo.DmsButton()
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
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 1
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.CacheResults = False
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "Data"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(64, 16)
        Me.DmsLookup1.LookupAmc = "1"
        Me.DmsLookup1.LookupData = ""
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = "FRANCHISE"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(234, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 2
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Vmc = 0
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(12, 16)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(46, 13)
        Me.DmsLabel1.TabIndex = 3
        Me.DmsLabel1.Text = "Franchise"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(12, 59)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(16, 13)
        Me.DmsLabel2.TabIndex = 4
        Me.DmsLabel2.Text = "File"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 2
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(64, 59)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "data"
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(156, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 5
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Characters
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'BtnLocate
        '
        Me.BtnLocate.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnLocate.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.BtnLocate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnLocate.Appearance.Options.UseBackColor = True
        Me.BtnLocate.Appearance.Options.UseBorderColor = True
        Me.BtnLocate.Appearance.Options.UseForeColor = True
        Me.BtnLocate.Appearance.Options.UseTextOptions = True
        Me.BtnLocate.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.BtnLocate.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.BtnLocate.AppearanceHovered.Options.UseBackColor = True
        Me.BtnLocate.AppearanceHovered.Options.UseForeColor = True
        Me.BtnLocate.DefaultButton = False
        Me.BtnLocate.DmsDataControl = Nothing
        Me.BtnLocate.Location = New System.Drawing.Point(226, 59)
        Me.BtnLocate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnLocate.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BtnLocate.Name = "BtnLocate"
        Me.BtnLocate.Size = New System.Drawing.Size(75, 23)
        Me.BtnLocate.TabIndex = 6
        Me.BtnLocate.Text = "Locate"
        Me.BtnLocate.UseVisualStyleBackColor = False
        '
        'BtnImport
        '
        Me.BtnImport.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnImport.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.BtnImport.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnImport.Appearance.Options.UseBackColor = True
        Me.BtnImport.Appearance.Options.UseBorderColor = True
        Me.BtnImport.Appearance.Options.UseForeColor = True
        Me.BtnImport.Appearance.Options.UseTextOptions = True
        Me.BtnImport.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.BtnImport.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.BtnImport.AppearanceHovered.Options.UseBackColor = True
        Me.BtnImport.AppearanceHovered.Options.UseForeColor = True
        Me.BtnImport.DefaultButton = False
        Me.BtnImport.DmsDataControl = Nothing
        Me.BtnImport.Location = New System.Drawing.Point(226, 127)
        Me.BtnImport.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnImport.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BtnImport.Name = "BtnImport"
        Me.BtnImport.Size = New System.Drawing.Size(75, 23)
        Me.BtnImport.TabIndex = 7
        Me.BtnImport.Text = "Import"
        Me.BtnImport.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'BtnDownloadTemplate
        '
        Me.BtnDownloadTemplate.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnDownloadTemplate.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.BtnDownloadTemplate.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnDownloadTemplate.Appearance.Options.UseBackColor = True
        Me.BtnDownloadTemplate.Appearance.Options.UseBorderColor = True
        Me.BtnDownloadTemplate.Appearance.Options.UseForeColor = True
        Me.BtnDownloadTemplate.Appearance.Options.UseTextOptions = True
        Me.BtnDownloadTemplate.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.BtnDownloadTemplate.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.BtnDownloadTemplate.AppearanceHovered.Options.UseBackColor = True
        Me.BtnDownloadTemplate.AppearanceHovered.Options.UseForeColor = True
        Me.BtnDownloadTemplate.DefaultButton = False
        Me.BtnDownloadTemplate.DmsDataControl = Nothing
        Me.BtnDownloadTemplate.Location = New System.Drawing.Point(12, 127)
        Me.BtnDownloadTemplate.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnDownloadTemplate.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BtnDownloadTemplate.Name = "BtnDownloadTemplate"
        Me.BtnDownloadTemplate.Size = New System.Drawing.Size(109, 23)
        Me.BtnDownloadTemplate.TabIndex = 8
        Me.BtnDownloadTemplate.Text = "Download Template"
        Me.BtnDownloadTemplate.UseVisualStyleBackColor = False
        '
        'frmPartPriceFileImport
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(325, 186)
        Me.Controls.Add(Me.BtnDownloadTemplate)
        Me.Controls.Add(Me.BtnImport)
        Me.Controls.Add(Me.BtnLocate)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.DmsLabel2)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.DmsLookup1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmPartPriceFileImport.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmPartPriceFileImport.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmPartPriceFileImport"
        Me.Text = "frmPartPriceFileImport [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.DmsLookup1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.BtnLocate, 0)
        Me.Controls.SetChildIndex(Me.BtnImport, 0)
        Me.Controls.SetChildIndex(Me.BtnDownloadTemplate, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents BtnLocate As DorleVo.DmsButton
    Friend WithEvents BtnImport As DorleVo.DmsButton
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents BtnDownloadTemplate As DorleVo.DmsButton
End Class
