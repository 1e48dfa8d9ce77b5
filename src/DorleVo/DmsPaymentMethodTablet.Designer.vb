<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class DmsPaymentMethodTablet
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.rdgPaymentMethod = New DevExpress.XtraEditors.RadioGroup()
        Me.lblLoyaltyDiscount = New DevExpress.XtraEditors.LabelControl()
        Me.lblLoyaltyPointsAwarded = New DevExpress.XtraEditors.LabelControl()
        Me.lblInvTotal = New DevExpress.XtraEditors.LabelControl()
        Me.lblAmountTendered = New DevExpress.XtraEditors.LabelControl()
        Me.lblChange = New DevExpress.XtraEditors.LabelControl()
        Me.btnLoyaltyPoints = New DevExpress.XtraEditors.SimpleButton()
        Me.txtLoyaltyDiscount = New DorleVo.DmsTextBoxTablet()
        Me.txtChange = New DorleVo.DmsTextBoxTablet()
        Me.txtAmountTendered = New DorleVo.DmsTextBoxTablet()
        Me.txtInvTotal = New DorleVo.DmsTextBoxTablet()
        Me.txtLoyaltyPointsAwareded = New DorleVo.DmsTextBoxTablet()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.rdgPaymentMethod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.rdgPaymentMethod)
        Me.PanelControl1.Location = New System.Drawing.Point(37, 8)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(527, 159)
        Me.PanelControl1.TabIndex = 2
        '
        'rdgPaymentMethod
        '
        Me.rdgPaymentMethod.Location = New System.Drawing.Point(26, 26)
        Me.rdgPaymentMethod.Name = "rdgPaymentMethod"
        Me.rdgPaymentMethod.Properties.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.25!)
        Me.rdgPaymentMethod.Properties.Appearance.Options.UseFont = True
        Me.rdgPaymentMethod.Properties.Columns = 2
        Me.rdgPaymentMethod.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Default
        Me.rdgPaymentMethod.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Credit Card"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Cash"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Cheque"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Direct Payment", False)})
        Me.rdgPaymentMethod.Size = New System.Drawing.Size(473, 96)
        Me.rdgPaymentMethod.TabIndex = 15
        '
        'lblLoyaltyDiscount
        '
        Me.lblLoyaltyDiscount.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.lblLoyaltyDiscount.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.lblLoyaltyDiscount.Appearance.Options.UseFont = True
        Me.lblLoyaltyDiscount.Appearance.Options.UseForeColor = True
        Me.lblLoyaltyDiscount.Location = New System.Drawing.Point(49, 283)
        Me.lblLoyaltyDiscount.Name = "lblLoyaltyDiscount"
        Me.lblLoyaltyDiscount.Size = New System.Drawing.Size(192, 31)
        Me.lblLoyaltyDiscount.TabIndex = 4
        Me.lblLoyaltyDiscount.Text = "Loyalty Redemption"
        '
        'lblLoyaltyPointsAwarded
        '
        Me.lblLoyaltyPointsAwarded.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.lblLoyaltyPointsAwarded.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.lblLoyaltyPointsAwarded.Appearance.Options.UseFont = True
        Me.lblLoyaltyPointsAwarded.Appearance.Options.UseForeColor = True
        Me.lblLoyaltyPointsAwarded.Location = New System.Drawing.Point(49, 235)
        Me.lblLoyaltyPointsAwarded.Name = "lblLoyaltyPointsAwarded"
        Me.lblLoyaltyPointsAwarded.Size = New System.Drawing.Size(132, 31)
        Me.lblLoyaltyPointsAwarded.TabIndex = 5
        Me.lblLoyaltyPointsAwarded.Text = "Loyalty Points"
        '
        'lblInvTotal
        '
        Me.lblInvTotal.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.lblInvTotal.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.lblInvTotal.Appearance.Options.UseFont = True
        Me.lblInvTotal.Appearance.Options.UseForeColor = True
        Me.lblInvTotal.Location = New System.Drawing.Point(49, 187)
        Me.lblInvTotal.Name = "lblInvTotal"
        Me.lblInvTotal.Size = New System.Drawing.Size(121, 31)
        Me.lblInvTotal.TabIndex = 6
        Me.lblInvTotal.Text = "Invoice Total"
        '
        'lblAmountTendered
        '
        Me.lblAmountTendered.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.lblAmountTendered.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.lblAmountTendered.Appearance.Options.UseFont = True
        Me.lblAmountTendered.Appearance.Options.UseForeColor = True
        Me.lblAmountTendered.Location = New System.Drawing.Point(49, 331)
        Me.lblAmountTendered.Name = "lblAmountTendered"
        Me.lblAmountTendered.Size = New System.Drawing.Size(140, 31)
        Me.lblAmountTendered.TabIndex = 7
        Me.lblAmountTendered.Text = "Amount Taken"
        '
        'lblChange
        '
        Me.lblChange.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.lblChange.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.lblChange.Appearance.Options.UseFont = True
        Me.lblChange.Appearance.Options.UseForeColor = True
        Me.lblChange.Location = New System.Drawing.Point(49, 379)
        Me.lblChange.Name = "lblChange"
        Me.lblChange.Size = New System.Drawing.Size(74, 31)
        Me.lblChange.TabIndex = 8
        Me.lblChange.Text = "Change"
        '
        'btnLoyaltyPoints
        '
        Me.btnLoyaltyPoints.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnLoyaltyPoints.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.btnLoyaltyPoints.Appearance.Options.UseFont = True
        Me.btnLoyaltyPoints.Appearance.Options.UseForeColor = True
        Me.btnLoyaltyPoints.Location = New System.Drawing.Point(424, 281)
        Me.btnLoyaltyPoints.Name = "btnLoyaltyPoints"
        Me.btnLoyaltyPoints.Size = New System.Drawing.Size(135, 41)
        Me.btnLoyaltyPoints.TabIndex = 14
        Me.btnLoyaltyPoints.Text = "Loyalty Card"
        '
        'txtLoyaltyDiscount
        '
        Me.txtLoyaltyDiscount.Amc = 4
        Me.txtLoyaltyDiscount.BackColor = System.Drawing.Color.Transparent
        Me.txtLoyaltyDiscount.DmsDataControl = Nothing
        Me.txtLoyaltyDiscount.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.txtLoyaltyDiscount.Location = New System.Drawing.Point(271, 281)
        Me.txtLoyaltyDiscount.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.txtLoyaltyDiscount.MaximumSize = New System.Drawing.Size(650, 38)
        Me.txtLoyaltyDiscount.Name = "txtLoyaltyDiscount"
        Me.txtLoyaltyDiscount.RecordName = "PaymentTmp"
        Me.txtLoyaltyDiscount.SelectionStart = 0
        Me.txtLoyaltyDiscount.Size = New System.Drawing.Size(117, 38)
        Me.txtLoyaltyDiscount.Svmc = 0
        Me.txtLoyaltyDiscount.TabIndex = 13
        Me.txtLoyaltyDiscount.Type = DorleVo.DmsTextBoxTablet.DataType.Currency
        Me.txtLoyaltyDiscount.Vmc = 0
        '
        'txtChange
        '
        Me.txtChange.Amc = 3
        Me.txtChange.BackColor = System.Drawing.Color.Transparent
        Me.txtChange.DmsDataControl = Nothing
        Me.txtChange.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.txtChange.Location = New System.Drawing.Point(271, 377)
        Me.txtChange.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.txtChange.MaximumSize = New System.Drawing.Size(650, 38)
        Me.txtChange.Name = "txtChange"
        Me.txtChange.RecordName = "PaymentTmp"
        Me.txtChange.SelectionStart = 0
        Me.txtChange.Size = New System.Drawing.Size(208, 38)
        Me.txtChange.Svmc = 0
        Me.txtChange.TabIndex = 12
        Me.txtChange.Type = DorleVo.DmsTextBoxTablet.DataType.Currency
        Me.txtChange.Vmc = 0
        '
        'txtAmountTendered
        '
        Me.txtAmountTendered.Amc = 2
        Me.txtAmountTendered.BackColor = System.Drawing.Color.Transparent
        Me.txtAmountTendered.DmsDataControl = Nothing
        Me.txtAmountTendered.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.txtAmountTendered.Location = New System.Drawing.Point(271, 329)
        Me.txtAmountTendered.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.txtAmountTendered.MaximumSize = New System.Drawing.Size(650, 38)
        Me.txtAmountTendered.Name = "txtAmountTendered"
        Me.txtAmountTendered.RecordName = "PaymentTmp"
        Me.txtAmountTendered.SelectionStart = 0
        Me.txtAmountTendered.Size = New System.Drawing.Size(208, 38)
        Me.txtAmountTendered.Svmc = 0
        Me.txtAmountTendered.TabIndex = 11
        Me.txtAmountTendered.Type = DorleVo.DmsTextBoxTablet.DataType.Currency
        Me.txtAmountTendered.Vmc = 0
        '
        'txtInvTotal
        '
        Me.txtInvTotal.Amc = 1
        Me.txtInvTotal.BackColor = System.Drawing.Color.Transparent
        Me.txtInvTotal.DmsDataControl = Nothing
        Me.txtInvTotal.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.txtInvTotal.Location = New System.Drawing.Point(271, 185)
        Me.txtInvTotal.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.txtInvTotal.MaximumSize = New System.Drawing.Size(650, 38)
        Me.txtInvTotal.Name = "txtInvTotal"
        Me.txtInvTotal.RecordName = "PaymentTmp"
        Me.txtInvTotal.SelectionStart = 0
        Me.txtInvTotal.Size = New System.Drawing.Size(208, 38)
        Me.txtInvTotal.Svmc = 0
        Me.txtInvTotal.TabIndex = 10
        Me.txtInvTotal.Type = DorleVo.DmsTextBoxTablet.DataType.Currency
        Me.txtInvTotal.Vmc = 0
        '
        'txtLoyaltyPointsAwareded
        '
        Me.txtLoyaltyPointsAwareded.Amc = 5
        Me.txtLoyaltyPointsAwareded.BackColor = System.Drawing.Color.Transparent
        Me.txtLoyaltyPointsAwareded.DmsDataControl = Nothing
        Me.txtLoyaltyPointsAwareded.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.txtLoyaltyPointsAwareded.Location = New System.Drawing.Point(271, 233)
        Me.txtLoyaltyPointsAwareded.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.txtLoyaltyPointsAwareded.MaximumSize = New System.Drawing.Size(650, 38)
        Me.txtLoyaltyPointsAwareded.Name = "txtLoyaltyPointsAwareded"
        Me.txtLoyaltyPointsAwareded.RecordName = "PaymentTmp"
        Me.txtLoyaltyPointsAwareded.SelectionStart = 0
        Me.txtLoyaltyPointsAwareded.Size = New System.Drawing.Size(208, 38)
        Me.txtLoyaltyPointsAwareded.Svmc = 0
        Me.txtLoyaltyPointsAwareded.TabIndex = 9
        Me.txtLoyaltyPointsAwareded.TabStop = False
        Me.txtLoyaltyPointsAwareded.Type = DorleVo.DmsTextBoxTablet.DataType.Numeric
        Me.txtLoyaltyPointsAwareded.Visible = False
        Me.txtLoyaltyPointsAwareded.Vmc = 0
        '
        'DmsPaymentMethodTablet
        '
        Me.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Appearance.Options.UseBackColor = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.btnLoyaltyPoints)
        Me.Controls.Add(Me.txtLoyaltyDiscount)
        Me.Controls.Add(Me.txtChange)
        Me.Controls.Add(Me.txtAmountTendered)
        Me.Controls.Add(Me.txtInvTotal)
        Me.Controls.Add(Me.txtLoyaltyPointsAwareded)
        Me.Controls.Add(Me.lblChange)
        Me.Controls.Add(Me.lblAmountTendered)
        Me.Controls.Add(Me.lblInvTotal)
        Me.Controls.Add(Me.lblLoyaltyPointsAwarded)
        Me.Controls.Add(Me.lblLoyaltyDiscount)
        Me.Controls.Add(Me.PanelControl1)
        Me.LookAndFeel.TouchScaleFactor = 1.0!
        Me.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.Name = "DmsPaymentMethodTablet"
        Me.Size = New System.Drawing.Size(597, 454)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.rdgPaymentMethod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblLoyaltyDiscount As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblLoyaltyPointsAwarded As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblInvTotal As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblAmountTendered As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblChange As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLoyaltyPointsAwareded As DmsTextBoxTablet
    Friend WithEvents txtInvTotal As DmsTextBoxTablet
    Friend WithEvents txtAmountTendered As DmsTextBoxTablet
    Friend WithEvents txtChange As DmsTextBoxTablet
    Friend WithEvents txtLoyaltyDiscount As DmsTextBoxTablet
    Friend WithEvents btnLoyaltyPoints As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents rdgPaymentMethod As DevExpress.XtraEditors.RadioGroup

End Class
