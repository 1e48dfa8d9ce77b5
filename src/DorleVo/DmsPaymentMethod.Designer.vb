<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DmsPaymentMethod
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpPaymentMethod = New DorleVo.DmsGroupControl()
        Me.btnLoyaltyPoints = New DorleVo.DmsButton()
        Me.cbCreditCardType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblCardType = New DevExpress.XtraEditors.LabelControl()
        Me.txtLoyaltyPointsAwareded = New DorleVo.DmsTextBox()
        Me.lblLoyaltyPointsAwarded = New DevExpress.XtraEditors.LabelControl()
        Me.txtLoyaltyDiscount = New DorleVo.DmsTextBox()
        Me.lblLoyaltyDiscount = New DevExpress.XtraEditors.LabelControl()
        Me.txtChange = New DorleVo.DmsTextBox()
        Me.lblChange = New DevExpress.XtraEditors.LabelControl()
        Me.txtAmountTendered = New DorleVo.DmsTextBox()
        Me.txtInvTotal = New DorleVo.DmsTextBox()
        Me.lblAmountTendered = New DevExpress.XtraEditors.LabelControl()
        Me.lblInvTotal = New DevExpress.XtraEditors.LabelControl()
        Me.rdgPaymentMethod = New DevExpress.XtraEditors.RadioGroup()
        CType(Me.grpPaymentMethod, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPaymentMethod.SuspendLayout()
        CType(Me.cbCreditCardType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rdgPaymentMethod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpPaymentMethod
        '
        Me.grpPaymentMethod.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.grpPaymentMethod.Appearance.Options.UseBackColor = True
        Me.grpPaymentMethod.Controls.Add(Me.btnLoyaltyPoints)
        Me.grpPaymentMethod.Controls.Add(Me.cbCreditCardType)
        Me.grpPaymentMethod.Controls.Add(Me.lblCardType)
        Me.grpPaymentMethod.Controls.Add(Me.txtLoyaltyPointsAwareded)
        Me.grpPaymentMethod.Controls.Add(Me.lblLoyaltyPointsAwarded)
        Me.grpPaymentMethod.Controls.Add(Me.txtLoyaltyDiscount)
        Me.grpPaymentMethod.Controls.Add(Me.lblLoyaltyDiscount)
        Me.grpPaymentMethod.Controls.Add(Me.txtChange)
        Me.grpPaymentMethod.Controls.Add(Me.lblChange)
        Me.grpPaymentMethod.Controls.Add(Me.txtAmountTendered)
        Me.grpPaymentMethod.Controls.Add(Me.txtInvTotal)
        Me.grpPaymentMethod.Controls.Add(Me.lblAmountTendered)
        Me.grpPaymentMethod.Controls.Add(Me.lblInvTotal)
        Me.grpPaymentMethod.Controls.Add(Me.rdgPaymentMethod)
        Me.grpPaymentMethod.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpPaymentMethod.Location = New System.Drawing.Point(0, 0)
        Me.grpPaymentMethod.Name = "grpPaymentMethod"
        Me.grpPaymentMethod.Padding = New System.Windows.Forms.Padding(2)
        Me.grpPaymentMethod.Size = New System.Drawing.Size(430, 190)
        Me.grpPaymentMethod.TabIndex = 0
        Me.grpPaymentMethod.Text = "Payment Method"
        '
        'btnLoyaltyPoints
        '
        Me.btnLoyaltyPoints.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnLoyaltyPoints.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoyaltyPoints.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnLoyaltyPoints.Appearance.Options.UseBackColor = True
        Me.btnLoyaltyPoints.Appearance.Options.UseFont = True
        Me.btnLoyaltyPoints.Appearance.Options.UseForeColor = True
        Me.btnLoyaltyPoints.DefaultButton = False
        Me.btnLoyaltyPoints.DmsDataControl = Nothing
        Me.btnLoyaltyPoints.Enabled = False
        Me.btnLoyaltyPoints.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnLoyaltyPoints.Location = New System.Drawing.Point(248, 156)
        Me.btnLoyaltyPoints.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnLoyaltyPoints.Name = "btnLoyaltyPoints"
        Me.btnLoyaltyPoints.Size = New System.Drawing.Size(161, 23)
        Me.btnLoyaltyPoints.TabIndex = 29
        Me.btnLoyaltyPoints.Text = "Loyalty Card"
        Me.btnLoyaltyPoints.UseVisualStyleBackColor = False
        Me.btnLoyaltyPoints.Visible = False
        '
        'cbCreditCardType
        '
        Me.cbCreditCardType.Location = New System.Drawing.Point(108, 72)
        Me.cbCreditCardType.Name = "cbCreditCardType"
        Me.cbCreditCardType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbCreditCardType.Size = New System.Drawing.Size(112, 20)
        Me.cbCreditCardType.TabIndex = 28
        Me.cbCreditCardType.Visible = False
        '
        'lblCardType
        '
        Me.lblCardType.Location = New System.Drawing.Point(19, 75)
        Me.lblCardType.Name = "lblCardType"
        Me.lblCardType.Size = New System.Drawing.Size(50, 13)
        Me.lblCardType.TabIndex = 26
        Me.lblCardType.Text = "Card Type"
        Me.lblCardType.Visible = False
        '
        'txtLoyaltyPointsAwareded
        '
        Me.txtLoyaltyPointsAwareded.AIPrompt = ""
        Me.txtLoyaltyPointsAwareded.Amc = 5
        Me.txtLoyaltyPointsAwareded.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLoyaltyPointsAwareded.Appearance.Options.UseFont = True
        Me.txtLoyaltyPointsAwareded.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtLoyaltyPointsAwareded.DmsDataControl = Nothing
        Me.txtLoyaltyPointsAwareded.Enabled = False
        Me.txtLoyaltyPointsAwareded.HintText = ""
        Me.txtLoyaltyPointsAwareded.IsModified = False
        Me.txtLoyaltyPointsAwareded.IsSage = False
        Me.txtLoyaltyPointsAwareded.Location = New System.Drawing.Point(353, 96)
        Me.txtLoyaltyPointsAwareded.MultiLine = False
        Me.txtLoyaltyPointsAwareded.MultiLineSeperator = "ü"
        Me.txtLoyaltyPointsAwareded.Name = "txtLoyaltyPointsAwareded"
        Me.txtLoyaltyPointsAwareded.Padding = New System.Windows.Forms.Padding(1)
        Me.txtLoyaltyPointsAwareded.Password = False
        Me.txtLoyaltyPointsAwareded.ReadOnly = False
        Me.txtLoyaltyPointsAwareded.RecordName = "PaymentTmp"
        Me.txtLoyaltyPointsAwareded.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtLoyaltyPointsAwareded.SelectionStart = 0
        Me.txtLoyaltyPointsAwareded.Size = New System.Drawing.Size(56, 24)
        Me.txtLoyaltyPointsAwareded.Svmc = 0
        Me.txtLoyaltyPointsAwareded.TabIndex = 25
        Me.txtLoyaltyPointsAwareded.TabStop = False
        Me.txtLoyaltyPointsAwareded.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.txtLoyaltyPointsAwareded.Visible = False
        Me.txtLoyaltyPointsAwareded.Vmc = 0
        Me.txtLoyaltyPointsAwareded.WordWrap = False
        '
        'lblLoyaltyPointsAwarded
        '
        Me.lblLoyaltyPointsAwarded.Location = New System.Drawing.Point(248, 103)
        Me.lblLoyaltyPointsAwarded.Name = "lblLoyaltyPointsAwarded"
        Me.lblLoyaltyPointsAwarded.Size = New System.Drawing.Size(67, 13)
        Me.lblLoyaltyPointsAwarded.TabIndex = 24
        Me.lblLoyaltyPointsAwarded.Text = "Loyalty Points"
        Me.lblLoyaltyPointsAwarded.Visible = False
        '
        'txtLoyaltyDiscount
        '
        Me.txtLoyaltyDiscount.AIPrompt = ""
        Me.txtLoyaltyDiscount.Amc = 4
        Me.txtLoyaltyDiscount.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLoyaltyDiscount.Appearance.Options.UseFont = True
        Me.txtLoyaltyDiscount.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtLoyaltyDiscount.DmsDataControl = Nothing
        Me.txtLoyaltyDiscount.HintText = ""
        Me.txtLoyaltyDiscount.IsModified = False
        Me.txtLoyaltyDiscount.IsSage = False
        Me.txtLoyaltyDiscount.Location = New System.Drawing.Point(353, 123)
        Me.txtLoyaltyDiscount.MultiLine = False
        Me.txtLoyaltyDiscount.MultiLineSeperator = "ü"
        Me.txtLoyaltyDiscount.Name = "txtLoyaltyDiscount"
        Me.txtLoyaltyDiscount.Padding = New System.Windows.Forms.Padding(1)
        Me.txtLoyaltyDiscount.Password = False
        Me.txtLoyaltyDiscount.ReadOnly = False
        Me.txtLoyaltyDiscount.RecordName = "PaymentTmp"
        Me.txtLoyaltyDiscount.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtLoyaltyDiscount.SelectionStart = 0
        Me.txtLoyaltyDiscount.Size = New System.Drawing.Size(56, 24)
        Me.txtLoyaltyDiscount.Svmc = 0
        Me.txtLoyaltyDiscount.TabIndex = 23
        Me.txtLoyaltyDiscount.TabStop = False
        Me.txtLoyaltyDiscount.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.txtLoyaltyDiscount.Visible = False
        Me.txtLoyaltyDiscount.Vmc = 0
        Me.txtLoyaltyDiscount.WordWrap = False
        '
        'lblLoyaltyDiscount
        '
        Me.lblLoyaltyDiscount.Location = New System.Drawing.Point(248, 129)
        Me.lblLoyaltyDiscount.Name = "lblLoyaltyDiscount"
        Me.lblLoyaltyDiscount.Size = New System.Drawing.Size(95, 13)
        Me.lblLoyaltyDiscount.TabIndex = 22
        Me.lblLoyaltyDiscount.Text = "Loyalty Redemption"
        Me.lblLoyaltyDiscount.Visible = False
        '
        'txtChange
        '
        Me.txtChange.AIPrompt = ""
        Me.txtChange.Amc = 3
        Me.txtChange.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtChange.Appearance.Options.UseFont = True
        Me.txtChange.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtChange.DmsDataControl = Nothing
        Me.txtChange.Enabled = False
        Me.txtChange.HintText = ""
        Me.txtChange.IsModified = False
        Me.txtChange.IsSage = False
        Me.txtChange.Location = New System.Drawing.Point(108, 150)
        Me.txtChange.MultiLine = False
        Me.txtChange.MultiLineSeperator = "ü"
        Me.txtChange.Name = "txtChange"
        Me.txtChange.Padding = New System.Windows.Forms.Padding(1)
        Me.txtChange.Password = False
        Me.txtChange.ReadOnly = False
        Me.txtChange.RecordName = "PaymentTmp"
        Me.txtChange.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtChange.SelectionStart = 0
        Me.txtChange.Size = New System.Drawing.Size(112, 24)
        Me.txtChange.Svmc = 0
        Me.txtChange.TabIndex = 21
        Me.txtChange.TabStop = False
        Me.txtChange.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.txtChange.Visible = False
        Me.txtChange.Vmc = 0
        Me.txtChange.WordWrap = False
        '
        'lblChange
        '
        Me.lblChange.Location = New System.Drawing.Point(19, 154)
        Me.lblChange.Name = "lblChange"
        Me.lblChange.Size = New System.Drawing.Size(37, 13)
        Me.lblChange.TabIndex = 20
        Me.lblChange.Text = "Change"
        Me.lblChange.Visible = False
        '
        'txtAmountTendered
        '
        Me.txtAmountTendered.AIPrompt = ""
        Me.txtAmountTendered.Amc = 2
        Me.txtAmountTendered.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmountTendered.Appearance.Options.UseFont = True
        Me.txtAmountTendered.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtAmountTendered.DmsDataControl = Nothing
        Me.txtAmountTendered.HintText = ""
        Me.txtAmountTendered.IsModified = False
        Me.txtAmountTendered.IsSage = False
        Me.txtAmountTendered.Location = New System.Drawing.Point(108, 123)
        Me.txtAmountTendered.MultiLine = False
        Me.txtAmountTendered.MultiLineSeperator = "ü"
        Me.txtAmountTendered.Name = "txtAmountTendered"
        Me.txtAmountTendered.Padding = New System.Windows.Forms.Padding(1)
        Me.txtAmountTendered.Password = False
        Me.txtAmountTendered.ReadOnly = False
        Me.txtAmountTendered.RecordName = "PaymentTmp"
        Me.txtAmountTendered.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtAmountTendered.SelectionStart = 0
        Me.txtAmountTendered.Size = New System.Drawing.Size(112, 24)
        Me.txtAmountTendered.Svmc = 0
        Me.txtAmountTendered.TabIndex = 19
        Me.txtAmountTendered.TabStop = False
        Me.txtAmountTendered.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.txtAmountTendered.Visible = False
        Me.txtAmountTendered.Vmc = 0
        Me.txtAmountTendered.WordWrap = False
        '
        'txtInvTotal
        '
        Me.txtInvTotal.AIPrompt = ""
        Me.txtInvTotal.Amc = 1
        Me.txtInvTotal.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvTotal.Appearance.Options.UseFont = True
        Me.txtInvTotal.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtInvTotal.DmsDataControl = Nothing
        Me.txtInvTotal.HintText = ""
        Me.txtInvTotal.IsModified = False
        Me.txtInvTotal.IsSage = False
        Me.txtInvTotal.Location = New System.Drawing.Point(108, 96)
        Me.txtInvTotal.MultiLine = False
        Me.txtInvTotal.MultiLineSeperator = "ü"
        Me.txtInvTotal.Name = "txtInvTotal"
        Me.txtInvTotal.Padding = New System.Windows.Forms.Padding(1)
        Me.txtInvTotal.Password = False
        Me.txtInvTotal.ReadOnly = False
        Me.txtInvTotal.RecordName = "PaymentTmp"
        Me.txtInvTotal.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtInvTotal.SelectionStart = 0
        Me.txtInvTotal.Size = New System.Drawing.Size(112, 24)
        Me.txtInvTotal.Svmc = 0
        Me.txtInvTotal.TabIndex = 18
        Me.txtInvTotal.TabStop = False
        Me.txtInvTotal.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.txtInvTotal.Visible = False
        Me.txtInvTotal.Vmc = 0
        Me.txtInvTotal.WordWrap = False
        '
        'lblAmountTendered
        '
        Me.lblAmountTendered.Location = New System.Drawing.Point(19, 128)
        Me.lblAmountTendered.Name = "lblAmountTendered"
        Me.lblAmountTendered.Size = New System.Drawing.Size(69, 13)
        Me.lblAmountTendered.TabIndex = 17
        Me.lblAmountTendered.Text = "Amount Taken"
        Me.lblAmountTendered.Visible = False
        '
        'lblInvTotal
        '
        Me.lblInvTotal.Location = New System.Drawing.Point(19, 101)
        Me.lblInvTotal.Name = "lblInvTotal"
        Me.lblInvTotal.Size = New System.Drawing.Size(59, 13)
        Me.lblInvTotal.TabIndex = 16
        Me.lblInvTotal.Text = "Amount Due"
        Me.lblInvTotal.Visible = False
        '
        'rdgPaymentMethod
        '
        Me.rdgPaymentMethod.Location = New System.Drawing.Point(5, 25)
        Me.rdgPaymentMethod.Name = "rdgPaymentMethod"
        Me.rdgPaymentMethod.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.rdgPaymentMethod.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Credit Card"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Cash"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Cheque"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Direct Payment", False)})
        Me.rdgPaymentMethod.Size = New System.Drawing.Size(420, 35)
        Me.rdgPaymentMethod.TabIndex = 0
        '
        'DmsPaymentMethod
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grpPaymentMethod)
        Me.MaximumSize = New System.Drawing.Size(430, 190)
        Me.MinimumSize = New System.Drawing.Size(430, 190)
        Me.Name = "DmsPaymentMethod"
        Me.Size = New System.Drawing.Size(430, 190)
        CType(Me.grpPaymentMethod, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPaymentMethod.ResumeLayout(False)
        Me.grpPaymentMethod.PerformLayout()
        CType(Me.cbCreditCardType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rdgPaymentMethod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents grpPaymentMethod As DorleVo.DmsGroupControl
    Friend WithEvents rdgPaymentMethod As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents lblCardType As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLoyaltyPointsAwareded As DorleVo.DmsTextBox
    Friend WithEvents lblLoyaltyPointsAwarded As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLoyaltyDiscount As DorleVo.DmsTextBox
    Friend WithEvents lblLoyaltyDiscount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtChange As DorleVo.DmsTextBox
    Friend WithEvents lblChange As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAmountTendered As DmsTextBox
    Friend WithEvents txtInvTotal As DmsTextBox
    Friend WithEvents lblAmountTendered As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInvTotal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbCreditCardType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnLoyaltyPoints As DmsButton
End Class
