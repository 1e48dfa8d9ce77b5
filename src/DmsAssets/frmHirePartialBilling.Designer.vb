<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHirePartialBilling
	Inherits TalvoTia.frmDmsBase

	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub
	Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents btnInvoice As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
	Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents txtExtendTime As DorleVo.DmsTextBox
    Friend WithEvents txtExtendDate As DorleVo.DmsTextBox
    Friend WithEvents lblExtendTime As DorleVo.DmsLabel
    Friend WithEvents lblExtendDate As DorleVo.DmsLabel
    Friend WithEvents lblMileage As DorleVo.DmsLabel
	Friend WithEvents txtMiles As DorleVo.DmsTextBox
    Friend WithEvents lblFuel As DorleVo.DmsLabel
	Friend WithEvents txtFuel As DorleVo.DmsLookup

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmHirePartialBilling))
		Me.Label1 = New DorleVo.DmsLabel()
		Me.Label2 = New DorleVo.DmsLabel()
		Me.DmsTextBox1 = New DorleVo.DmsTextBox()
		Me.DmsTextBox2 = New DorleVo.DmsTextBox()
		Me.btnInvoice = New DorleVo.DmsButton()
		Me.btnCancel = New DorleVo.DmsButton()
		Me.txtExtendTime = New DorleVo.DmsTextBox()
		Me.txtExtendDate = New DorleVo.DmsTextBox()
		Me.lblExtendTime = New DorleVo.DmsLabel()
		Me.lblExtendDate = New DorleVo.DmsLabel()
		Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
		Me.lblMileage = New DorleVo.DmsLabel()
		Me.txtMiles = New DorleVo.DmsTextBox()
		Me.lblFuel = New DorleVo.DmsLabel()
		Me.txtFuel = New DorleVo.DmsLookup()
		Me.SuspendLayout()
		'
		'imgIcons
		'
		Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
		'
		'StatusBar1
		'
		Me.StatusBar1.Location = New System.Drawing.Point(24, 123)
		Me.StatusBar1.Name = "StatusBar1"
		Me.StatusBar1.Size = New System.Drawing.Size(562, 24)
		'
		'Label1
		'
		Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.Label1.Location = New System.Drawing.Point(8, 16)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(128, 23)
		Me.Label1.TabIndex = 1
		Me.Label1.Text = "Date to Invoice To :"
		'
		'Label2
		'
		Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.Label2.Location = New System.Drawing.Point(8, 48)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(128, 23)
		Me.Label2.TabIndex = 2
		Me.Label2.Text = "Time to Invoice To :"
		'
		'DmsTextBox1
		'
		Me.DmsTextBox1.Amc = 1
		Me.DmsTextBox1.Location = New System.Drawing.Point(136, 16)
		Me.DmsTextBox1.MultiLine = False
		Me.DmsTextBox1.MultiLineSeperator = "ü"
		Me.DmsTextBox1.Name = "DmsTextBox1"
		Me.DmsTextBox1.Password = False
		Me.DmsTextBox1.RecordName = "Billing"
		Me.DmsTextBox1.Size = New System.Drawing.Size(104, 24)
		Me.DmsTextBox1.Svmc = 0
		Me.DmsTextBox1.TabIndex = 3
		Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Date
		Me.DmsTextBox1.Vmc = 0
		'
		'DmsTextBox2
		'
		Me.DmsTextBox2.Amc = 2
		Me.DmsTextBox2.Location = New System.Drawing.Point(136, 48)
		Me.DmsTextBox2.MultiLine = False
		Me.DmsTextBox2.MultiLineSeperator = "ü"
		Me.DmsTextBox2.Name = "DmsTextBox2"
		Me.DmsTextBox2.Password = False
		Me.DmsTextBox2.RecordName = "Billing"
		Me.DmsTextBox2.Size = New System.Drawing.Size(104, 24)
		Me.DmsTextBox2.Svmc = 0
		Me.DmsTextBox2.TabIndex = 4
		Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Double
		Me.DmsTextBox2.Vmc = 0
		'
		'btnInvoice
		'
		Me.btnInvoice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnInvoice.BackColor = System.Drawing.Color.MediumBlue
		Me.btnInvoice.DefaultButton = False
		Me.btnInvoice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnInvoice.ForeColor = System.Drawing.Color.White
		Me.btnInvoice.Location = New System.Drawing.Point(482, 82)
		Me.btnInvoice.Name = "btnInvoice"
		Me.btnInvoice.TabIndex = 5
		Me.btnInvoice.Text = "Invoice"
		'
		'btnCancel
		'
		Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.btnCancel.BackColor = System.Drawing.Color.MediumBlue
		Me.btnCancel.DefaultButton = False
		Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnCancel.ForeColor = System.Drawing.Color.White
		Me.btnCancel.Location = New System.Drawing.Point(402, 82)
		Me.btnCancel.Name = "btnCancel"
		Me.btnCancel.TabIndex = 6
		Me.btnCancel.Text = "Cancel"
		'
		'txtExtendTime
		'
		Me.txtExtendTime.Amc = 4
		Me.txtExtendTime.Location = New System.Drawing.Point(448, 48)
		Me.txtExtendTime.MultiLine = False
		Me.txtExtendTime.MultiLineSeperator = "ü"
		Me.txtExtendTime.Name = "txtExtendTime"
		Me.txtExtendTime.Password = False
		Me.txtExtendTime.RecordName = "Billing"
		Me.txtExtendTime.Size = New System.Drawing.Size(104, 24)
		Me.txtExtendTime.Svmc = 0
		Me.txtExtendTime.TabIndex = 10
		Me.txtExtendTime.Type = DorleVo.DmsTextBox.DataType.Double
		Me.txtExtendTime.Vmc = 0
		'
		'txtExtendDate
		'
		Me.txtExtendDate.Amc = 3
		Me.txtExtendDate.Location = New System.Drawing.Point(448, 16)
		Me.txtExtendDate.MultiLine = False
		Me.txtExtendDate.MultiLineSeperator = "ü"
		Me.txtExtendDate.Name = "txtExtendDate"
		Me.txtExtendDate.Password = False
		Me.txtExtendDate.RecordName = "Billing"
		Me.txtExtendDate.Size = New System.Drawing.Size(104, 24)
		Me.txtExtendDate.Svmc = 0
		Me.txtExtendDate.TabIndex = 9
		Me.txtExtendDate.Type = DorleVo.DmsTextBox.DataType.Date
		Me.txtExtendDate.Vmc = 0
		'
		'lblExtendTime
		'
		Me.lblExtendTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.lblExtendTime.Location = New System.Drawing.Point(320, 48)
		Me.lblExtendTime.Name = "lblExtendTime"
		Me.lblExtendTime.Size = New System.Drawing.Size(128, 23)
		Me.lblExtendTime.TabIndex = 8
		Me.lblExtendTime.Text = "Extend Hire to (time)"
		'
		'lblExtendDate
		'
		Me.lblExtendDate.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.lblExtendDate.Location = New System.Drawing.Point(320, 16)
		Me.lblExtendDate.Name = "lblExtendDate"
		Me.lblExtendDate.Size = New System.Drawing.Size(128, 23)
		Me.lblExtendDate.TabIndex = 7
		Me.lblExtendDate.Text = "Extend Hire to (date)"
		'
		'DmsCheckBox1
		'
		Me.DmsCheckBox1.Amc = 5
		Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.[Far]
		Me.DmsCheckBox1.Cursor = System.Windows.Forms.Cursors.Default
		Me.DmsCheckBox1.enabled = True
		Me.DmsCheckBox1.ForeColor = System.Drawing.Color.Black
		Me.DmsCheckBox1.Location = New System.Drawing.Point(8, 80)
		Me.DmsCheckBox1.Name = "DmsCheckBox1"
		Me.DmsCheckBox1.RecordName = "Billing"
		Me.DmsCheckBox1.Size = New System.Drawing.Size(232, 24)
		Me.DmsCheckBox1.Svmc = 0
		Me.DmsCheckBox1.TabIndex = 11
		Me.DmsCheckBox1.Text = "Complete Hire ?"
		Me.DmsCheckBox1.Vmc = 0
		'
		'lblMileage
		'
		Me.lblMileage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.lblMileage.Location = New System.Drawing.Point(320, 16)
		Me.lblMileage.Name = "lblMileage"
		Me.lblMileage.Size = New System.Drawing.Size(128, 23)
		Me.lblMileage.TabIndex = 12
		Me.lblMileage.Text = "Return Mileage"
		Me.lblMileage.Visible = False
		'
		'txtMiles
		'
		Me.txtMiles.Amc = 6
		Me.txtMiles.Location = New System.Drawing.Point(448, 16)
		Me.txtMiles.MultiLine = False
		Me.txtMiles.MultiLineSeperator = "ü"
		Me.txtMiles.Name = "txtMiles"
		Me.txtMiles.Password = False
		Me.txtMiles.RecordName = "Billing"
		Me.txtMiles.Size = New System.Drawing.Size(96, 24)
		Me.txtMiles.Svmc = 0
		Me.txtMiles.TabIndex = 13
		Me.txtMiles.Type = DorleVo.DmsTextBox.DataType.Long_Integer
		Me.txtMiles.Visible = False
		Me.txtMiles.Vmc = 0
		'
		'lblFuel
		'
		Me.lblFuel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
		Me.lblFuel.Location = New System.Drawing.Point(320, 48)
		Me.lblFuel.Name = "lblFuel"
		Me.lblFuel.Size = New System.Drawing.Size(128, 23)
		Me.lblFuel.TabIndex = 14
		Me.lblFuel.Text = "Return Fuel"
		Me.lblFuel.Visible = False
		'
		'txtFuel
		'
		Me.txtFuel.AllowCreate = False
		Me.txtFuel.Amc = 7
		Me.txtFuel.DefaultValue = Nothing
		Me.txtFuel.Description = New String() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"}
		Me.txtFuel.DmsRecordName = "Billing"
		Me.txtFuel.Location = New System.Drawing.Point(448, 48)
		Me.txtFuel.LookupAmc = "0"
		Me.txtFuel.LookupFileName = "PROFILE.TABLES"
		Me.txtFuel.LookupItemName = Nothing
		Me.txtFuel.Name = "txtFuel"
		Me.txtFuel.Size = New System.Drawing.Size(88, 24)
		Me.txtFuel.Svmc = 0
		Me.txtFuel.TabIndex = 15
		Me.txtFuel.Value = New String() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"}
		Me.txtFuel.Visible = False
		Me.txtFuel.Vmc = 0
		'
		'frmHirePartialBilling
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(562, 147)
		Me.Controls.Add(Me.txtFuel)
		Me.Controls.Add(Me.lblFuel)
		Me.Controls.Add(Me.txtMiles)
		Me.Controls.Add(Me.lblMileage)
		Me.Controls.Add(Me.DmsCheckBox1)
		Me.Controls.Add(Me.txtExtendTime)
		Me.Controls.Add(Me.txtExtendDate)
		Me.Controls.Add(Me.lblExtendTime)
		Me.Controls.Add(Me.lblExtendDate)
		Me.Controls.Add(Me.btnCancel)
		Me.Controls.Add(Me.btnInvoice)
		Me.Controls.Add(Me.DmsTextBox2)
		Me.Controls.Add(Me.DmsTextBox1)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Name = "frmHirePartialBilling"
		Me.Text = "Hire Partial Billing"
		Me.Controls.SetChildIndex(Me.Label1, 0)
		Me.Controls.SetChildIndex(Me.StatusBar1, 0)
		Me.Controls.SetChildIndex(Me.Label2, 0)
		Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
		Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
		Me.Controls.SetChildIndex(Me.btnInvoice, 0)
		Me.Controls.SetChildIndex(Me.btnCancel, 0)
		Me.Controls.SetChildIndex(Me.lblExtendDate, 0)
		Me.Controls.SetChildIndex(Me.lblExtendTime, 0)
		Me.Controls.SetChildIndex(Me.txtExtendDate, 0)
		Me.Controls.SetChildIndex(Me.txtExtendTime, 0)
		Me.Controls.SetChildIndex(Me.DmsCheckBox1, 0)
		Me.Controls.SetChildIndex(Me.lblMileage, 0)
		Me.Controls.SetChildIndex(Me.txtMiles, 0)
		Me.Controls.SetChildIndex(Me.lblFuel, 0)
		Me.Controls.SetChildIndex(Me.txtFuel, 0)
		Me.ResumeLayout(False)

	End Sub
End Class
