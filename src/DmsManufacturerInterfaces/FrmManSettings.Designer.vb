<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmManSettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmManSettings))
        Me.TxtCustomerNumber = New DorleVo.DmsTextBox()
        Me.btnSave = New DorleVo.DmsButton()
        Me.TxtPartnerCode = New DorleVo.DmsTextBox()
        Me.btnClose = New DorleVo.DmsButton()
        Me.TxtPassword = New DorleVo.DmsTextBox()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtUserId = New DorleVo.DmsTextBox()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtCountryCode = New DorleVo.DmsLookup()
        Me.TxtSupplierAccountNumber = New DorleVo.DmsAccountList()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.TxtDefaultFranchise = New DorleVo.DmsLookup()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsCheckBox5 = New DorleVo.DmsCheckBox()
        Me.TxtCustomerType = New DorleVo.DmsLookup()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtLanguageCode = New DorleVo.DmsLookup()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'TxtCustomerNumber
        '
        Me.TxtCustomerNumber.Amc = 2
        Me.TxtCustomerNumber.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCustomerNumber.Appearance.Options.UseFont = True
        Me.TxtCustomerNumber.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TxtCustomerNumber.DmsDataControl = Nothing
        Me.TxtCustomerNumber.IsModified = False
        Me.TxtCustomerNumber.IsSage = False
        Me.TxtCustomerNumber.Location = New System.Drawing.Point(143, 52)
        Me.TxtCustomerNumber.MultiLine = False
        Me.TxtCustomerNumber.MultiLineSeperator = "ü"
        Me.TxtCustomerNumber.Name = "TxtCustomerNumber"
        Me.TxtCustomerNumber.Password = False
        Me.TxtCustomerNumber.RecordName = "manSettings"
        Me.TxtCustomerNumber.SelectionStart = 0
        Me.TxtCustomerNumber.Size = New System.Drawing.Size(228, 24)
        Me.TxtCustomerNumber.Svmc = 0
        Me.TxtCustomerNumber.TabIndex = 2
        Me.TxtCustomerNumber.Type = DorleVo.DmsTextBox.DataType.StringType
        Me.TxtCustomerNumber.Vmc = 0
        '
        'btnSave
        '
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.DefaultButton = False
        Me.btnSave.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(86, 338)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(95, 23)
        Me.btnSave.TabIndex = 5
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'TxtPartnerCode
        '
        Me.TxtPartnerCode.Amc = 1
        Me.TxtPartnerCode.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPartnerCode.Appearance.Options.UseFont = True
        Me.TxtPartnerCode.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TxtPartnerCode.DmsDataControl = Nothing
        Me.TxtPartnerCode.IsModified = False
        Me.TxtPartnerCode.IsSage = False
        Me.TxtPartnerCode.Location = New System.Drawing.Point(143, 22)
        Me.TxtPartnerCode.MultiLine = False
        Me.TxtPartnerCode.MultiLineSeperator = "ü"
        Me.TxtPartnerCode.Name = "TxtPartnerCode"
        Me.TxtPartnerCode.Password = False
        Me.TxtPartnerCode.RecordName = "manSettings"
        Me.TxtPartnerCode.SelectionStart = 0
        Me.TxtPartnerCode.Size = New System.Drawing.Size(228, 24)
        Me.TxtPartnerCode.Svmc = 0
        Me.TxtPartnerCode.TabIndex = 1
        Me.TxtPartnerCode.Type = DorleVo.DmsTextBox.DataType.StringType
        Me.TxtPartnerCode.Vmc = 0
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.DefaultButton = False
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(212, 338)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(95, 23)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'TxtPassword
        '
        Me.TxtPassword.Amc = 3
        Me.TxtPassword.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPassword.Appearance.Options.UseFont = True
        Me.TxtPassword.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TxtPassword.DmsDataControl = Nothing
        Me.TxtPassword.IsModified = False
        Me.TxtPassword.IsSage = False
        Me.TxtPassword.Location = New System.Drawing.Point(143, 82)
        Me.TxtPassword.MultiLine = False
        Me.TxtPassword.MultiLineSeperator = "ü"
        Me.TxtPassword.Name = "TxtPassword"
        Me.TxtPassword.Password = False
        Me.TxtPassword.RecordName = "manSettings"
        Me.TxtPassword.SelectionStart = 0
        Me.TxtPassword.Size = New System.Drawing.Size(228, 24)
        Me.TxtPassword.Svmc = 0
        Me.TxtPassword.TabIndex = 3
        Me.TxtPassword.Type = DorleVo.DmsTextBox.DataType.StringType
        Me.TxtPassword.Vmc = 0
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(29, 82)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl3.TabIndex = 23
        Me.LabelControl3.Text = "Password"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(29, 22)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(64, 13)
        Me.LabelControl1.TabIndex = 21
        Me.LabelControl1.Text = "Partner Code"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(29, 52)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(86, 13)
        Me.LabelControl2.TabIndex = 22
        Me.LabelControl2.Text = "Customer Number"
        '
        'TxtUserId
        '
        Me.TxtUserId.Amc = 4
        Me.TxtUserId.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtUserId.Appearance.Options.UseFont = True
        Me.TxtUserId.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TxtUserId.DmsDataControl = Nothing
        Me.TxtUserId.IsModified = False
        Me.TxtUserId.IsSage = False
        Me.TxtUserId.Location = New System.Drawing.Point(143, 112)
        Me.TxtUserId.MultiLine = False
        Me.TxtUserId.MultiLineSeperator = "ü"
        Me.TxtUserId.Name = "TxtUserId"
        Me.TxtUserId.Password = False
        Me.TxtUserId.RecordName = "manSettings"
        Me.TxtUserId.SelectionStart = 0
        Me.TxtUserId.Size = New System.Drawing.Size(228, 24)
        Me.TxtUserId.Svmc = 0
        Me.TxtUserId.TabIndex = 4
        Me.TxtUserId.Type = DorleVo.DmsTextBox.DataType.StringType
        Me.TxtUserId.Vmc = 0
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(29, 112)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl4.TabIndex = 27
        Me.LabelControl4.Text = "User Id"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(29, 172)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl5.TabIndex = 29
        Me.LabelControl5.Text = "Country Code"
        '
        'TxtCountryCode
        '
        Me.TxtCountryCode.AllowCreate = False
        Me.TxtCountryCode.Amc = 5
        Me.TxtCountryCode.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TxtCountryCode.DefaultValue = "0"
        Me.TxtCountryCode.Description = New String() {"GB", "EI"}
        Me.TxtCountryCode.DmsDataControl = Nothing
        Me.TxtCountryCode.DmsRecordName = "manSettings"
        Me.TxtCountryCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCountryCode.IsCompany = False
        Me.TxtCountryCode.Location = New System.Drawing.Point(143, 172)
        Me.TxtCountryCode.LookupAmc = "0"
        Me.TxtCountryCode.LookupFileName = "PROFILE.TABLES"
        Me.TxtCountryCode.LookupItemName = Nothing
        Me.TxtCountryCode.Name = "TxtCountryCode"
        Me.TxtCountryCode.Size = New System.Drawing.Size(228, 24)
        Me.TxtCountryCode.Svmc = 0
        Me.TxtCountryCode.TabIndex = 30
        Me.TxtCountryCode.Value = New String() {"0", "1"}
        Me.TxtCountryCode.Vmc = 0
        '
        'TxtSupplierAccountNumber
        '
        Me.TxtSupplierAccountNumber.AllCompanies = False
        Me.TxtSupplierAccountNumber.Amc = 6
        Me.TxtSupplierAccountNumber.DmsDataControl = Nothing
        Me.TxtSupplierAccountNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSupplierAccountNumber.Location = New System.Drawing.Point(143, 235)
        Me.TxtSupplierAccountNumber.MinimumSize = New System.Drawing.Size(228, 0)
        Me.TxtSupplierAccountNumber.Name = "TxtSupplierAccountNumber"
        Me.TxtSupplierAccountNumber.RecordName = "manSettings"
        Me.TxtSupplierAccountNumber.Size = New System.Drawing.Size(228, 24)
        Me.TxtSupplierAccountNumber.Svmc = 0
        Me.TxtSupplierAccountNumber.TabIndex = 31
        Me.TxtSupplierAccountNumber.Type = DorleVo.DmsAccountList.AccountType.Supplier
        Me.TxtSupplierAccountNumber.Vmc = 0
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(29, 239)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 13)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "Supplier Account No"
        Me.Label1.TextAlign = Nothing
        '
        'TxtDefaultFranchise
        '
        Me.TxtDefaultFranchise.AllowCreate = False
        Me.TxtDefaultFranchise.Amc = 7
        Me.TxtDefaultFranchise.DefaultValue = "1"
        Me.TxtDefaultFranchise.Description = Nothing
        Me.TxtDefaultFranchise.DmsDataControl = Nothing
        Me.TxtDefaultFranchise.DmsRecordName = "manSettings"
        Me.TxtDefaultFranchise.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDefaultFranchise.IsCompany = False
        Me.TxtDefaultFranchise.Location = New System.Drawing.Point(143, 266)
        Me.TxtDefaultFranchise.LookupAmc = "1"
        Me.TxtDefaultFranchise.LookupFileName = "PROFILE.TABLES"
        Me.TxtDefaultFranchise.LookupItemName = "FRANCHISE"
        Me.TxtDefaultFranchise.Name = "TxtDefaultFranchise"
        Me.TxtDefaultFranchise.Size = New System.Drawing.Size(228, 24)
        Me.TxtDefaultFranchise.Svmc = 0
        Me.TxtDefaultFranchise.TabIndex = 33
        Me.TxtDefaultFranchise.Value = Nothing
        Me.TxtDefaultFranchise.Vmc = 0
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(29, 273)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(84, 13)
        Me.DmsLabel1.TabIndex = 34
        Me.DmsLabel1.Text = "Default Franchise"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsCheckBox5
        '
        Me.DmsCheckBox5.Amc = 8
        Me.DmsCheckBox5.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox5.DmsDataControl = Nothing
        Me.DmsCheckBox5.enabled = True
        Me.DmsCheckBox5.FlatStyle = Nothing
        Me.DmsCheckBox5.Location = New System.Drawing.Point(27, 301)
        Me.DmsCheckBox5.Name = "DmsCheckBox5"
        Me.DmsCheckBox5.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox5.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox5.Properties.Caption = "Enable Server Logging"
        Me.DmsCheckBox5.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox5.RecordName = "manSettings"
        Me.DmsCheckBox5.Size = New System.Drawing.Size(133, 20)
        Me.DmsCheckBox5.Svmc = 0
        Me.DmsCheckBox5.TabIndex = 35
        Me.DmsCheckBox5.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox5.TextImageRelation = Nothing
        Me.DmsCheckBox5.UseVisualStyleBackColor = False
        Me.DmsCheckBox5.Vmc = 0
        '
        'TxtCustomerType
        '
        Me.TxtCustomerType.AllowCreate = False
        Me.TxtCustomerType.Amc = 9
        Me.TxtCustomerType.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TxtCustomerType.DefaultValue = "0"
        Me.TxtCustomerType.Description = New String() {"Full Load", "Correction", "Delta Load"}
        Me.TxtCustomerType.DmsDataControl = Nothing
        Me.TxtCustomerType.DmsRecordName = "manSettings"
        Me.TxtCustomerType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCustomerType.IsCompany = False
        Me.TxtCustomerType.Location = New System.Drawing.Point(143, 142)
        Me.TxtCustomerType.LookupAmc = "0"
        Me.TxtCustomerType.LookupFileName = "PROFILE.TABLES"
        Me.TxtCustomerType.LookupItemName = Nothing
        Me.TxtCustomerType.Name = "TxtCustomerType"
        Me.TxtCustomerType.Size = New System.Drawing.Size(228, 24)
        Me.TxtCustomerType.Svmc = 0
        Me.TxtCustomerType.TabIndex = 37
        Me.TxtCustomerType.Value = New String() {"WF", "WK", "WD"}
        Me.TxtCustomerType.Vmc = 0
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(29, 142)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl6.TabIndex = 36
        Me.LabelControl6.Text = "Customer Type"
        '
        'TxtLanguageCode
        '
        Me.TxtLanguageCode.AllowCreate = False
        Me.TxtLanguageCode.Amc = 10
        Me.TxtLanguageCode.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TxtLanguageCode.DefaultValue = "0"
        Me.TxtLanguageCode.Description = New String() {"EN", "DE", "FR", "IT"}
        Me.TxtLanguageCode.DmsDataControl = Nothing
        Me.TxtLanguageCode.DmsRecordName = "manSettings"
        Me.TxtLanguageCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLanguageCode.IsCompany = False
        Me.TxtLanguageCode.Location = New System.Drawing.Point(143, 203)
        Me.TxtLanguageCode.LookupAmc = "0"
        Me.TxtLanguageCode.LookupFileName = "PROFILE.TABLES"
        Me.TxtLanguageCode.LookupItemName = Nothing
        Me.TxtLanguageCode.Name = "TxtLanguageCode"
        Me.TxtLanguageCode.Size = New System.Drawing.Size(228, 24)
        Me.TxtLanguageCode.Svmc = 0
        Me.TxtLanguageCode.TabIndex = 39
        Me.TxtLanguageCode.Value = New String() {"EN", "DE", "FR", "IT"}
        Me.TxtLanguageCode.Vmc = 0
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(29, 204)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(75, 13)
        Me.LabelControl7.TabIndex = 38
        Me.LabelControl7.Text = "Language Code"
        '
        'FrmManSettings
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(391, 403)
        Me.Controls.Add(Me.TxtLanguageCode)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.TxtCustomerType)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.DmsCheckBox5)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.TxtDefaultFranchise)
        Me.Controls.Add(Me.TxtSupplierAccountNumber)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtCountryCode)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.TxtUserId)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.TxtCustomerNumber)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.TxtPartnerCode)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.TxtPassword)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.LabelControl2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("FrmManSettings.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "FrmManSettings"
        Me.Text = "Man Settings"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.LabelControl2, 0)
        Me.Controls.SetChildIndex(Me.LabelControl1, 0)
        Me.Controls.SetChildIndex(Me.LabelControl3, 0)
        Me.Controls.SetChildIndex(Me.TxtPassword, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.TxtPartnerCode, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.Controls.SetChildIndex(Me.TxtCustomerNumber, 0)
        Me.Controls.SetChildIndex(Me.LabelControl4, 0)
        Me.Controls.SetChildIndex(Me.TxtUserId, 0)
        Me.Controls.SetChildIndex(Me.LabelControl5, 0)
        Me.Controls.SetChildIndex(Me.TxtCountryCode, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.TxtSupplierAccountNumber, 0)
        Me.Controls.SetChildIndex(Me.TxtDefaultFranchise, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox5, 0)
        Me.Controls.SetChildIndex(Me.LabelControl6, 0)
        Me.Controls.SetChildIndex(Me.TxtCustomerType, 0)
        Me.Controls.SetChildIndex(Me.LabelControl7, 0)
        Me.Controls.SetChildIndex(Me.TxtLanguageCode, 0)
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TxtCustomerNumber As DorleVo.DmsTextBox
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents TxtPartnerCode As DorleVo.DmsTextBox
    Friend WithEvents btnClose As DorleVo.DmsButton
    Friend WithEvents TxtPassword As DorleVo.DmsTextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtUserId As DorleVo.DmsTextBox
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtCountryCode As DorleVo.DmsLookup
    Friend WithEvents TxtSupplierAccountNumber As DorleVo.DmsAccountList
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents TxtDefaultFranchise As DorleVo.DmsLookup
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox5 As DorleVo.DmsCheckBox
    Friend WithEvents TxtCustomerType As DorleVo.DmsLookup
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtLanguageCode As DorleVo.DmsLookup
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl

End Class
