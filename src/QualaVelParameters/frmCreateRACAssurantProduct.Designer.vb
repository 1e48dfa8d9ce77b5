<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCreateRACAssurantProduct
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCreateRACAssurantProduct))
        Me.lblProduct = New System.Windows.Forms.Label()
        Me.lblPolicyDuration = New System.Windows.Forms.Label()
        Me.lblClaimLimit = New System.Windows.Forms.Label()
        Me.lblEngineBanding = New System.Windows.Forms.Label()
        Me.lblEligibility = New System.Windows.Forms.Label()
        Me.luProduct = New DorleVo.DmsLookup()
        Me.luPolicyDuration = New DorleVo.DmsLookup()
        Me.luEngineBanding = New DorleVo.DmsLookup()
        Me.luEligibility = New DorleVo.DmsLookup()
        Me.btnSave = New DorleVo.DmsButton()
        Me.luClaimLimit = New DorleVo.DmsLookup()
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
        'lblProduct
        '
        Me.lblProduct.AutoSize = True
        Me.lblProduct.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProduct.Location = New System.Drawing.Point(36, 47)
        Me.lblProduct.Name = "lblProduct"
        Me.lblProduct.Size = New System.Drawing.Size(51, 13)
        Me.lblProduct.TabIndex = 2
        Me.lblProduct.Text = "Product"
        '
        'lblPolicyDuration
        '
        Me.lblPolicyDuration.AutoSize = True
        Me.lblPolicyDuration.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPolicyDuration.Location = New System.Drawing.Point(36, 111)
        Me.lblPolicyDuration.Name = "lblPolicyDuration"
        Me.lblPolicyDuration.Size = New System.Drawing.Size(146, 13)
        Me.lblPolicyDuration.TabIndex = 3
        Me.lblPolicyDuration.Text = "Policy Duration (Months)"
        '
        'lblClaimLimit
        '
        Me.lblClaimLimit.AutoSize = True
        Me.lblClaimLimit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClaimLimit.Location = New System.Drawing.Point(36, 169)
        Me.lblClaimLimit.Name = "lblClaimLimit"
        Me.lblClaimLimit.Size = New System.Drawing.Size(86, 13)
        Me.lblClaimLimit.TabIndex = 4
        Me.lblClaimLimit.Text = "Claim Limit (£)"
        '
        'lblEngineBanding
        '
        Me.lblEngineBanding.AutoSize = True
        Me.lblEngineBanding.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEngineBanding.Location = New System.Drawing.Point(36, 223)
        Me.lblEngineBanding.Name = "lblEngineBanding"
        Me.lblEngineBanding.Size = New System.Drawing.Size(96, 13)
        Me.lblEngineBanding.TabIndex = 6
        Me.lblEngineBanding.Text = "Engine Banding"
        '
        'lblEligibility
        '
        Me.lblEligibility.AutoSize = True
        Me.lblEligibility.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEligibility.Location = New System.Drawing.Point(36, 275)
        Me.lblEligibility.Name = "lblEligibility"
        Me.lblEligibility.Size = New System.Drawing.Size(57, 13)
        Me.lblEligibility.TabIndex = 7
        Me.lblEligibility.Text = "Eligibility"
        '
        'luProduct
        '
        Me.luProduct.AllowCreate = True
        Me.luProduct.Amc = 1
        Me.luProduct.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.luProduct.Appearance.Options.UseFont = True
        Me.luProduct.DefaultValue = Nothing
        Me.luProduct.Description = Nothing
        Me.luProduct.DmsDataControl = Nothing
        Me.luProduct.DmsRecordName = "RAC"
        Me.luProduct.IsCompany = False
        Me.luProduct.Location = New System.Drawing.Point(39, 63)
        Me.luProduct.LookupAmc = "1"
        Me.luProduct.LookupData = ""
        Me.luProduct.LookupFileName = "PROFILE.TABLES"
        Me.luProduct.LookupItemName = "RAC.ASSURANT"
        Me.luProduct.Name = "luProduct"
        Me.luProduct.Size = New System.Drawing.Size(162, 24)
        Me.luProduct.Svmc = 0
        Me.luProduct.TabIndex = 8
        Me.luProduct.Value = Nothing
        Me.luProduct.Vmc = 0
        '
        'luPolicyDuration
        '
        Me.luPolicyDuration.AllowCreate = True
        Me.luPolicyDuration.Amc = 2
        Me.luPolicyDuration.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.luPolicyDuration.Appearance.Options.UseFont = True
        Me.luPolicyDuration.DefaultValue = Nothing
        Me.luPolicyDuration.Description = Nothing
        Me.luPolicyDuration.DmsDataControl = Nothing
        Me.luPolicyDuration.DmsRecordName = "RAC"
        Me.luPolicyDuration.IsCompany = False
        Me.luPolicyDuration.Location = New System.Drawing.Point(39, 127)
        Me.luPolicyDuration.LookupAmc = "2"
        Me.luPolicyDuration.LookupData = ""
        Me.luPolicyDuration.LookupFileName = "PROFILE.TABLES"
        Me.luPolicyDuration.LookupItemName = "RAC.ASSURANT"
        Me.luPolicyDuration.Name = "luPolicyDuration"
        Me.luPolicyDuration.Size = New System.Drawing.Size(162, 24)
        Me.luPolicyDuration.Svmc = 0
        Me.luPolicyDuration.TabIndex = 9
        Me.luPolicyDuration.Value = Nothing
        Me.luPolicyDuration.Vmc = 0
        '
        'luEngineBanding
        '
        Me.luEngineBanding.AllowCreate = True
        Me.luEngineBanding.Amc = 4
        Me.luEngineBanding.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.luEngineBanding.Appearance.Options.UseFont = True
        Me.luEngineBanding.DefaultValue = Nothing
        Me.luEngineBanding.Description = Nothing
        Me.luEngineBanding.DmsDataControl = Nothing
        Me.luEngineBanding.DmsRecordName = "RAC"
        Me.luEngineBanding.IsCompany = False
        Me.luEngineBanding.Location = New System.Drawing.Point(39, 239)
        Me.luEngineBanding.LookupAmc = "4"
        Me.luEngineBanding.LookupData = ""
        Me.luEngineBanding.LookupFileName = "PROFILE.TABLES"
        Me.luEngineBanding.LookupItemName = "RAC.ASSURANT"
        Me.luEngineBanding.Name = "luEngineBanding"
        Me.luEngineBanding.Size = New System.Drawing.Size(162, 24)
        Me.luEngineBanding.Svmc = 0
        Me.luEngineBanding.TabIndex = 10
        Me.luEngineBanding.Value = Nothing
        Me.luEngineBanding.Vmc = 0
        '
        'luEligibility
        '
        Me.luEligibility.AllowCreate = True
        Me.luEligibility.Amc = 5
        Me.luEligibility.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.luEligibility.Appearance.Options.UseFont = True
        Me.luEligibility.DefaultValue = Nothing
        Me.luEligibility.Description = Nothing
        Me.luEligibility.DmsDataControl = Nothing
        Me.luEligibility.DmsRecordName = "RAC"
        Me.luEligibility.IsCompany = False
        Me.luEligibility.Location = New System.Drawing.Point(40, 301)
        Me.luEligibility.LookupAmc = "5"
        Me.luEligibility.LookupData = ""
        Me.luEligibility.LookupFileName = "PROFILE.TABLES"
        Me.luEligibility.LookupItemName = "RAC.ASSURANT"
        Me.luEligibility.Name = "luEligibility"
        Me.luEligibility.Size = New System.Drawing.Size(162, 24)
        Me.luEligibility.Svmc = 0
        Me.luEligibility.TabIndex = 11
        Me.luEligibility.Value = Nothing
        Me.luEligibility.Vmc = 0
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.DefaultButton = False
        Me.btnSave.DmsDataControl = Nothing
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(172, 348)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 14
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'luClaimLimit
        '
        Me.luClaimLimit.AllowCreate = True
        Me.luClaimLimit.Amc = 3
        Me.luClaimLimit.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.luClaimLimit.Appearance.Options.UseFont = True
        Me.luClaimLimit.DefaultValue = Nothing
        Me.luClaimLimit.Description = Nothing
        Me.luClaimLimit.DmsDataControl = Nothing
        Me.luClaimLimit.DmsRecordName = "RAC"
        Me.luClaimLimit.IsCompany = False
        Me.luClaimLimit.Location = New System.Drawing.Point(39, 186)
        Me.luClaimLimit.LookupAmc = "3"
        Me.luClaimLimit.LookupData = ""
        Me.luClaimLimit.LookupFileName = "PROFILE.TABLES"
        Me.luClaimLimit.LookupItemName = "RAC.ASSURANT"
        Me.luClaimLimit.Name = "luClaimLimit"
        Me.luClaimLimit.Size = New System.Drawing.Size(163, 24)
        Me.luClaimLimit.Svmc = 0
        Me.luClaimLimit.TabIndex = 15
        Me.luClaimLimit.Value = Nothing
        Me.luClaimLimit.Vmc = 0
        '
        'frmCreateRACAssurantProduct
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(272, 385)
        Me.Controls.Add(Me.luClaimLimit)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.luEligibility)
        Me.Controls.Add(Me.luEngineBanding)
        Me.Controls.Add(Me.luPolicyDuration)
        Me.Controls.Add(Me.luProduct)
        Me.Controls.Add(Me.lblEligibility)
        Me.Controls.Add(Me.lblEngineBanding)
        Me.Controls.Add(Me.lblClaimLimit)
        Me.Controls.Add(Me.lblPolicyDuration)
        Me.Controls.Add(Me.lblProduct)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmCreateRACAssurantProduct.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmCreateRACAssurantProduct"
        Me.Text = "frmCreateRACAssurantProduct"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.lblProduct, 0)
        Me.Controls.SetChildIndex(Me.lblPolicyDuration, 0)
        Me.Controls.SetChildIndex(Me.lblClaimLimit, 0)
        Me.Controls.SetChildIndex(Me.lblEngineBanding, 0)
        Me.Controls.SetChildIndex(Me.lblEligibility, 0)
        Me.Controls.SetChildIndex(Me.luProduct, 0)
        Me.Controls.SetChildIndex(Me.luPolicyDuration, 0)
        Me.Controls.SetChildIndex(Me.luEngineBanding, 0)
        Me.Controls.SetChildIndex(Me.luEligibility, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.Controls.SetChildIndex(Me.luClaimLimit, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblProduct As Label
    Friend WithEvents lblPolicyDuration As Label
    Friend WithEvents lblClaimLimit As Label
    Friend WithEvents lblEngineBanding As Label
    Friend WithEvents lblEligibility As Label
    Friend WithEvents luProduct As DorleVo.DmsLookup
    Friend WithEvents luPolicyDuration As DorleVo.DmsLookup
    Friend WithEvents luEngineBanding As DorleVo.DmsLookup
    Friend WithEvents luEligibility As DorleVo.DmsLookup
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents luClaimLimit As DorleVo.DmsLookup
End Class
