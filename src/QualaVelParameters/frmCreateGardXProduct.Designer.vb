Imports TalvoTia
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCreateGardXProduct
    Inherits frmDmsBase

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCreateGardXProduct))
        Me.lblProductGroup = New DorleVo.DmsLabel()
        Me.lblBanding = New System.Windows.Forms.Label()
        Me.lblMaxSingleClaim = New System.Windows.Forms.Label()
        Me.lblTerm = New DorleVo.DmsLabel()
        Me.lblRRP = New System.Windows.Forms.Label()
        Me.txtRRP = New DorleVo.DmsTextBox()
        Me.txtInRateId = New DorleVo.DmsTextBox()
        Me.lblInRateId = New System.Windows.Forms.Label()
        Me.btnSave = New DorleVo.DmsButton()
        Me.txtProductGroup = New DorleVo.DmsTextBox()
        Me.txtMaxSingleClaim = New DorleVo.DmsTextBox()
        Me.txtTerm = New DorleVo.DmsTextBox()
        Me.rbPurchasePRice = New System.Windows.Forms.RadioButton()
        Me.rbValue = New System.Windows.Forms.RadioButton()
        Me.luBanding = New DorleVo.DmsLookup()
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
        'lblProductGroup
        '
        Me.lblProductGroup.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblProductGroup.Appearance.Options.UseFont = True
        Me.lblProductGroup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblProductGroup.ImageAlign = Nothing
        Me.lblProductGroup.Location = New System.Drawing.Point(29, 34)
        Me.lblProductGroup.Name = "lblProductGroup"
        Me.lblProductGroup.Size = New System.Drawing.Size(81, 13)
        Me.lblProductGroup.TabIndex = 2
        Me.lblProductGroup.Text = "Product Group"
        Me.lblProductGroup.TextAlign = Nothing
        '
        'lblBanding
        '
        Me.lblBanding.AutoSize = True
        Me.lblBanding.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBanding.Location = New System.Drawing.Point(26, 84)
        Me.lblBanding.Name = "lblBanding"
        Me.lblBanding.Size = New System.Drawing.Size(53, 13)
        Me.lblBanding.TabIndex = 4
        Me.lblBanding.Text = "Banding"
        '
        'lblMaxSingleClaim
        '
        Me.lblMaxSingleClaim.AutoSize = True
        Me.lblMaxSingleClaim.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMaxSingleClaim.Location = New System.Drawing.Point(26, 147)
        Me.lblMaxSingleClaim.Name = "lblMaxSingleClaim"
        Me.lblMaxSingleClaim.Size = New System.Drawing.Size(103, 13)
        Me.lblMaxSingleClaim.TabIndex = 7
        Me.lblMaxSingleClaim.Text = "Max Single Claim"
        '
        'lblTerm
        '
        Me.lblTerm.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblTerm.Appearance.Options.UseFont = True
        Me.lblTerm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTerm.ImageAlign = Nothing
        Me.lblTerm.Location = New System.Drawing.Point(29, 212)
        Me.lblTerm.Name = "lblTerm"
        Me.lblTerm.Size = New System.Drawing.Size(85, 13)
        Me.lblTerm.TabIndex = 8
        Me.lblTerm.Text = "Term (Months)"
        Me.lblTerm.TextAlign = Nothing
        '
        'lblRRP
        '
        Me.lblRRP.AutoSize = True
        Me.lblRRP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRRP.Location = New System.Drawing.Point(26, 269)
        Me.lblRRP.Name = "lblRRP"
        Me.lblRRP.Size = New System.Drawing.Size(33, 13)
        Me.lblRRP.TabIndex = 9
        Me.lblRRP.Text = "RRP"
        '
        'txtRRP
        '
        Me.txtRRP.AIPrompt = ""
        Me.txtRRP.Amc = 5
        Me.txtRRP.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtRRP.DmsDataControl = Nothing
        Me.txtRRP.IsModified = False
        Me.txtRRP.IsSage = False
        Me.txtRRP.Location = New System.Drawing.Point(29, 285)
        Me.txtRRP.MultiLine = False
        Me.txtRRP.MultiLineSeperator = "ü"
        Me.txtRRP.Name = "txtRRP"
        Me.txtRRP.Password = False
        Me.txtRRP.RecordName = "GardX"
        Me.txtRRP.SelectionStart = 0
        Me.txtRRP.Size = New System.Drawing.Size(84, 26)
        Me.txtRRP.Svmc = 0
        Me.txtRRP.TabIndex = 11
        Me.txtRRP.Type = DorleVo.DmsTextBox.DataType.mvDecimal
        Me.txtRRP.Vmc = 0
        Me.txtRRP.WordWrap = False
        '
        'txtInRateId
        '
        Me.txtInRateId.AIPrompt = ""
        Me.txtInRateId.Amc = 6
        Me.txtInRateId.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtInRateId.DmsDataControl = Nothing
        Me.txtInRateId.IsModified = False
        Me.txtInRateId.IsSage = False
        Me.txtInRateId.Location = New System.Drawing.Point(29, 343)
        Me.txtInRateId.MultiLine = False
        Me.txtInRateId.MultiLineSeperator = "ü"
        Me.txtInRateId.Name = "txtInRateId"
        Me.txtInRateId.Password = False
        Me.txtInRateId.RecordName = "GardX"
        Me.txtInRateId.SelectionStart = 0
        Me.txtInRateId.Size = New System.Drawing.Size(84, 26)
        Me.txtInRateId.Svmc = 0
        Me.txtInRateId.TabIndex = 12
        Me.txtInRateId.Type = DorleVo.DmsTextBox.DataType.mvAlphaNumeric
        Me.txtInRateId.Vmc = 0
        Me.txtInRateId.WordWrap = False
        '
        'lblInRateId
        '
        Me.lblInRateId.AutoSize = True
        Me.lblInRateId.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInRateId.Location = New System.Drawing.Point(26, 327)
        Me.lblInRateId.Name = "lblInRateId"
        Me.lblInRateId.Size = New System.Drawing.Size(61, 13)
        Me.lblInRateId.TabIndex = 13
        Me.lblInRateId.Text = "inRate ID"
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.DefaultButton = False
        Me.btnSave.DmsDataControl = Nothing
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(281, 390)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 14
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'txtProductGroup
        '
        Me.txtProductGroup.AIPrompt = ""
        Me.txtProductGroup.Amc = 1
        Me.txtProductGroup.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtProductGroup.DmsDataControl = Nothing
        Me.txtProductGroup.IsModified = False
        Me.txtProductGroup.IsSage = False
        Me.txtProductGroup.Location = New System.Drawing.Point(29, 54)
        Me.txtProductGroup.MultiLine = False
        Me.txtProductGroup.MultiLineSeperator = "ü"
        Me.txtProductGroup.Name = "txtProductGroup"
        Me.txtProductGroup.Password = False
        Me.txtProductGroup.RecordName = "GardX"
        Me.txtProductGroup.SelectionStart = 0
        Me.txtProductGroup.Size = New System.Drawing.Size(310, 26)
        Me.txtProductGroup.Svmc = 0
        Me.txtProductGroup.TabIndex = 15
        Me.txtProductGroup.Type = DorleVo.DmsTextBox.DataType.mvAlphaNumeric
        Me.txtProductGroup.Vmc = 0
        Me.txtProductGroup.WordWrap = False
        '
        'txtMaxSingleClaim
        '
        Me.txtMaxSingleClaim.AIPrompt = ""
        Me.txtMaxSingleClaim.Amc = 3
        Me.txtMaxSingleClaim.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtMaxSingleClaim.DmsDataControl = Nothing
        Me.txtMaxSingleClaim.IsModified = False
        Me.txtMaxSingleClaim.IsSage = False
        Me.txtMaxSingleClaim.Location = New System.Drawing.Point(192, 175)
        Me.txtMaxSingleClaim.MultiLine = False
        Me.txtMaxSingleClaim.MultiLineSeperator = "ü"
        Me.txtMaxSingleClaim.Name = "txtMaxSingleClaim"
        Me.txtMaxSingleClaim.Password = False
        Me.txtMaxSingleClaim.RecordName = "GardX"
        Me.txtMaxSingleClaim.SelectionStart = 0
        Me.txtMaxSingleClaim.Size = New System.Drawing.Size(147, 26)
        Me.txtMaxSingleClaim.Svmc = 0
        Me.txtMaxSingleClaim.TabIndex = 17
        Me.txtMaxSingleClaim.Type = DorleVo.DmsTextBox.DataType.mvAlphaNumeric
        Me.txtMaxSingleClaim.Visible = False
        Me.txtMaxSingleClaim.Vmc = 0
        Me.txtMaxSingleClaim.WordWrap = False
        '
        'txtTerm
        '
        Me.txtTerm.AIPrompt = ""
        Me.txtTerm.Amc = 4
        Me.txtTerm.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtTerm.DmsDataControl = Nothing
        Me.txtTerm.IsModified = False
        Me.txtTerm.IsSage = False
        Me.txtTerm.Location = New System.Drawing.Point(29, 232)
        Me.txtTerm.MultiLine = False
        Me.txtTerm.MultiLineSeperator = "ü"
        Me.txtTerm.Name = "txtTerm"
        Me.txtTerm.Password = False
        Me.txtTerm.RecordName = "GardX"
        Me.txtTerm.SelectionStart = 0
        Me.txtTerm.Size = New System.Drawing.Size(84, 26)
        Me.txtTerm.Svmc = 0
        Me.txtTerm.TabIndex = 18
        Me.txtTerm.Type = DorleVo.DmsTextBox.DataType.mvAlphaNumeric
        Me.txtTerm.Vmc = 0
        Me.txtTerm.WordWrap = False
        '
        'rbPurchasePRice
        '
        Me.rbPurchasePRice.AutoSize = True
        Me.rbPurchasePRice.Location = New System.Drawing.Point(29, 175)
        Me.rbPurchasePRice.Name = "rbPurchasePRice"
        Me.rbPurchasePRice.Size = New System.Drawing.Size(97, 17)
        Me.rbPurchasePRice.TabIndex = 19
        Me.rbPurchasePRice.TabStop = True
        Me.rbPurchasePRice.Text = "Purchase Price"
        Me.rbPurchasePRice.UseVisualStyleBackColor = True
        '
        'rbValue
        '
        Me.rbValue.AutoSize = True
        Me.rbValue.Location = New System.Drawing.Point(133, 175)
        Me.rbValue.Name = "rbValue"
        Me.rbValue.Size = New System.Drawing.Size(52, 17)
        Me.rbValue.TabIndex = 20
        Me.rbValue.TabStop = True
        Me.rbValue.Text = "Value"
        Me.rbValue.UseVisualStyleBackColor = True
        '
        'luBanding
        '
        Me.luBanding.AllowCreate = True
        Me.luBanding.Amc = 2
        Me.luBanding.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.luBanding.Appearance.Options.UseFont = True
        Me.luBanding.DefaultValue = Nothing
        Me.luBanding.Description = Nothing
        Me.luBanding.DmsDataControl = Nothing
        Me.luBanding.DmsRecordName = "GardX"
        Me.luBanding.IsCompany = False
        Me.luBanding.Location = New System.Drawing.Point(29, 111)
        Me.luBanding.LookupAmc = "1"
        Me.luBanding.LookupData = ""
        Me.luBanding.LookupFileName = "PROFILE.TABLES"
        Me.luBanding.LookupItemName = "GARDX.BANDING"
        Me.luBanding.Name = "luBanding"
        Me.luBanding.Size = New System.Drawing.Size(156, 24)
        Me.luBanding.Svmc = 0
        Me.luBanding.TabIndex = 21
        Me.luBanding.Value = Nothing
        Me.luBanding.Vmc = 0
        '
        'frmCreateGardXProduct
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 425)
        Me.Controls.Add(Me.luBanding)
        Me.Controls.Add(Me.rbValue)
        Me.Controls.Add(Me.rbPurchasePRice)
        Me.Controls.Add(Me.txtTerm)
        Me.Controls.Add(Me.txtMaxSingleClaim)
        Me.Controls.Add(Me.txtProductGroup)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.lblInRateId)
        Me.Controls.Add(Me.txtInRateId)
        Me.Controls.Add(Me.txtRRP)
        Me.Controls.Add(Me.lblRRP)
        Me.Controls.Add(Me.lblTerm)
        Me.Controls.Add(Me.lblMaxSingleClaim)
        Me.Controls.Add(Me.lblBanding)
        Me.Controls.Add(Me.lblProductGroup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmCreateGardXProduct.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmCreateGardXProduct"
        Me.Text = "frmCreateGardXProduct"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.lblProductGroup, 0)
        Me.Controls.SetChildIndex(Me.lblBanding, 0)
        Me.Controls.SetChildIndex(Me.lblMaxSingleClaim, 0)
        Me.Controls.SetChildIndex(Me.lblTerm, 0)
        Me.Controls.SetChildIndex(Me.lblRRP, 0)
        Me.Controls.SetChildIndex(Me.txtRRP, 0)
        Me.Controls.SetChildIndex(Me.txtInRateId, 0)
        Me.Controls.SetChildIndex(Me.lblInRateId, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.Controls.SetChildIndex(Me.txtProductGroup, 0)
        Me.Controls.SetChildIndex(Me.txtMaxSingleClaim, 0)
        Me.Controls.SetChildIndex(Me.txtTerm, 0)
        Me.Controls.SetChildIndex(Me.rbPurchasePRice, 0)
        Me.Controls.SetChildIndex(Me.rbValue, 0)
        Me.Controls.SetChildIndex(Me.luBanding, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblProductGroup As DorleVo.DmsLabel
    Friend WithEvents lblBanding As System.Windows.Forms.Label
    Friend WithEvents lblMaxSingleClaim As System.Windows.Forms.Label
    Friend WithEvents lblTerm As DorleVo.DmsLabel
    Friend WithEvents lblRRP As System.Windows.Forms.Label
    Friend WithEvents txtRRP As DorleVo.DmsTextBox
    Friend WithEvents txtInRateId As DorleVo.DmsTextBox
    Friend WithEvents lblInRateId As System.Windows.Forms.Label
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents txtProductGroup As DorleVo.DmsTextBox
    Friend WithEvents txtMaxSingleClaim As DorleVo.DmsTextBox
    Friend WithEvents txtTerm As DorleVo.DmsTextBox
    Friend WithEvents rbPurchasePRice As RadioButton
    Friend WithEvents rbValue As RadioButton
    Friend WithEvents luBanding As DorleVo.DmsLookup
End Class
