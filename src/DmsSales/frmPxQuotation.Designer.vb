<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPxQuotation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPxQuotation))
        Me.tbRegNo = New DorleVo.DmsTextBox()
        Me.lblRegNo = New DorleVo.DmsLabel()
        Me.lblMileage = New DorleVo.DmsLabel()
        Me.tbMileage = New DorleVo.DmsTextBox()
        Me.gcValues = New DorleVo.DmsGroupControl()
        Me.tbClean = New DorleVo.DmsTextBox()
        Me.lblClean = New DorleVo.DmsLabel()
        Me.tbAverage = New DorleVo.DmsTextBox()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.tbBelow = New DorleVo.DmsTextBox()
        Me.lblBelow = New DorleVo.DmsLabel()
        Me.tbRetail = New DorleVo.DmsTextBox()
        Me.lblRetail = New DorleVo.DmsLabel()
        Me.btnQuote = New DorleVo.DmsButton()
        Me.btnClose = New DorleVo.DmsButton()
        CType(Me.gcValues, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcValues.SuspendLayout()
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
        'tbRegNo
        '
        Me.tbRegNo.AIPrompt = ""
        Me.tbRegNo.Amc = 1
        Me.tbRegNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tbRegNo.DmsDataControl = Nothing
        Me.tbRegNo.HintText = ""
        Me.tbRegNo.IsModified = False
        Me.tbRegNo.IsSage = False
        Me.tbRegNo.Location = New System.Drawing.Point(75, 12)
        Me.tbRegNo.MultiLine = False
        Me.tbRegNo.MultiLineSeperator = "ü"
        Me.tbRegNo.Name = "tbRegNo"
        Me.tbRegNo.Password = False
        Me.tbRegNo.RecordName = "Input"
        Me.tbRegNo.SelectionStart = 0
        Me.tbRegNo.Size = New System.Drawing.Size(174, 26)
        Me.tbRegNo.Svmc = 0
        Me.tbRegNo.TabIndex = 1
        Me.tbRegNo.Type = DorleVo.DmsTextBox.DataType.NorDmsString
        Me.tbRegNo.Vmc = 0
        Me.tbRegNo.WordWrap = False
        '
        'lblRegNo
        '
        Me.lblRegNo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRegNo.ImageAlign = Nothing
        Me.lblRegNo.Location = New System.Drawing.Point(25, 19)
        Me.lblRegNo.Name = "lblRegNo"
        Me.lblRegNo.Size = New System.Drawing.Size(39, 13)
        Me.lblRegNo.TabIndex = 2
        Me.lblRegNo.Text = "Reg No."
        Me.lblRegNo.TextAlign = Nothing
        '
        'lblMileage
        '
        Me.lblMileage.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblMileage.ImageAlign = Nothing
        Me.lblMileage.Location = New System.Drawing.Point(25, 51)
        Me.lblMileage.Name = "lblMileage"
        Me.lblMileage.Size = New System.Drawing.Size(36, 13)
        Me.lblMileage.TabIndex = 4
        Me.lblMileage.Text = "Mileage"
        Me.lblMileage.TextAlign = Nothing
        '
        'tbMileage
        '
        Me.tbMileage.AIPrompt = ""
        Me.tbMileage.Amc = 2
        Me.tbMileage.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tbMileage.DmsDataControl = Nothing
        Me.tbMileage.HintText = ""
        Me.tbMileage.IsModified = False
        Me.tbMileage.IsSage = False
        Me.tbMileage.Location = New System.Drawing.Point(75, 44)
        Me.tbMileage.MultiLine = False
        Me.tbMileage.MultiLineSeperator = "ü"
        Me.tbMileage.Name = "tbMileage"
        Me.tbMileage.Password = False
        Me.tbMileage.RecordName = "Input"
        Me.tbMileage.SelectionStart = 0
        Me.tbMileage.Size = New System.Drawing.Size(174, 26)
        Me.tbMileage.Svmc = 0
        Me.tbMileage.TabIndex = 3
        Me.tbMileage.Type = DorleVo.DmsTextBox.DataType.NorDmsInteger
        Me.tbMileage.Vmc = 0
        Me.tbMileage.WordWrap = False
        '
        'gcValues
        '
        Me.gcValues.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.gcValues.Appearance.Options.UseBackColor = True
        Me.gcValues.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.gcValues.AppearanceCaption.ForeColor = System.Drawing.Color.White
        Me.gcValues.AppearanceCaption.Options.UseFont = True
        Me.gcValues.AppearanceCaption.Options.UseForeColor = True
        Me.gcValues.Controls.Add(Me.tbClean)
        Me.gcValues.Controls.Add(Me.lblClean)
        Me.gcValues.Controls.Add(Me.tbAverage)
        Me.gcValues.Controls.Add(Me.DmsLabel3)
        Me.gcValues.Controls.Add(Me.tbBelow)
        Me.gcValues.Controls.Add(Me.lblBelow)
        Me.gcValues.Controls.Add(Me.tbRetail)
        Me.gcValues.Controls.Add(Me.lblRetail)
        Me.gcValues.Location = New System.Drawing.Point(273, 12)
        Me.gcValues.Name = "gcValues"
        Me.gcValues.Padding = New System.Windows.Forms.Padding(2)
        Me.gcValues.Size = New System.Drawing.Size(302, 169)
        Me.gcValues.TabIndex = 7
        Me.gcValues.Text = "Values"
        '
        'tbClean
        '
        Me.tbClean.AIPrompt = ""
        Me.tbClean.Amc = 4
        Me.tbClean.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tbClean.DmsDataControl = Nothing
        Me.tbClean.Enabled = False
        Me.tbClean.HintText = ""
        Me.tbClean.IsModified = False
        Me.tbClean.IsSage = False
        Me.tbClean.Location = New System.Drawing.Point(99, 128)
        Me.tbClean.MultiLine = False
        Me.tbClean.MultiLineSeperator = "ü"
        Me.tbClean.Name = "tbClean"
        Me.tbClean.Password = False
        Me.tbClean.RecordName = "Output"
        Me.tbClean.SelectionStart = 0
        Me.tbClean.Size = New System.Drawing.Size(176, 26)
        Me.tbClean.Svmc = 0
        Me.tbClean.TabIndex = 7
        Me.tbClean.Type = DorleVo.DmsTextBox.DataType.NorDmsString
        Me.tbClean.Vmc = 0
        Me.tbClean.WordWrap = False
        '
        'lblClean
        '
        Me.lblClean.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblClean.ImageAlign = Nothing
        Me.lblClean.Location = New System.Drawing.Point(49, 136)
        Me.lblClean.Name = "lblClean"
        Me.lblClean.Size = New System.Drawing.Size(27, 13)
        Me.lblClean.TabIndex = 6
        Me.lblClean.Text = "Clean"
        Me.lblClean.TextAlign = Nothing
        '
        'tbAverage
        '
        Me.tbAverage.AIPrompt = ""
        Me.tbAverage.Amc = 3
        Me.tbAverage.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tbAverage.DmsDataControl = Nothing
        Me.tbAverage.Enabled = False
        Me.tbAverage.HintText = ""
        Me.tbAverage.IsModified = False
        Me.tbAverage.IsSage = False
        Me.tbAverage.Location = New System.Drawing.Point(99, 96)
        Me.tbAverage.MultiLine = False
        Me.tbAverage.MultiLineSeperator = "ü"
        Me.tbAverage.Name = "tbAverage"
        Me.tbAverage.Password = False
        Me.tbAverage.RecordName = "Output"
        Me.tbAverage.SelectionStart = 0
        Me.tbAverage.Size = New System.Drawing.Size(176, 26)
        Me.tbAverage.Svmc = 0
        Me.tbAverage.TabIndex = 5
        Me.tbAverage.Type = DorleVo.DmsTextBox.DataType.NorDmsString
        Me.tbAverage.Vmc = 0
        Me.tbAverage.WordWrap = False
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(35, 104)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(41, 13)
        Me.DmsLabel3.TabIndex = 4
        Me.DmsLabel3.Text = "Average"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'tbBelow
        '
        Me.tbBelow.AIPrompt = ""
        Me.tbBelow.Amc = 2
        Me.tbBelow.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tbBelow.DmsDataControl = Nothing
        Me.tbBelow.Enabled = False
        Me.tbBelow.HintText = ""
        Me.tbBelow.IsModified = False
        Me.tbBelow.IsSage = False
        Me.tbBelow.Location = New System.Drawing.Point(99, 64)
        Me.tbBelow.MultiLine = False
        Me.tbBelow.MultiLineSeperator = "ü"
        Me.tbBelow.Name = "tbBelow"
        Me.tbBelow.Password = False
        Me.tbBelow.RecordName = "Output"
        Me.tbBelow.SelectionStart = 0
        Me.tbBelow.Size = New System.Drawing.Size(176, 26)
        Me.tbBelow.Svmc = 0
        Me.tbBelow.TabIndex = 3
        Me.tbBelow.Type = DorleVo.DmsTextBox.DataType.NorDmsString
        Me.tbBelow.Vmc = 0
        Me.tbBelow.WordWrap = False
        '
        'lblBelow
        '
        Me.lblBelow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBelow.ImageAlign = Nothing
        Me.lblBelow.Location = New System.Drawing.Point(48, 72)
        Me.lblBelow.Name = "lblBelow"
        Me.lblBelow.Size = New System.Drawing.Size(28, 13)
        Me.lblBelow.TabIndex = 2
        Me.lblBelow.Text = "Below"
        Me.lblBelow.TextAlign = Nothing
        '
        'tbRetail
        '
        Me.tbRetail.AIPrompt = ""
        Me.tbRetail.Amc = 1
        Me.tbRetail.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.tbRetail.DmsDataControl = Nothing
        Me.tbRetail.Enabled = False
        Me.tbRetail.HintText = ""
        Me.tbRetail.IsModified = False
        Me.tbRetail.IsSage = False
        Me.tbRetail.Location = New System.Drawing.Point(99, 32)
        Me.tbRetail.MultiLine = False
        Me.tbRetail.MultiLineSeperator = "ü"
        Me.tbRetail.Name = "tbRetail"
        Me.tbRetail.Password = False
        Me.tbRetail.RecordName = "Output"
        Me.tbRetail.SelectionStart = 0
        Me.tbRetail.Size = New System.Drawing.Size(176, 26)
        Me.tbRetail.Svmc = 0
        Me.tbRetail.TabIndex = 1
        Me.tbRetail.Type = DorleVo.DmsTextBox.DataType.NorDmsString
        Me.tbRetail.Vmc = 0
        Me.tbRetail.WordWrap = False
        '
        'lblRetail
        '
        Me.lblRetail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRetail.ImageAlign = Nothing
        Me.lblRetail.Location = New System.Drawing.Point(49, 40)
        Me.lblRetail.Name = "lblRetail"
        Me.lblRetail.Size = New System.Drawing.Size(27, 13)
        Me.lblRetail.TabIndex = 0
        Me.lblRetail.Text = "Retail"
        Me.lblRetail.TextAlign = Nothing
        '
        'btnQuote
        '
        Me.btnQuote.Appearance.BackColor = System.Drawing.Color.SkyBlue
        Me.btnQuote.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnQuote.Appearance.Options.UseBackColor = True
        Me.btnQuote.Appearance.Options.UseForeColor = True
        Me.btnQuote.DefaultButton = False
        Me.btnQuote.DmsDataControl = Nothing
        Me.btnQuote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnQuote.Location = New System.Drawing.Point(152, 158)
        Me.btnQuote.Name = "btnQuote"
        Me.btnQuote.Size = New System.Drawing.Size(97, 23)
        Me.btnQuote.TabIndex = 5
        Me.btnQuote.Text = "Quote"
        Me.btnQuote.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.Appearance.BackColor = System.Drawing.Color.SkyBlue
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnClose.Appearance.Options.UseBackColor = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.DefaultButton = False
        Me.btnClose.DmsDataControl = Nothing
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(25, 158)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(97, 23)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'frmPxQuotation
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(587, 214)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnQuote)
        Me.Controls.Add(Me.gcValues)
        Me.Controls.Add(Me.lblMileage)
        Me.Controls.Add(Me.tbMileage)
        Me.Controls.Add(Me.lblRegNo)
        Me.Controls.Add(Me.tbRegNo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmPxQuotation.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmPxQuotation.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmPxQuotation"
        Me.Text = "frmPxQuotation"
        Me.Controls.SetChildIndex(Me.tbRegNo, 0)
        Me.Controls.SetChildIndex(Me.lblRegNo, 0)
        Me.Controls.SetChildIndex(Me.tbMileage, 0)
        Me.Controls.SetChildIndex(Me.lblMileage, 0)
        Me.Controls.SetChildIndex(Me.gcValues, 0)
        Me.Controls.SetChildIndex(Me.btnQuote, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        CType(Me.gcValues, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcValues.ResumeLayout(False)
        Me.gcValues.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents tbRegNo As DorleVo.DmsTextBox
    Friend WithEvents lblRegNo As DorleVo.DmsLabel
    Friend WithEvents lblMileage As DorleVo.DmsLabel
    Friend WithEvents tbMileage As DorleVo.DmsTextBox
    Friend WithEvents gcValues As DorleVo.DmsGroupControl
    Friend WithEvents btnQuote As DorleVo.DmsButton
    Friend WithEvents btnClose As DorleVo.DmsButton
    Friend WithEvents tbRetail As DorleVo.DmsTextBox
    Friend WithEvents lblRetail As DorleVo.DmsLabel
    Friend WithEvents tbClean As DorleVo.DmsTextBox
    Friend WithEvents lblClean As DorleVo.DmsLabel
    Friend WithEvents tbAverage As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents tbBelow As DorleVo.DmsTextBox
    Friend WithEvents lblBelow As DorleVo.DmsLabel
End Class
