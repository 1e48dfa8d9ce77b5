<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHireExtraMaintenance
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents btnClose As DorleVo.DmsButton
    Friend WithEvents txtPerDay As DorleVo.DmsCheckBox
    Friend WithEvents txtDescription As DorleVo.DmsTextBox
    Friend WithEvents txtCharge As DorleVo.DmsTextBox
    Friend WithEvents txtAllowDiscount As DorleVo.DmsCheckBox
    Friend WithEvents txtRateCode As DorleVo.DmsLookup
    Friend WithEvents txtVatRate As DorleVo.DmsLookup

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHireExtraMaintenance))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.txtPerDay = New DorleVo.DmsCheckBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.txtDescription = New DorleVo.DmsTextBox()
        Me.txtCharge = New DorleVo.DmsTextBox()
        Me.txtAllowDiscount = New DorleVo.DmsCheckBox()
        Me.txtRateCode = New DorleVo.DmsLookup()
        Me.txtVatRate = New DorleVo.DmsLookup()
        Me.btnClose = New DorleVo.DmsButton()
        CType(Me.txtPerDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAllowDiscount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 257)
        Me.StatusBar1.Size = New System.Drawing.Size(576, 24)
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
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(24, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Description"
        Me.Label1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(24, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Charge"
        Me.Label2.TextAlign = Nothing
        '
        'txtPerDay
        '
        Me.txtPerDay.Amc = 3
        Me.txtPerDay.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.txtPerDay.enabled = True
        Me.txtPerDay.FlatStyle = Nothing
        Me.txtPerDay.Location = New System.Drawing.Point(24, 88)
        Me.txtPerDay.Name = "txtPerDay"
        Me.txtPerDay.Properties.Caption = "Charge Per Day?"
        Me.txtPerDay.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtPerDay.RecordName = "Extra"
        Me.txtPerDay.Size = New System.Drawing.Size(136, 19)
        Me.txtPerDay.Svmc = 0
        Me.txtPerDay.TabIndex = 4
        Me.txtPerDay.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.txtPerDay.TextImageRelation = Nothing
        Me.txtPerDay.UseVisualStyleBackColor = False
        Me.txtPerDay.Vmc = 1
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(24, 160)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Rate Code"
        Me.Label4.TextAlign = Nothing
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(24, 192)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(42, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Vat Rate"
        Me.Label5.TextAlign = Nothing
        '
        'txtDescription
        '
        Me.txtDescription.Amc = 1
        Me.txtDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescription.IsSage = False
        Me.txtDescription.Location = New System.Drawing.Point(144, 24)
        Me.txtDescription.MultiLine = False
        Me.txtDescription.MultiLineSeperator = "ü"
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Password = False
        Me.txtDescription.RecordName = "Extra"
        Me.txtDescription.SelectionStart = CType(0, Object)
        Me.txtDescription.Size = New System.Drawing.Size(312, 24)
        Me.txtDescription.Svmc = 0
        Me.txtDescription.TabIndex = 7
        Me.txtDescription.Type = DorleVo.DmsTextBox.DataType.Free
        Me.txtDescription.Vmc = 1
        '
        'txtCharge
        '
        Me.txtCharge.Amc = 2
        Me.txtCharge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCharge.IsSage = False
        Me.txtCharge.Location = New System.Drawing.Point(144, 56)
        Me.txtCharge.MultiLine = False
        Me.txtCharge.MultiLineSeperator = "ü"
        Me.txtCharge.Name = "txtCharge"
        Me.txtCharge.Password = False
        Me.txtCharge.RecordName = "Extra"
        Me.txtCharge.SelectionStart = CType(0, Object)
        Me.txtCharge.Size = New System.Drawing.Size(96, 24)
        Me.txtCharge.Svmc = 0
        Me.txtCharge.TabIndex = 8
        Me.txtCharge.Type = DorleVo.DmsTextBox.DataType.Value
        Me.txtCharge.Vmc = 1
        '
        'txtAllowDiscount
        '
        Me.txtAllowDiscount.Amc = 4
        Me.txtAllowDiscount.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.txtAllowDiscount.enabled = True
        Me.txtAllowDiscount.FlatStyle = Nothing
        Me.txtAllowDiscount.Location = New System.Drawing.Point(24, 120)
        Me.txtAllowDiscount.Name = "txtAllowDiscount"
        Me.txtAllowDiscount.Properties.Caption = "Allow Discount"
        Me.txtAllowDiscount.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAllowDiscount.RecordName = "Extra"
        Me.txtAllowDiscount.Size = New System.Drawing.Size(136, 19)
        Me.txtAllowDiscount.Svmc = 0
        Me.txtAllowDiscount.TabIndex = 9
        Me.txtAllowDiscount.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.txtAllowDiscount.TextImageRelation = Nothing
        Me.txtAllowDiscount.UseVisualStyleBackColor = False
        Me.txtAllowDiscount.Vmc = 1
        '
        'txtRateCode
        '
        Me.txtRateCode.AllowCreate = True
        Me.txtRateCode.Amc = 5
        Me.txtRateCode.DefaultValue = "1"
        Me.txtRateCode.Description = Nothing
        Me.txtRateCode.DmsRecordName = "Extra"
        Me.txtRateCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRateCode.Location = New System.Drawing.Point(144, 160)
        Me.txtRateCode.LookupAmc = "1"
        Me.txtRateCode.LookupFileName = "PROFILE.TABLES"
        Me.txtRateCode.LookupItemName = "HIRE.EXTRA.TYPES"
        Me.txtRateCode.Name = "txtRateCode"
        Me.txtRateCode.Size = New System.Drawing.Size(192, 24)
        Me.txtRateCode.Svmc = 0
        Me.txtRateCode.TabIndex = 10
        Me.txtRateCode.Value = Nothing
        Me.txtRateCode.Vmc = 0
        '
        'txtVatRate
        '
        Me.txtVatRate.AllowCreate = False
        Me.txtVatRate.Amc = 6
        Me.txtVatRate.DefaultValue = "1"
        Me.txtVatRate.Description = Nothing
        Me.txtVatRate.DmsRecordName = "Extra"
        Me.txtVatRate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVatRate.Location = New System.Drawing.Point(144, 192)
        Me.txtVatRate.LookupAmc = "1"
        Me.txtVatRate.LookupFileName = "PARAMETERS"
        Me.txtVatRate.LookupItemName = "VAT.RATES"
        Me.txtVatRate.IsCompany = True
        Me.txtVatRate.Name = "txtVatRate"
        Me.txtVatRate.Size = New System.Drawing.Size(192, 24)
        Me.txtVatRate.Svmc = 0
        Me.txtVatRate.TabIndex = 11
        Me.txtVatRate.Value = Nothing
        Me.txtVatRate.Vmc = 0
        '
        'btnClose
        '
        Me.btnClose.DefaultButton = False
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(488, 224)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 12
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'frmHireExtraMaintenance
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(576, 281)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.txtVatRate)
        Me.Controls.Add(Me.txtRateCode)
        Me.Controls.Add(Me.txtAllowDiscount)
        Me.Controls.Add(Me.txtCharge)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtPerDay)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmHireExtraMaintenance"
        Me.Text = "Extra Maintenance"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.txtPerDay, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.txtDescription, 0)
        Me.Controls.SetChildIndex(Me.txtCharge, 0)
        Me.Controls.SetChildIndex(Me.txtAllowDiscount, 0)
        Me.Controls.SetChildIndex(Me.txtRateCode, 0)
        Me.Controls.SetChildIndex(Me.txtVatRate, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        CType(Me.txtPerDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAllowDiscount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
