<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPostReceipt
	Inherits TalvoTia.frmDmsBase

	'Form overrides dispose to clean up the component list.
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub

	Private components As System.ComponentModel.IContainer

	Friend WithEvents Label1 As DorleVo.DmsLabel
	Friend WithEvents Label2 As DorleVo.DmsLabel
	Friend WithEvents Label3 As DorleVo.DmsLabel
	Friend WithEvents Label4 As DorleVo.DmsLabel
	Friend WithEvents Label5 As DorleVo.DmsLabel
	Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
	Friend WithEvents Label6 As DorleVo.DmsLabel
	Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
	Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
	Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
	Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
	Friend WithEvents Label7 As DorleVo.DmsLabel
	Friend WithEvents btnPost As DorleVo.DmsButton
	Friend WithEvents btnCancel As DorleVo.DmsButton
	Friend WithEvents txtCreditCardType As DorleVo.DmsLookup
    Friend WithEvents txtReference As DorleVo.DmsTextBox
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents chkComission As System.Windows.Forms.CheckBox
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPostReceipt))
		Me.Label1 = New DorleVo.DmsLabel()
		Me.Label2 = New DorleVo.DmsLabel()
		Me.Label3 = New DorleVo.DmsLabel()
		Me.Label4 = New DorleVo.DmsLabel()
		Me.Label5 = New DorleVo.DmsLabel()
		Me.DmsTextBox1 = New DorleVo.DmsTextBox()
		Me.txtReference = New DorleVo.DmsTextBox()
		Me.Label6 = New DorleVo.DmsLabel()
		Me.DmsTextBox3 = New DorleVo.DmsTextBox()
		Me.DmsTextBox4 = New DorleVo.DmsTextBox()
		Me.DmsTextBox5 = New DorleVo.DmsTextBox()
		Me.DmsLookup1 = New DorleVo.DmsLookup()
		Me.Label7 = New DorleVo.DmsLabel()
		Me.txtCreditCardType = New DorleVo.DmsLookup()
		Me.btnPost = New DorleVo.DmsButton()
		Me.btnCancel = New DorleVo.DmsButton()
		Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
		Me.chkComission = New System.Windows.Forms.CheckBox()
		Me.isFinanceCheck = New System.Windows.Forms.CheckBox()
		CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
		'Label1
		'
		Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label1.ImageAlign = Nothing
		Me.Label1.Location = New System.Drawing.Point(16, 19)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(60, 13)
		Me.Label1.TabIndex = 1
		Me.Label1.Text = "Payee Name"
		Me.Label1.TextAlign = Nothing
		'
		'Label2
		'
		Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label2.ImageAlign = Nothing
		Me.Label2.Location = New System.Drawing.Point(16, 145)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(81, 13)
		Me.Label2.TabIndex = 2
		Me.Label2.Text = "Payment Method"
		Me.Label2.TextAlign = Nothing
		'
		'Label3
		'
		Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label3.ImageAlign = Nothing
		Me.Label3.Location = New System.Drawing.Point(16, 113)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(95, 13)
		Me.Label3.TabIndex = 3
		Me.Label3.Text = "Finance Commission"
		Me.Label3.TextAlign = Nothing
		'
		'Label4
		'
		Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label4.ImageAlign = Nothing
		Me.Label4.Location = New System.Drawing.Point(16, 81)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(82, 13)
		Me.Label4.TabIndex = 4
		Me.Label4.Text = "Payment Amount"
		Me.Label4.TextAlign = Nothing
		'
		'Label5
		'
		Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label5.ImageAlign = Nothing
		Me.Label5.Location = New System.Drawing.Point(16, 49)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(23, 13)
		Me.Label5.TabIndex = 5
		Me.Label5.Text = "Date"
		Me.Label5.TextAlign = Nothing
		'
		'DmsTextBox1
		'
		Me.DmsTextBox1.AIPrompt = ""
		Me.DmsTextBox1.Amc = 3
		Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsTextBox1.Appearance.Options.UseFont = True
		Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox1.DmsDataControl = Nothing
		Me.DmsTextBox1.HintText = ""
		Me.DmsTextBox1.IsModified = False
		Me.DmsTextBox1.IsSage = False
		Me.DmsTextBox1.Location = New System.Drawing.Point(128, 17)
		Me.DmsTextBox1.MultiLine = False
		Me.DmsTextBox1.MultiLineSeperator = "ü"
		Me.DmsTextBox1.Name = "DmsTextBox1"
		Me.DmsTextBox1.Password = False
		Me.DmsTextBox1.ReadOnly = False
		Me.DmsTextBox1.RecordName = "Data"
		Me.DmsTextBox1.SelectionStart = 0
		Me.DmsTextBox1.Size = New System.Drawing.Size(264, 24)
		Me.DmsTextBox1.Svmc = 0
		Me.DmsTextBox1.TabIndex = 1
		Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
		Me.DmsTextBox1.Vmc = 0
		Me.DmsTextBox1.WordWrap = False
		'
		'txtReference
		'
		Me.txtReference.AIPrompt = ""
		Me.txtReference.Amc = 4
		Me.txtReference.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtReference.Appearance.Options.UseFont = True
		Me.txtReference.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.txtReference.DmsDataControl = Nothing
		Me.txtReference.HintText = ""
		Me.txtReference.IsModified = False
		Me.txtReference.IsSage = False
		Me.txtReference.Location = New System.Drawing.Point(128, 208)
		Me.txtReference.MultiLine = False
		Me.txtReference.MultiLineSeperator = "ü"
		Me.txtReference.Name = "txtReference"
		Me.txtReference.Password = False
		Me.txtReference.ReadOnly = False
		Me.txtReference.RecordName = "Data"
		Me.txtReference.SelectionStart = 0
		Me.txtReference.Size = New System.Drawing.Size(155, 24)
		Me.txtReference.Svmc = 0
		Me.txtReference.TabIndex = 8
		Me.txtReference.Type = DorleVo.DmsTextBox.DataType.Text
		Me.txtReference.Vmc = 0
		Me.txtReference.WordWrap = False
		'
		'Label6
		'
		Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label6.ImageAlign = Nothing
		Me.Label6.Location = New System.Drawing.Point(16, 209)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(50, 13)
		Me.Label6.TabIndex = 7
		Me.Label6.Text = "Reference"
		Me.Label6.TextAlign = Nothing
		'
		'DmsTextBox3
		'
		Me.DmsTextBox3.AIPrompt = ""
		Me.DmsTextBox3.Amc = 9
		Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsTextBox3.Appearance.Options.UseFont = True
		Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox3.DmsDataControl = Nothing
		Me.DmsTextBox3.HintText = ""
		Me.DmsTextBox3.IsModified = False
		Me.DmsTextBox3.IsSage = False
		Me.DmsTextBox3.Location = New System.Drawing.Point(128, 47)
		Me.DmsTextBox3.MultiLine = False
		Me.DmsTextBox3.MultiLineSeperator = "ü"
		Me.DmsTextBox3.Name = "DmsTextBox3"
		Me.DmsTextBox3.Password = False
		Me.DmsTextBox3.ReadOnly = False
		Me.DmsTextBox3.RecordName = "Data"
		Me.DmsTextBox3.SelectionStart = 0
		Me.DmsTextBox3.Size = New System.Drawing.Size(109, 24)
		Me.DmsTextBox3.Svmc = 0
		Me.DmsTextBox3.TabIndex = 2
		Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Date
		Me.DmsTextBox3.Vmc = 0
		Me.DmsTextBox3.WordWrap = False
		'
		'DmsTextBox4
		'
		Me.DmsTextBox4.AIPrompt = ""
		Me.DmsTextBox4.Amc = 5
		Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsTextBox4.Appearance.Options.UseFont = True
		Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox4.DmsDataControl = Nothing
		Me.DmsTextBox4.HintText = ""
		Me.DmsTextBox4.IsModified = False
		Me.DmsTextBox4.IsSage = False
		Me.DmsTextBox4.Location = New System.Drawing.Point(128, 79)
		Me.DmsTextBox4.MultiLine = False
		Me.DmsTextBox4.MultiLineSeperator = "ü"
		Me.DmsTextBox4.Name = "DmsTextBox4"
		Me.DmsTextBox4.Password = False
		Me.DmsTextBox4.ReadOnly = False
		Me.DmsTextBox4.RecordName = "Data"
		Me.DmsTextBox4.SelectionStart = 0
		Me.DmsTextBox4.Size = New System.Drawing.Size(88, 24)
		Me.DmsTextBox4.Svmc = 0
		Me.DmsTextBox4.TabIndex = 3
		Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Numeric
		Me.DmsTextBox4.Vmc = 0
		Me.DmsTextBox4.WordWrap = False
		'
		'DmsTextBox5
		'
		Me.DmsTextBox5.AIPrompt = ""
		Me.DmsTextBox5.Amc = 6
		Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsTextBox5.Appearance.Options.UseFont = True
		Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
		Me.DmsTextBox5.DmsDataControl = Nothing
		Me.DmsTextBox5.HintText = ""
		Me.DmsTextBox5.IsModified = False
		Me.DmsTextBox5.IsSage = False
		Me.DmsTextBox5.Location = New System.Drawing.Point(128, 111)
		Me.DmsTextBox5.MultiLine = False
		Me.DmsTextBox5.MultiLineSeperator = "ü"
		Me.DmsTextBox5.Name = "DmsTextBox5"
		Me.DmsTextBox5.Password = False
		Me.DmsTextBox5.ReadOnly = False
		Me.DmsTextBox5.RecordName = "Data"
		Me.DmsTextBox5.SelectionStart = 0
		Me.DmsTextBox5.Size = New System.Drawing.Size(88, 24)
		Me.DmsTextBox5.Svmc = 0
		Me.DmsTextBox5.TabIndex = 4
		Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Numeric
		Me.DmsTextBox5.Vmc = 0
		Me.DmsTextBox5.WordWrap = False
		'
		'DmsLookup1
		'
		Me.DmsLookup1.AllowCreate = False
		Me.DmsLookup1.Amc = 7
		Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsLookup1.Appearance.Options.UseFont = True
		Me.DmsLookup1.CacheResults = False
		Me.DmsLookup1.DefaultValue = "1"
		Me.DmsLookup1.Description = New String() {"Credit Card", "Cash", "Cheque", "Direct to Bank"}
		Me.DmsLookup1.DmsDataControl = Nothing
		Me.DmsLookup1.DmsRecordName = "Data"
		Me.DmsLookup1.IsCompany = False
		Me.DmsLookup1.Location = New System.Drawing.Point(128, 143)
		Me.DmsLookup1.LookupAmc = "0"
		Me.DmsLookup1.LookupData = ""
		Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
		Me.DmsLookup1.LookupItemName = Nothing
		Me.DmsLookup1.Name = "DmsLookup1"
		Me.DmsLookup1.Size = New System.Drawing.Size(264, 24)
		Me.DmsLookup1.Svmc = 0
		Me.DmsLookup1.TabIndex = 6
		Me.DmsLookup1.Value = New String() {"1", "2", "3", "4"}
		Me.DmsLookup1.Vmc = 0
		'
		'Label7
		'
		Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label7.ImageAlign = Nothing
		Me.Label7.Location = New System.Drawing.Point(16, 177)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(82, 13)
		Me.Label7.TabIndex = 13
		Me.Label7.Text = "Credit Card Type"
		Me.Label7.TextAlign = Nothing
		'
		'txtCreditCardType
		'
		Me.txtCreditCardType.AllowCreate = False
		Me.txtCreditCardType.Amc = 8
		Me.txtCreditCardType.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.txtCreditCardType.Appearance.Options.UseFont = True
		Me.txtCreditCardType.CacheResults = True
		Me.txtCreditCardType.DefaultValue = "1"
		Me.txtCreditCardType.Description = Nothing
		Me.txtCreditCardType.DmsDataControl = Nothing
		Me.txtCreditCardType.DmsRecordName = "Data"
		Me.txtCreditCardType.Enabled = False
		Me.txtCreditCardType.IsCompany = False
		Me.txtCreditCardType.Location = New System.Drawing.Point(128, 175)
		Me.txtCreditCardType.LookupAmc = "1"
		Me.txtCreditCardType.LookupData = ""
		Me.txtCreditCardType.LookupFileName = "PARAMETERS"
		Me.txtCreditCardType.LookupItemName = "CREDIT.CARD.TYPES"
		Me.txtCreditCardType.Name = "txtCreditCardType"
		Me.txtCreditCardType.Size = New System.Drawing.Size(155, 24)
		Me.txtCreditCardType.Svmc = 0
		Me.txtCreditCardType.TabIndex = 7
		Me.txtCreditCardType.Value = Nothing
		Me.txtCreditCardType.Vmc = 0
		'
		'btnPost
		'
		Me.btnPost.Appearance.BackColor = System.Drawing.Color.Transparent
		Me.btnPost.Appearance.BorderColor = System.Drawing.Color.SeaGreen
		Me.btnPost.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnPost.Appearance.ForeColor = System.Drawing.Color.Black
		Me.btnPost.Appearance.Options.UseBackColor = True
		Me.btnPost.Appearance.Options.UseBorderColor = True
		Me.btnPost.Appearance.Options.UseFont = True
		Me.btnPost.Appearance.Options.UseForeColor = True
		Me.btnPost.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
		Me.btnPost.AppearanceHovered.ForeColor = System.Drawing.Color.White
		Me.btnPost.AppearanceHovered.Options.UseBackColor = True
		Me.btnPost.AppearanceHovered.Options.UseForeColor = True
		Me.btnPost.DefaultButton = True
		Me.btnPost.DmsDataControl = Nothing
		Me.btnPost.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnPost.Location = New System.Drawing.Point(368, 301)
		Me.btnPost.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
		Me.btnPost.Name = "btnPost"
		Me.btnPost.Size = New System.Drawing.Size(75, 23)
		Me.btnPost.TabIndex = 10
		Me.btnPost.Text = "Post"
		Me.btnPost.UseVisualStyleBackColor = False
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
		Me.btnCancel.Location = New System.Drawing.Point(457, 301)
		Me.btnCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
		Me.btnCancel.Name = "btnCancel"
		Me.btnCancel.Size = New System.Drawing.Size(75, 23)
		Me.btnCancel.TabIndex = 11
		Me.btnCancel.Text = "Cancel"
		Me.btnCancel.UseVisualStyleBackColor = False
		'
		'DmsCheckBox1
		'
		Me.DmsCheckBox1.Amc = 10
		Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
		Me.DmsCheckBox1.DmsDataControl = Nothing
		Me.DmsCheckBox1.enabled = True
		Me.DmsCheckBox1.FlatStyle = "Flat"
		Me.DmsCheckBox1.Location = New System.Drawing.Point(13, 238)
		Me.DmsCheckBox1.Name = "DmsCheckBox1"
		Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
		Me.DmsCheckBox1.Properties.Caption = "Printed Receipt?"
		Me.DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.DmsCheckBox1.RecordName = "Data"
		Me.DmsCheckBox1.Size = New System.Drawing.Size(129, 19)
		Me.DmsCheckBox1.Svmc = 0
		Me.DmsCheckBox1.TabIndex = 9
		Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.Default
		Me.DmsCheckBox1.TextImageRelation = Nothing
		Me.DmsCheckBox1.UseVisualStyleBackColor = False
		Me.DmsCheckBox1.Vmc = 0
		'
		'chkComission
		'
		Me.chkComission.Location = New System.Drawing.Point(248, 111)
		Me.chkComission.Name = "chkComission"
		Me.chkComission.Size = New System.Drawing.Size(136, 24)
		Me.chkComission.TabIndex = 5
		Me.chkComission.Text = "Commission Fully Paid?"
		'
		'isFinanceCheck
		'
		Me.isFinanceCheck.AutoSize = True
		Me.isFinanceCheck.Location = New System.Drawing.Point(248, 81)
		Me.isFinanceCheck.Name = "isFinanceCheck"
		Me.isFinanceCheck.Size = New System.Drawing.Size(108, 17)
		Me.isFinanceCheck.TabIndex = 14
		Me.isFinanceCheck.Text = "Finance Payment"
		Me.isFinanceCheck.UseVisualStyleBackColor = True
		'
		'frmPostReceipt
		'
		Me.AcceptButton = Me.btnPost
		Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
		Me.Appearance.Options.UseBackColor = True
		Me.Appearance.Options.UseFont = True
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.CancelButton = Me.btnCancel
		Me.ClientSize = New System.Drawing.Size(547, 335)
		Me.Controls.Add(Me.isFinanceCheck)
		Me.Controls.Add(Me.chkComission)
		Me.Controls.Add(Me.DmsCheckBox1)
		Me.Controls.Add(Me.btnCancel)
		Me.Controls.Add(Me.btnPost)
		Me.Controls.Add(Me.txtCreditCardType)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.DmsLookup1)
		Me.Controls.Add(Me.DmsTextBox5)
		Me.Controls.Add(Me.DmsTextBox4)
		Me.Controls.Add(Me.DmsTextBox3)
		Me.Controls.Add(Me.txtReference)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.DmsTextBox1)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label4)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.IconOptions.SvgImage = CType(resources.GetObject("frmPostReceipt.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
		Me.LookAndFeel.SkinName = "Office 2010 Blue"
		Me.LookAndFeel.UseDefaultLookAndFeel = False
		Me.Name = "frmPostReceipt"
		Me.Text = "Post Receipt [BR: 0 CO: ]"
		Me.Controls.SetChildIndex(Me.Label1, 0)
		Me.Controls.SetChildIndex(Me.Label2, 0)
		Me.Controls.SetChildIndex(Me.Label3, 0)
		Me.Controls.SetChildIndex(Me.Label4, 0)
		Me.Controls.SetChildIndex(Me.Label5, 0)
		Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
		Me.Controls.SetChildIndex(Me.Label6, 0)
		Me.Controls.SetChildIndex(Me.txtReference, 0)
		Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
		Me.Controls.SetChildIndex(Me.DmsTextBox4, 0)
		Me.Controls.SetChildIndex(Me.DmsTextBox5, 0)
		Me.Controls.SetChildIndex(Me.DmsLookup1, 0)
		Me.Controls.SetChildIndex(Me.Label7, 0)
		Me.Controls.SetChildIndex(Me.txtCreditCardType, 0)
		Me.Controls.SetChildIndex(Me.btnPost, 0)
		Me.Controls.SetChildIndex(Me.btnCancel, 0)
		Me.Controls.SetChildIndex(Me.DmsCheckBox1, 0)
		Me.Controls.SetChildIndex(Me.chkComission, 0)
		Me.Controls.SetChildIndex(Me.isFinanceCheck, 0)
		CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
    Friend WithEvents isFinanceCheck As CheckBox
End Class
