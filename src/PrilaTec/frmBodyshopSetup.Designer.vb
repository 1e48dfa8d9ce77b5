<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBodyshopSetup
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tbManagementCo As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents txtManagementCo As DorleVo.DmsLookup
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents txtManagementName As DorleVo.DmsTextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents txtManagementLoanCarCostType As DorleVo.DmsLookup
    Friend WithEvents txtManagementLoanCarChargeType As DorleVo.DmsLookup
    Friend WithEvents txtManagementLoanCarCharge As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents txtManagementReferralFee As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents txtManagementReferallFeeType As DorleVo.DmsLookup
    Friend WithEvents txtReferallFeePayment As DorleVo.DmsLookup
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents txtManagementSalesLedger As DorleVo.DmsAccountList
    Friend WithEvents txtManagementPlAccount As DorleVo.DmsAccountList
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents btnSave As DorleVo.DmsButton
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBodyshopSetup))
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tbManagementCo = New DevExpress.XtraTab.XtraTabPage()
        Me.btnSave = New DorleVo.DmsButton()
        Me.txtManagementPlAccount = New DorleVo.DmsAccountList()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.txtManagementSalesLedger = New DorleVo.DmsAccountList()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.txtReferallFeePayment = New DorleVo.DmsLookup()
        Me.txtManagementReferallFeeType = New DorleVo.DmsLookup()
        Me.txtManagementReferralFee = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.txtManagementLoanCarChargeType = New DorleVo.DmsLookup()
        Me.txtManagementLoanCarCharge = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.txtManagementLoanCarCostType = New DorleVo.DmsLookup()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.txtManagementName = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.txtManagementCo = New DorleVo.DmsLookup()
        Me.Label1 = New DorleVo.DmsLabel()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tbManagementCo.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 582)
        Me.StatusBar1.Size = New System.Drawing.Size(672, 24)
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
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(0, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tbManagementCo
        Me.TabControl1.Size = New System.Drawing.Size(664, 568)
        Me.TabControl1.TabIndex = 1
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tbManagementCo})
        '
        'tbManagementCo
        '
        Me.tbManagementCo.Controls.Add(Me.btnSave)
        Me.tbManagementCo.Controls.Add(Me.txtManagementPlAccount)
        Me.tbManagementCo.Controls.Add(Me.Label7)
        Me.tbManagementCo.Controls.Add(Me.txtManagementSalesLedger)
        Me.tbManagementCo.Controls.Add(Me.Label6)
        Me.tbManagementCo.Controls.Add(Me.txtReferallFeePayment)
        Me.tbManagementCo.Controls.Add(Me.txtManagementReferallFeeType)
        Me.tbManagementCo.Controls.Add(Me.txtManagementReferralFee)
        Me.tbManagementCo.Controls.Add(Me.Label5)
        Me.tbManagementCo.Controls.Add(Me.txtManagementLoanCarChargeType)
        Me.tbManagementCo.Controls.Add(Me.txtManagementLoanCarCharge)
        Me.tbManagementCo.Controls.Add(Me.Label4)
        Me.tbManagementCo.Controls.Add(Me.txtManagementLoanCarCostType)
        Me.tbManagementCo.Controls.Add(Me.DmsTextBox1)
        Me.tbManagementCo.Controls.Add(Me.Label3)
        Me.tbManagementCo.Controls.Add(Me.txtManagementName)
        Me.tbManagementCo.Controls.Add(Me.Label2)
        Me.tbManagementCo.Controls.Add(Me.txtManagementCo)
        Me.tbManagementCo.Controls.Add(Me.Label1)
        Me.tbManagementCo.Name = "tbManagementCo"
        Me.tbManagementCo.Size = New System.Drawing.Size(658, 540)
        Me.tbManagementCo.Text = "Management Companies"
        '
        'btnSave
        '
        Me.btnSave.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Appearance.Options.UseFont = True
        Me.btnSave.DefaultButton = False
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(515, 249)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 18
        Me.btnSave.Text = "Update"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'txtManagementPlAccount
        '
        Me.txtManagementPlAccount.AllCompanies = False
        Me.txtManagementPlAccount.Amc = 9
        Me.txtManagementPlAccount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtManagementPlAccount.Location = New System.Drawing.Point(134, 209)
        Me.txtManagementPlAccount.Name = "txtManagementPlAccount"
        Me.txtManagementPlAccount.RecordName = "Management"
        Me.txtManagementPlAccount.Size = New System.Drawing.Size(312, 24)
        Me.txtManagementPlAccount.Svmc = 1
        Me.txtManagementPlAccount.TabIndex = 11
        Me.txtManagementPlAccount.Type = DorleVo.DmsAccountList.AccountType.Profit_Loss
        Me.txtManagementPlAccount.Vmc = 1
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(14, 210)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(99, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Purchase Ledger A/c"
        Me.Label7.TextAlign = Nothing
        '
        'txtManagementSalesLedger
        '
        Me.txtManagementSalesLedger.AllCompanies = False
        Me.txtManagementSalesLedger.Amc = 10
        Me.txtManagementSalesLedger.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtManagementSalesLedger.Location = New System.Drawing.Point(134, 177)
        Me.txtManagementSalesLedger.Name = "txtManagementSalesLedger"
        Me.txtManagementSalesLedger.RecordName = "Management"
        Me.txtManagementSalesLedger.Size = New System.Drawing.Size(312, 24)
        Me.txtManagementSalesLedger.Svmc = 1
        Me.txtManagementSalesLedger.TabIndex = 10
        Me.txtManagementSalesLedger.Type = DorleVo.DmsAccountList.AccountType.Sales
        Me.txtManagementSalesLedger.Vmc = 1
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(14, 178)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(103, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Sales Ledger Account"
        Me.Label6.TextAlign = Nothing
        '
        'txtReferallFeePayment
        '
        Me.txtReferallFeePayment.AllowCreate = False
        Me.txtReferallFeePayment.Amc = 8
        Me.txtReferallFeePayment.DefaultValue = "1"
        Me.txtReferallFeePayment.Description = New String() {"Cost to Cyronia", "Credit Note to Sales Ledger"}
        Me.txtReferallFeePayment.DmsRecordName = "Management"
        Me.txtReferallFeePayment.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReferallFeePayment.Location = New System.Drawing.Point(374, 144)
        Me.txtReferallFeePayment.LookupAmc = "0"
        Me.txtReferallFeePayment.LookupFileName = "PROFILE.TABLES"
        Me.txtReferallFeePayment.LookupItemName = Nothing
        Me.txtReferallFeePayment.Name = "txtReferallFeePayment"
        Me.txtReferallFeePayment.Size = New System.Drawing.Size(216, 24)
        Me.txtReferallFeePayment.Svmc = 0
        Me.txtReferallFeePayment.TabIndex = 9
        Me.txtReferallFeePayment.Value = New String() {"1", "2"}
        Me.txtReferallFeePayment.Vmc = 1
        '
        'txtManagementReferallFeeType
        '
        Me.txtManagementReferallFeeType.AllowCreate = False
        Me.txtManagementReferallFeeType.Amc = 7
        Me.txtManagementReferallFeeType.DefaultValue = "1"
        Me.txtManagementReferallFeeType.Description = New String() {"% of Job Total", "Per Day", "Flat Rate"}
        Me.txtManagementReferallFeeType.DmsRecordName = "Management"
        Me.txtManagementReferallFeeType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtManagementReferallFeeType.Location = New System.Drawing.Point(238, 144)
        Me.txtManagementReferallFeeType.LookupAmc = "0"
        Me.txtManagementReferallFeeType.LookupFileName = "PROFILE.TABLES"
        Me.txtManagementReferallFeeType.LookupItemName = Nothing
        Me.txtManagementReferallFeeType.Name = "txtManagementReferallFeeType"
        Me.txtManagementReferallFeeType.Size = New System.Drawing.Size(120, 24)
        Me.txtManagementReferallFeeType.Svmc = 0
        Me.txtManagementReferallFeeType.TabIndex = 8
        Me.txtManagementReferallFeeType.Value = New String() {"1", "2", "3"}
        Me.txtManagementReferallFeeType.Vmc = 1
        '
        'txtManagementReferralFee
        '
        Me.txtManagementReferralFee.Amc = 6
        Me.txtManagementReferralFee.BackColor = System.Drawing.Color.Transparent
        Me.txtManagementReferralFee.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtManagementReferralFee.IsSage = False
        Me.txtManagementReferralFee.Location = New System.Drawing.Point(134, 144)
        Me.txtManagementReferralFee.MultiLine = False
        Me.txtManagementReferralFee.MultiLineSeperator = "ü"
        Me.txtManagementReferralFee.Name = "txtManagementReferralFee"
        Me.txtManagementReferralFee.Password = False
        Me.txtManagementReferralFee.RecordName = "Management"
        Me.txtManagementReferralFee.SelectionStart = 0
        Me.txtManagementReferralFee.Size = New System.Drawing.Size(80, 24)
        Me.txtManagementReferralFee.Svmc = 0
        Me.txtManagementReferralFee.TabIndex = 7
        Me.txtManagementReferralFee.Type = DorleVo.DmsTextBox.DataType.Amount
        Me.txtManagementReferralFee.Vmc = 1
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(14, 145)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Referral Fee"
        Me.Label5.TextAlign = Nothing
        '
        'txtManagementLoanCarChargeType
        '
        Me.txtManagementLoanCarChargeType.AllowCreate = False
        Me.txtManagementLoanCarChargeType.Amc = 5
        Me.txtManagementLoanCarChargeType.DefaultValue = "1"
        Me.txtManagementLoanCarChargeType.Description = New String() {"Per Day", "Per Hour Charged"}
        Me.txtManagementLoanCarChargeType.DmsRecordName = "Management"
        Me.txtManagementLoanCarChargeType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtManagementLoanCarChargeType.Location = New System.Drawing.Point(238, 112)
        Me.txtManagementLoanCarChargeType.LookupAmc = "0"
        Me.txtManagementLoanCarChargeType.LookupFileName = "PROFILE.TABLES"
        Me.txtManagementLoanCarChargeType.LookupItemName = Nothing
        Me.txtManagementLoanCarChargeType.Name = "txtManagementLoanCarChargeType"
        Me.txtManagementLoanCarChargeType.Size = New System.Drawing.Size(216, 24)
        Me.txtManagementLoanCarChargeType.Svmc = 0
        Me.txtManagementLoanCarChargeType.TabIndex = 6
        Me.txtManagementLoanCarChargeType.Value = New String() {"1", "2"}
        Me.txtManagementLoanCarChargeType.Vmc = 1
        '
        'txtManagementLoanCarCharge
        '
        Me.txtManagementLoanCarCharge.Amc = 4
        Me.txtManagementLoanCarCharge.BackColor = System.Drawing.Color.Transparent
        Me.txtManagementLoanCarCharge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtManagementLoanCarCharge.IsSage = False
        Me.txtManagementLoanCarCharge.Location = New System.Drawing.Point(134, 112)
        Me.txtManagementLoanCarCharge.MultiLine = False
        Me.txtManagementLoanCarCharge.MultiLineSeperator = "ü"
        Me.txtManagementLoanCarCharge.Name = "txtManagementLoanCarCharge"
        Me.txtManagementLoanCarCharge.Password = False
        Me.txtManagementLoanCarCharge.RecordName = "Management"
        Me.txtManagementLoanCarCharge.SelectionStart = 0
        Me.txtManagementLoanCarCharge.Size = New System.Drawing.Size(80, 24)
        Me.txtManagementLoanCarCharge.Svmc = 0
        Me.txtManagementLoanCarCharge.TabIndex = 5
        Me.txtManagementLoanCarCharge.Type = DorleVo.DmsTextBox.DataType.Amount
        Me.txtManagementLoanCarCharge.Vmc = 1
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(14, 113)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Loan Car Charge"
        Me.Label4.TextAlign = Nothing
        '
        'txtManagementLoanCarCostType
        '
        Me.txtManagementLoanCarCostType.AllowCreate = False
        Me.txtManagementLoanCarCostType.Amc = 3
        Me.txtManagementLoanCarCostType.DefaultValue = "1"
        Me.txtManagementLoanCarCostType.Description = New String() {"Per Day", "Per Hour Charged"}
        Me.txtManagementLoanCarCostType.DmsRecordName = "Management"
        Me.txtManagementLoanCarCostType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtManagementLoanCarCostType.Location = New System.Drawing.Point(238, 80)
        Me.txtManagementLoanCarCostType.LookupAmc = "0"
        Me.txtManagementLoanCarCostType.LookupFileName = "PROFILE.TABLES"
        Me.txtManagementLoanCarCostType.LookupItemName = Nothing
        Me.txtManagementLoanCarCostType.Name = "txtManagementLoanCarCostType"
        Me.txtManagementLoanCarCostType.Size = New System.Drawing.Size(216, 24)
        Me.txtManagementLoanCarCostType.Svmc = 0
        Me.txtManagementLoanCarCostType.TabIndex = 4
        Me.txtManagementLoanCarCostType.Value = New String() {"1", "2"}
        Me.txtManagementLoanCarCostType.Vmc = 1
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 2
        Me.DmsTextBox1.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(134, 80)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Management"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 3
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Amount
        Me.DmsTextBox1.Vmc = 1
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(14, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Loan Car Cost"
        Me.Label3.TextAlign = Nothing
        '
        'txtManagementName
        '
        Me.txtManagementName.Amc = 1
        Me.txtManagementName.BackColor = System.Drawing.Color.Transparent
        Me.txtManagementName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtManagementName.IsSage = False
        Me.txtManagementName.Location = New System.Drawing.Point(134, 48)
        Me.txtManagementName.MultiLine = False
        Me.txtManagementName.MultiLineSeperator = "ü"
        Me.txtManagementName.Name = "txtManagementName"
        Me.txtManagementName.Password = False
        Me.txtManagementName.RecordName = "Management"
        Me.txtManagementName.SelectionStart = 0
        Me.txtManagementName.Size = New System.Drawing.Size(312, 24)
        Me.txtManagementName.Svmc = 0
        Me.txtManagementName.TabIndex = 2
        Me.txtManagementName.Type = DorleVo.DmsTextBox.DataType.Text_String
        Me.txtManagementName.Vmc = 1
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(14, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Name"
        Me.Label2.TextAlign = Nothing
        '
        'txtManagementCo
        '
        Me.txtManagementCo.AllowCreate = True
        Me.txtManagementCo.Amc = 1
        Me.txtManagementCo.DefaultValue = ""
        Me.txtManagementCo.Description = Nothing
        Me.txtManagementCo.DmsRecordName = "CurrentManagementCo"
        Me.txtManagementCo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtManagementCo.Location = New System.Drawing.Point(134, 16)
        Me.txtManagementCo.LookupAmc = "1"
        Me.txtManagementCo.LookupFileName = "PARAMETERS"
        Me.txtManagementCo.LookupItemName = "BODYSHOP.MANAGEMENT.CO."
        Me.txtManagementCo.Name = "txtManagementCo"
        Me.txtManagementCo.Size = New System.Drawing.Size(304, 24)
        Me.txtManagementCo.Svmc = 0
        Me.txtManagementCo.TabIndex = 1
        Me.txtManagementCo.Value = Nothing
        Me.txtManagementCo.Vmc = 0
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(14, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(78, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Management Co"
        Me.Label1.TextAlign = Nothing
        '
        'frmBodyshopSetup
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(672, 606)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmBodyshopSetup"
        Me.Text = "Body Shop Setup"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tbManagementCo.ResumeLayout(False)
        Me.tbManagementCo.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
