<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmConfirmCustomer
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents btnConfirm As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents radPrivateName As System.Windows.Forms.RadioButton
    Friend WithEvents radBusinessAccount As System.Windows.Forms.RadioButton
    Friend WithEvents radBusinessName As System.Windows.Forms.RadioButton
    Friend WithEvents radPrivateAccount As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents lstVanDelivery As DorleVo.DmsLookup
    Friend WithEvents txtOrderNo As DorleVo.DmsTextBox
    Friend WithEvents txtComments As DorleVo.DmsTextBox
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents chkEmail As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBox
    Friend WithEvents chkUsePayByLink As DorleVo.DmsCheckBox
    Friend WithEvents lblComments As DorleVo.DmsLabel
    Friend WithEvents GroupControl1 As DorleVo.DmsGroupControl
    Friend WithEvents GroupControl2 As DorleVo.DmsGroupControl
    Friend WithEvents GroupControl3 As DorleVo.DmsGroupControl
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents btnDelivery As DorleVo.DmsButton
#Region "Do Not Remove or Modify"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmConfirmCustomer))
        Me.btnConfirm = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.txtOrderNo = New DorleVo.DmsTextBox()
        Me.radPrivateName = New System.Windows.Forms.RadioButton()
        Me.radBusinessAccount = New System.Windows.Forms.RadioButton()
        Me.radBusinessName = New System.Windows.Forms.RadioButton()
        Me.radPrivateAccount = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.lblComments = New DorleVo.DmsLabel()
        Me.txtComments = New DorleVo.DmsTextBox()
        Me.chkUsePayByLink = New DorleVo.DmsCheckBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.lstVanDelivery = New DorleVo.DmsLookup()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.chkEmail = New DorleVo.DmsCheckBox()
        Me.btnDelivery = New DorleVo.DmsButton()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.GroupControl1 = New DorleVo.DmsGroupControl()
        Me.GroupControl2 = New DorleVo.DmsGroupControl()
        Me.GroupControl3 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.SidePanel1 = New DevExpress.XtraEditors.SidePanel()
        Me.DmsMultiPaymentMethod1 = New DorleVo.DmsMultiPaymentMethod()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.chkUsePayByLink.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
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
        'btnConfirm
        '
        Me.btnConfirm.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnConfirm.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnConfirm.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConfirm.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnConfirm.Appearance.Options.UseBackColor = True
        Me.btnConfirm.Appearance.Options.UseBorderColor = True
        Me.btnConfirm.Appearance.Options.UseFont = True
        Me.btnConfirm.Appearance.Options.UseForeColor = True
        Me.btnConfirm.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.btnConfirm.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnConfirm.AppearanceHovered.Options.UseBackColor = True
        Me.btnConfirm.AppearanceHovered.Options.UseForeColor = True
        Me.btnConfirm.DefaultButton = True
        Me.btnConfirm.DmsDataControl = Nothing
        Me.btnConfirm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConfirm.Location = New System.Drawing.Point(502, 483)
        Me.btnConfirm.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnConfirm.Name = "btnConfirm"
        Me.btnConfirm.Size = New System.Drawing.Size(104, 40)
        Me.btnConfirm.TabIndex = 4
        Me.btnConfirm.Text = "Confirm"
        Me.btnConfirm.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Appearance.Options.UseBackColor = True
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.Appearance.Options.UseForeColor = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.DmsDataControl = Nothing
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(614, 483)
        Me.btnCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(104, 40)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(17, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Order No"
        Me.Label1.TextAlign = Nothing
        '
        'txtOrderNo
        '
        Me.txtOrderNo.AIPrompt = ""
        Me.txtOrderNo.Amc = 30
        Me.txtOrderNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtOrderNo.Appearance.Options.UseFont = True
        Me.txtOrderNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtOrderNo.DmsDataControl = Nothing
        Me.txtOrderNo.HintText = ""
        Me.txtOrderNo.IsModified = False
        Me.txtOrderNo.IsSage = False
        Me.txtOrderNo.Location = New System.Drawing.Point(136, 28)
        Me.txtOrderNo.MultiLine = False
        Me.txtOrderNo.MultiLineSeperator = "ü"
        Me.txtOrderNo.Name = "txtOrderNo"
        Me.txtOrderNo.Padding = New System.Windows.Forms.Padding(1)
        Me.txtOrderNo.Password = False
        Me.txtOrderNo.ReadOnly = False
        Me.txtOrderNo.RecordName = "PartsInvoice"
        Me.txtOrderNo.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtOrderNo.SelectionStart = 0
        Me.txtOrderNo.Size = New System.Drawing.Size(162, 24)
        Me.txtOrderNo.Svmc = 0
        Me.txtOrderNo.TabIndex = 7
        Me.txtOrderNo.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtOrderNo.Vmc = 0
        Me.txtOrderNo.WordWrap = False
        '
        'radPrivateName
        '
        Me.radPrivateName.Location = New System.Drawing.Point(12, 23)
        Me.radPrivateName.Name = "radPrivateName"
        Me.radPrivateName.Size = New System.Drawing.Size(220, 24)
        Me.radPrivateName.TabIndex = 8
        Me.radPrivateName.Text = "RadioButton1"
        '
        'radBusinessAccount
        '
        Me.radBusinessAccount.Location = New System.Drawing.Point(12, 95)
        Me.radBusinessAccount.Name = "radBusinessAccount"
        Me.radBusinessAccount.Size = New System.Drawing.Size(220, 24)
        Me.radBusinessAccount.TabIndex = 10
        Me.radBusinessAccount.Text = "RadioButton1"
        '
        'radBusinessName
        '
        Me.radBusinessName.Location = New System.Drawing.Point(12, 71)
        Me.radBusinessName.Name = "radBusinessName"
        Me.radBusinessName.Size = New System.Drawing.Size(220, 24)
        Me.radBusinessName.TabIndex = 11
        Me.radBusinessName.Text = "RadioButton1"
        '
        'radPrivateAccount
        '
        Me.radPrivateAccount.Location = New System.Drawing.Point(12, 47)
        Me.radPrivateAccount.Name = "radPrivateAccount"
        Me.radPrivateAccount.Size = New System.Drawing.Size(220, 24)
        Me.radPrivateAccount.TabIndex = 12
        Me.radPrivateAccount.Text = "RadioButton1"
        '
        'GroupBox1
        '
        Me.GroupBox1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox1.Appearance.Options.UseBackColor = True
        Me.GroupBox1.Controls.Add(Me.lblComments)
        Me.GroupBox1.Controls.Add(Me.radPrivateName)
        Me.GroupBox1.Controls.Add(Me.radBusinessAccount)
        Me.GroupBox1.Controls.Add(Me.radBusinessName)
        Me.GroupBox1.Controls.Add(Me.radPrivateAccount)
        Me.GroupBox1.Controls.Add(Me.txtComments)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(749, 152)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.Text = "Invoice To:"
        '
        'lblComments
        '
        Me.lblComments.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblComments.ImageAlign = Nothing
        Me.lblComments.Location = New System.Drawing.Point(255, 28)
        Me.lblComments.Name = "lblComments"
        Me.lblComments.Size = New System.Drawing.Size(77, 13)
        Me.lblComments.TabIndex = 17
        Me.lblComments.Text = "Customer Notes"
        Me.lblComments.TextAlign = Nothing
        '
        'txtComments
        '
        Me.txtComments.AIPrompt = ""
        Me.txtComments.Amc = 8
        Me.txtComments.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtComments.Appearance.Options.UseFont = True
        Me.txtComments.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtComments.DmsDataControl = Nothing
        Me.txtComments.Enabled = False
        Me.txtComments.HintText = ""
        Me.txtComments.IsModified = False
        Me.txtComments.IsSage = False
        Me.txtComments.Location = New System.Drawing.Point(352, 28)
        Me.txtComments.MultiLine = True
        Me.txtComments.MultiLineSeperator = "ü"
        Me.txtComments.Name = "txtComments"
        Me.txtComments.Padding = New System.Windows.Forms.Padding(1)
        Me.txtComments.Password = False
        Me.txtComments.ReadOnly = False
        Me.txtComments.RecordName = "Customer"
        Me.txtComments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtComments.SelectionStart = 0
        Me.txtComments.Size = New System.Drawing.Size(387, 91)
        Me.txtComments.Svmc = 0
        Me.txtComments.TabIndex = 16
        Me.txtComments.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtComments.Vmc = 0
        Me.txtComments.WordWrap = False
        '
        'chkUsePayByLink
        '
        Me.chkUsePayByLink.Amc = 0
        Me.chkUsePayByLink.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.chkUsePayByLink.DmsDataControl = Nothing
        Me.chkUsePayByLink.enabled = True
        Me.chkUsePayByLink.FlatStyle = "Flat"
        Me.chkUsePayByLink.Location = New System.Drawing.Point(14, 480)
        Me.chkUsePayByLink.Name = "chkUsePayByLink"
        Me.chkUsePayByLink.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUsePayByLink.Properties.Appearance.Options.UseFont = True
        Me.chkUsePayByLink.Properties.Caption = "Use Pay By Link"
        Me.chkUsePayByLink.RecordName = Nothing
        Me.chkUsePayByLink.Size = New System.Drawing.Size(220, 19)
        Me.chkUsePayByLink.Svmc = 0
        Me.chkUsePayByLink.TabIndex = 18
        Me.chkUsePayByLink.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkUsePayByLink.TextImageRelation = Nothing
        Me.chkUsePayByLink.UseVisualStyleBackColor = False
        Me.chkUsePayByLink.Vmc = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(17, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 13)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "Van Delivery?"
        Me.Label2.TextAlign = Nothing
        '
        'lstVanDelivery
        '
        Me.lstVanDelivery.AllowCreate = False
        Me.lstVanDelivery.Amc = 21
        Me.lstVanDelivery.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstVanDelivery.Appearance.Options.UseFont = True
        Me.lstVanDelivery.CacheResults = False
        Me.lstVanDelivery.DefaultValue = Nothing
        Me.lstVanDelivery.Description = Nothing
        Me.lstVanDelivery.DmsDataControl = Nothing
        Me.lstVanDelivery.DmsRecordName = "PartsInvoice"
        Me.lstVanDelivery.IsCompany = False
        Me.lstVanDelivery.Location = New System.Drawing.Point(104, 28)
        Me.lstVanDelivery.LookupAmc = "1"
        Me.lstVanDelivery.LookupData = ""
        Me.lstVanDelivery.LookupFileName = "PROFILE.TABLES"
        Me.lstVanDelivery.LookupItemName = Nothing
        Me.lstVanDelivery.Name = "lstVanDelivery"
        Me.lstVanDelivery.Size = New System.Drawing.Size(162, 24)
        Me.lstVanDelivery.Svmc = 0
        Me.lstVanDelivery.TabIndex = 15
        Me.lstVanDelivery.Value = Nothing
        Me.lstVanDelivery.Vmc = 0
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 25
        Me.DmsCheckBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(334, 480)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Print Invoice"
        Me.DmsCheckBox1.RecordName = "PartsInvoice"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(105, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 16
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 6
        '
        'chkEmail
        '
        Me.chkEmail.Amc = 25
        Me.chkEmail.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkEmail.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.chkEmail.DmsDataControl = Nothing
        Me.chkEmail.enabled = True
        Me.chkEmail.FlatStyle = "Flat"
        Me.chkEmail.Location = New System.Drawing.Point(334, 504)
        Me.chkEmail.Name = "chkEmail"
        Me.chkEmail.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEmail.Properties.Appearance.Options.UseFont = True
        Me.chkEmail.Properties.Caption = "Email Invoice"
        Me.chkEmail.RecordName = "PartsInvoice"
        Me.chkEmail.Size = New System.Drawing.Size(105, 19)
        Me.chkEmail.Svmc = 0
        Me.chkEmail.TabIndex = 17
        Me.chkEmail.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkEmail.TextImageRelation = Nothing
        Me.chkEmail.UseVisualStyleBackColor = False
        Me.chkEmail.Vmc = 7
        '
        'btnDelivery
        '
        Me.btnDelivery.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDelivery.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelivery.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnDelivery.Appearance.Options.UseBackColor = True
        Me.btnDelivery.Appearance.Options.UseFont = True
        Me.btnDelivery.Appearance.Options.UseForeColor = True
        Me.btnDelivery.DefaultButton = False
        Me.btnDelivery.DmsDataControl = Nothing
        Me.btnDelivery.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelivery.Location = New System.Drawing.Point(296, 27)
        Me.btnDelivery.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnDelivery.Name = "btnDelivery"
        Me.btnDelivery.Size = New System.Drawing.Size(118, 24)
        Me.btnDelivery.TabIndex = 18
        Me.btnDelivery.Text = "Delivery Details"
        Me.btnDelivery.UseVisualStyleBackColor = False
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 61
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.DmsDataControl = Nothing
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = "Flat"
        Me.DmsCheckBox2.Location = New System.Drawing.Point(15, 57)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox2.Properties.Caption = "Order && Reserve Only"
        Me.DmsCheckBox2.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.RecordName = "PartsInvoice"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(139, 19)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 19
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = False
        Me.DmsCheckBox2.Vmc = 1
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupControl1.Appearance.Options.UseBackColor = True
        Me.GroupControl1.Controls.Add(Me.Label1)
        Me.GroupControl1.Controls.Add(Me.DmsCheckBox2)
        Me.GroupControl1.Controls.Add(Me.txtOrderNo)
        Me.GroupControl1.Location = New System.Drawing.Point(449, 170)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl1.Size = New System.Drawing.Size(309, 86)
        Me.GroupControl1.TabIndex = 20
        Me.GroupControl1.Text = "Order Details"
        '
        'GroupControl2
        '
        Me.GroupControl2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupControl2.Appearance.Options.UseBackColor = True
        Me.GroupControl2.Controls.Add(Me.Label2)
        Me.GroupControl2.Controls.Add(Me.lstVanDelivery)
        Me.GroupControl2.Controls.Add(Me.btnDelivery)
        Me.GroupControl2.Location = New System.Drawing.Point(9, 170)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl2.Size = New System.Drawing.Size(430, 86)
        Me.GroupControl2.TabIndex = 21
        Me.GroupControl2.Text = "Delivery Details"
        '
        'GroupControl3
        '
        Me.GroupControl3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupControl3.Appearance.Options.UseBackColor = True
        Me.GroupControl3.Controls.Add(Me.DmsTextBox1)
        Me.GroupControl3.Location = New System.Drawing.Point(449, 266)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl3.Size = New System.Drawing.Size(309, 190)
        Me.GroupControl3.TabIndex = 22
        Me.GroupControl3.Text = "General Notes"
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 62
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(10, 26)
        Me.DmsTextBox1.MultiLine = True
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "PartsInvoice"
        Me.DmsTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(289, 154)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 17
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'SidePanel1
        '
        Me.SidePanel1.Location = New System.Drawing.Point(226, 299)
        Me.SidePanel1.Name = "SidePanel1"
        Me.SidePanel1.Size = New System.Drawing.Size(8, 25)
        Me.SidePanel1.TabIndex = 23
        Me.SidePanel1.Text = "SidePanel1"
        '
        'DmsMultiPaymentMethod1
        '
        Me.DmsMultiPaymentMethod1.AllowDirectPosting = False
        Me.DmsMultiPaymentMethod1.Amc = 29
        Me.DmsMultiPaymentMethod1.DmsDataControl = Nothing
        Me.DmsMultiPaymentMethod1.InvoiceTotal = "0"
        Me.DmsMultiPaymentMethod1.Location = New System.Drawing.Point(9, 266)
        Me.DmsMultiPaymentMethod1.LoyaltyPointsAllocated = 0
        Me.DmsMultiPaymentMethod1.LoyaltyPointsAvailable = 0
        Me.DmsMultiPaymentMethod1.MaximumSize = New System.Drawing.Size(430, 190)
        Me.DmsMultiPaymentMethod1.MinimumSize = New System.Drawing.Size(430, 190)
        Me.DmsMultiPaymentMethod1.Name = "DmsMultiPaymentMethod1"
        Me.DmsMultiPaymentMethod1.PaymentType = 0
        Me.DmsMultiPaymentMethod1.RecordName = "PartsInvoice"
        Me.DmsMultiPaymentMethod1.Size = New System.Drawing.Size(430, 190)
        Me.DmsMultiPaymentMethod1.TabIndex = 24
        Me.DmsMultiPaymentMethod1.Vmc = 1
        '
        'frmConfirmCustomer
        '
        Me.AcceptButton = Me.btnConfirm
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(768, 538)
        Me.ControlBox = False
        Me.Controls.Add(Me.DmsMultiPaymentMethod1)
        Me.Controls.Add(Me.SidePanel1)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.chkEmail)
        Me.Controls.Add(Me.chkUsePayByLink)
        Me.Controls.Add(Me.DmsCheckBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnConfirm)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmConfirmCustomer.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmConfirmCustomer.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmConfirmCustomer"
        Me.Text = "Payment Method [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.btnConfirm, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox1, 0)
        Me.Controls.SetChildIndex(Me.chkUsePayByLink, 0)
        Me.Controls.SetChildIndex(Me.chkEmail, 0)
        Me.Controls.SetChildIndex(Me.GroupControl1, 0)
        Me.Controls.SetChildIndex(Me.GroupControl2, 0)
        Me.Controls.SetChildIndex(Me.GroupControl3, 0)
        Me.Controls.SetChildIndex(Me.SidePanel1, 0)
        Me.Controls.SetChildIndex(Me.DmsMultiPaymentMethod1, 0)
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.chkUsePayByLink.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SidePanel1 As DevExpress.XtraEditors.SidePanel
    Friend WithEvents DmsMultiPaymentMethod1 As DorleVo.DmsMultiPaymentMethod
#End Region
End Class
