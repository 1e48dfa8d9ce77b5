<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShopifySetup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShopifySetup))
        Me.lblDomain = New DorleVo.DmsLabel()
        Me.lblDomainPart1 = New DorleVo.DmsLabel()
        Me.txtDomain = New DorleVo.DmsTextBox()
        Me.lblDomainPart2 = New DorleVo.DmsLabel()
        Me.lblShopifyToken = New DorleVo.DmsLabel()
        Me.txtToken = New DorleVo.DmsTextBox()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsAccountList1 = New DorleVo.DmsAccountList()
        Me.btnSave = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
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
        'lblDomain
        '
        Me.lblDomain.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblDomain.Appearance.Options.UseFont = True
        Me.lblDomain.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDomain.ImageAlign = Nothing
        Me.lblDomain.Location = New System.Drawing.Point(57, 48)
        Me.lblDomain.Name = "lblDomain"
        Me.lblDomain.Size = New System.Drawing.Size(43, 13)
        Me.lblDomain.TabIndex = 2
        Me.lblDomain.Text = "Domain"
        Me.lblDomain.TextAlign = Nothing
        '
        'lblDomainPart1
        '
        Me.lblDomainPart1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDomainPart1.ImageAlign = Nothing
        Me.lblDomainPart1.Location = New System.Drawing.Point(55, 72)
        Me.lblDomainPart1.Name = "lblDomainPart1"
        Me.lblDomainPart1.Size = New System.Drawing.Size(37, 13)
        Me.lblDomainPart1.TabIndex = 3
        Me.lblDomainPart1.Text = "https://"
        Me.lblDomainPart1.TextAlign = Nothing
        '
        'txtDomain
        '
        Me.txtDomain.AIPrompt = ""
        Me.txtDomain.Amc = CType(1, Short)
        Me.txtDomain.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDomain.DmsDataControl = Nothing
        Me.txtDomain.HintText = ""
        Me.txtDomain.IsModified = False
        Me.txtDomain.IsSage = False
        Me.txtDomain.Location = New System.Drawing.Point(98, 67)
        Me.txtDomain.MultiLine = False
        Me.txtDomain.MultiLineSeperator = "ü"
        Me.txtDomain.Name = "txtDomain"
        Me.txtDomain.Password = False
        Me.txtDomain.ReadOnly = False
        Me.txtDomain.RecordName = "Shopify"
        Me.txtDomain.SelectionStart = 0
        Me.txtDomain.Size = New System.Drawing.Size(310, 26)
        Me.txtDomain.Svmc = CType(0, Short)
        Me.txtDomain.TabIndex = 4
        Me.txtDomain.Type = DorleVo.DmsTextBox.DataType._Standard
        Me.txtDomain.Vmc = CType(0, Short)
        Me.txtDomain.WordWrap = False
        '
        'lblDomainPart2
        '
        Me.lblDomainPart2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDomainPart2.ImageAlign = Nothing
        Me.lblDomainPart2.Location = New System.Drawing.Point(414, 72)
        Me.lblDomainPart2.Name = "lblDomainPart2"
        Me.lblDomainPart2.Size = New System.Drawing.Size(94, 13)
        Me.lblDomainPart2.TabIndex = 5
        Me.lblDomainPart2.Text = "/admin/api/2025-07"
        Me.lblDomainPart2.TextAlign = Nothing
        '
        'lblShopifyToken
        '
        Me.lblShopifyToken.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblShopifyToken.Appearance.Options.UseFont = True
        Me.lblShopifyToken.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblShopifyToken.ImageAlign = Nothing
        Me.lblShopifyToken.Location = New System.Drawing.Point(57, 119)
        Me.lblShopifyToken.Name = "lblShopifyToken"
        Me.lblShopifyToken.Size = New System.Drawing.Size(122, 13)
        Me.lblShopifyToken.TabIndex = 6
        Me.lblShopifyToken.Text = "Shopify Access Token"
        Me.lblShopifyToken.TextAlign = Nothing
        '
        'txtToken
        '
        Me.txtToken.AIPrompt = ""
        Me.txtToken.Amc = CType(2, Short)
        Me.txtToken.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtToken.DmsDataControl = Nothing
        Me.txtToken.HintText = ""
        Me.txtToken.IsModified = False
        Me.txtToken.IsSage = False
        Me.txtToken.Location = New System.Drawing.Point(57, 138)
        Me.txtToken.MultiLine = False
        Me.txtToken.MultiLineSeperator = "ü"
        Me.txtToken.Name = "txtToken"
        Me.txtToken.Password = False
        Me.txtToken.ReadOnly = False
        Me.txtToken.RecordName = "Shopify"
        Me.txtToken.SelectionStart = 0
        Me.txtToken.Size = New System.Drawing.Size(451, 26)
        Me.txtToken.Svmc = CType(0, Short)
        Me.txtToken.TabIndex = 7
        Me.txtToken.Type = DorleVo.DmsTextBox.DataType._Standard
        Me.txtToken.Vmc = CType(0, Short)
        Me.txtToken.WordWrap = False
        '
        'DmsLabel2
        '
        Me.DmsLabel2.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DmsLabel2.Appearance.Options.UseFont = True
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(57, 190)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(107, 13)
        Me.DmsLabel2.TabIndex = 8
        Me.DmsLabel2.Text = "Shopify SL Account"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsAccountList1
        '
        Me.DmsAccountList1.AllCompanies = False
        Me.DmsAccountList1.Amc = CType(3, Short)
        Me.DmsAccountList1.DepartmentUsage = "ALL"
        Me.DmsAccountList1.DmsDataControl = Nothing
        Me.DmsAccountList1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAccountList1.Location = New System.Drawing.Point(57, 209)
        Me.DmsAccountList1.MinimumSize = New System.Drawing.Size(228, 0)
        Me.DmsAccountList1.Name = "DmsAccountList1"
        Me.DmsAccountList1.RecordName = "Shopify"
        Me.DmsAccountList1.Size = New System.Drawing.Size(231, 23)
        Me.DmsAccountList1.Svmc = CType(0, Short)
        Me.DmsAccountList1.TabIndex = 9
        Me.DmsAccountList1.Type = DorleVo.DmsAccountList.AccountType.Chart
        Me.DmsAccountList1.Vmc = CType(0, Short)
        '
        'btnSave
        '
        Me.btnSave.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSave.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnSave.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSave.Appearance.Options.UseBackColor = True
        Me.btnSave.Appearance.Options.UseBorderColor = True
        Me.btnSave.Appearance.Options.UseForeColor = True
        Me.btnSave.Appearance.Options.UseTextOptions = True
        Me.btnSave.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnSave.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnSave.AppearanceHovered.Options.UseBackColor = True
        Me.btnSave.AppearanceHovered.Options.UseForeColor = True
        Me.btnSave.DefaultButton = False
        Me.btnSave.DmsDataControl = Nothing
        Me.btnSave.Location = New System.Drawing.Point(473, 266)
        Me.btnSave.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSave.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 10
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnCancel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Appearance.Options.UseBackColor = True
        Me.btnCancel.Appearance.Options.UseBorderColor = True
        Me.btnCancel.Appearance.Options.UseForeColor = True
        Me.btnCancel.Appearance.Options.UseTextOptions = True
        Me.btnCancel.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnCancel.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnCancel.AppearanceHovered.Options.UseBackColor = True
        Me.btnCancel.AppearanceHovered.Options.UseForeColor = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DmsDataControl = Nothing
        Me.btnCancel.Location = New System.Drawing.Point(382, 266)
        Me.btnCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCancel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 11
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'frmShopifySetup
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(596, 328)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.DmsAccountList1)
        Me.Controls.Add(Me.DmsLabel2)
        Me.Controls.Add(Me.txtToken)
        Me.Controls.Add(Me.lblShopifyToken)
        Me.Controls.Add(Me.lblDomainPart2)
        Me.Controls.Add(Me.txtDomain)
        Me.Controls.Add(Me.lblDomainPart1)
        Me.Controls.Add(Me.lblDomain)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmShopifySetup.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmShopifySetup.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmShopifySetup"
        Me.Text = "Shopify Setup [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.lblDomain, 0)
        Me.Controls.SetChildIndex(Me.lblDomainPart1, 0)
        Me.Controls.SetChildIndex(Me.txtDomain, 0)
        Me.Controls.SetChildIndex(Me.lblDomainPart2, 0)
        Me.Controls.SetChildIndex(Me.lblShopifyToken, 0)
        Me.Controls.SetChildIndex(Me.txtToken, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel2, 0)
        Me.Controls.SetChildIndex(Me.DmsAccountList1, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblDomain As DorleVo.DmsLabel
    Friend WithEvents lblDomainPart1 As DorleVo.DmsLabel
    Friend WithEvents txtDomain As DorleVo.DmsTextBox
    Friend WithEvents lblDomainPart2 As DorleVo.DmsLabel
    Friend WithEvents lblShopifyToken As DorleVo.DmsLabel
    Friend WithEvents txtToken As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsAccountList1 As DorleVo.DmsAccountList
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
End Class
