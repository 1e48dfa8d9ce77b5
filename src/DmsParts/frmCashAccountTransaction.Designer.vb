Partial Class frmCashAccountTransaction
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

  Friend WithEvents Label1 As DorleVo.DmsLabel
  Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
  Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
  Friend WithEvents Label2 As DorleVo.DmsLabel
  Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
  Friend WithEvents Label3 As DorleVo.DmsLabel
  Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
  Friend WithEvents Label4 As DorleVo.DmsLabel
  Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
  Friend WithEvents Label5 As DorleVo.DmsLabel
  Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
  Friend WithEvents Label6 As DorleVo.DmsLabel
  Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
  Friend WithEvents Label7 As DorleVo.DmsLabel
  Friend WithEvents btnCopyInvoice As DorleVo.DmsButton
  Friend WithEvents DmsPaymentMethod1 As DorleVo.DmsPaymentMethod
  Friend WithEvents btnPay As DorleVo.DmsButton
  Friend WithEvents btnCancel As DorleVo.DmsButton

  'NOTE: The following procedure is required by the Windows Form Designer
  'It can be modified using the Windows Form Designer.  
  'Do not modify it using the code editor.
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCashAccountTransaction))
    Me.Label1 = New DorleVo.DmsLabel()
    Me.DmsTextBox1 = New DorleVo.DmsTextBox()
    Me.DmsTextBox2 = New DorleVo.DmsTextBox()
    Me.Label2 = New DorleVo.DmsLabel()
    Me.DmsTextBox3 = New DorleVo.DmsTextBox()
    Me.Label3 = New DorleVo.DmsLabel()
    Me.DmsTextBox4 = New DorleVo.DmsTextBox()
    Me.Label4 = New DorleVo.DmsLabel()
    Me.DmsTextBox5 = New DorleVo.DmsTextBox()
    Me.Label5 = New DorleVo.DmsLabel()
    Me.DmsTextBox6 = New DorleVo.DmsTextBox()
    Me.Label6 = New DorleVo.DmsLabel()
    Me.DmsTextBox7 = New DorleVo.DmsTextBox()
    Me.Label7 = New DorleVo.DmsLabel()
    Me.btnCopyInvoice = New DorleVo.DmsButton()
    Me.DmsPaymentMethod1 = New DorleVo.DmsPaymentMethod()
    Me.btnPay = New DorleVo.DmsButton()
    Me.btnCancel = New DorleVo.DmsButton()
    Me.SuspendLayout()
    '
    'StatusBar1
    '
    Me.StatusBar1.Location = New System.Drawing.Point(24, 470)
    Me.StatusBar1.Size = New System.Drawing.Size(656, 24)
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
    Me.Label1.Location = New System.Drawing.Point(24, 16)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(55, 13)
    Me.Label1.TabIndex = 1
    Me.Label1.Text = "Account No"
    Me.Label1.TextAlign = Nothing
    '
    'DmsTextBox1
    '
    Me.DmsTextBox1.Amc = 1
    Me.DmsTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
    Me.DmsTextBox1.Enabled = False
    Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox1.IsSage = False
    Me.DmsTextBox1.Location = New System.Drawing.Point(128, 16)
    Me.DmsTextBox1.MultiLine = False
    Me.DmsTextBox1.MultiLineSeperator = "ü"
    Me.DmsTextBox1.Name = "DmsTextBox1"
    Me.DmsTextBox1.Password = False
    Me.DmsTextBox1.RecordName = "Details"
    Me.DmsTextBox1.SelectionStart = 0
    Me.DmsTextBox1.Size = New System.Drawing.Size(88, 24)
    Me.DmsTextBox1.Svmc = 0
    Me.DmsTextBox1.TabIndex = 1
    Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.String
    Me.DmsTextBox1.Vmc = 0
    '
    'DmsTextBox2
    '
    Me.DmsTextBox2.Amc = 2
    Me.DmsTextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
    Me.DmsTextBox2.Enabled = False
    Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox2.IsSage = False
    Me.DmsTextBox2.Location = New System.Drawing.Point(128, 48)
    Me.DmsTextBox2.MultiLine = False
    Me.DmsTextBox2.MultiLineSeperator = "ü"
    Me.DmsTextBox2.Name = "DmsTextBox2"
    Me.DmsTextBox2.Password = False
    Me.DmsTextBox2.RecordName = "Details"
    Me.DmsTextBox2.SelectionStart = 0
    Me.DmsTextBox2.Size = New System.Drawing.Size(88, 24)
    Me.DmsTextBox2.Svmc = 0
    Me.DmsTextBox2.TabIndex = 2
    Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.String
    Me.DmsTextBox2.Vmc = 0
    '
    'Label2
    '
    Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label2.ImageAlign = Nothing
    Me.Label2.Location = New System.Drawing.Point(24, 48)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(51, 13)
    Me.Label2.TabIndex = 3
    Me.Label2.Text = "Invoice No"
    Me.Label2.TextAlign = Nothing
    '
    'DmsTextBox3
    '
    Me.DmsTextBox3.Amc = 3
    Me.DmsTextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
    Me.DmsTextBox3.Enabled = False
    Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox3.IsSage = False
    Me.DmsTextBox3.Location = New System.Drawing.Point(128, 80)
    Me.DmsTextBox3.MultiLine = False
    Me.DmsTextBox3.MultiLineSeperator = "ü"
    Me.DmsTextBox3.Name = "DmsTextBox3"
    Me.DmsTextBox3.Password = False
    Me.DmsTextBox3.RecordName = "Details"
    Me.DmsTextBox3.SelectionStart = 0
    Me.DmsTextBox3.Size = New System.Drawing.Size(112, 24)
    Me.DmsTextBox3.Svmc = 0
    Me.DmsTextBox3.TabIndex = 3
    Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Text
    Me.DmsTextBox3.Vmc = 0
    '
    'Label3
    '
    Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label3.ImageAlign = Nothing
    Me.Label3.Location = New System.Drawing.Point(24, 80)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(23, 13)
    Me.Label3.TabIndex = 5
    Me.Label3.Text = "Date"
    Me.Label3.TextAlign = Nothing
    '
    'DmsTextBox4
    '
    Me.DmsTextBox4.Amc = 4
    Me.DmsTextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
    Me.DmsTextBox4.Enabled = False
    Me.DmsTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox4.IsSage = False
    Me.DmsTextBox4.Location = New System.Drawing.Point(128, 112)
    Me.DmsTextBox4.MultiLine = False
    Me.DmsTextBox4.MultiLineSeperator = "ü"
    Me.DmsTextBox4.Name = "DmsTextBox4"
    Me.DmsTextBox4.Password = False
    Me.DmsTextBox4.RecordName = "Details"
    Me.DmsTextBox4.SelectionStart = 0
    Me.DmsTextBox4.Size = New System.Drawing.Size(88, 24)
    Me.DmsTextBox4.Svmc = 0
    Me.DmsTextBox4.TabIndex = 4
    Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Currency
    Me.DmsTextBox4.Vmc = 0
    '
    'Label4
    '
    Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label4.ImageAlign = Nothing
    Me.Label4.Location = New System.Drawing.Point(24, 112)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(37, 13)
    Me.Label4.TabIndex = 7
    Me.Label4.Text = "Amount"
    Me.Label4.TextAlign = Nothing
    '
    'DmsTextBox5
    '
    Me.DmsTextBox5.Amc = 5
    Me.DmsTextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
    Me.DmsTextBox5.Enabled = False
    Me.DmsTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox5.IsSage = False
    Me.DmsTextBox5.Location = New System.Drawing.Point(128, 144)
    Me.DmsTextBox5.MultiLine = False
    Me.DmsTextBox5.MultiLineSeperator = "ü"
    Me.DmsTextBox5.Name = "DmsTextBox5"
    Me.DmsTextBox5.Password = False
    Me.DmsTextBox5.RecordName = "Details"
    Me.DmsTextBox5.SelectionStart = 0
    Me.DmsTextBox5.Size = New System.Drawing.Size(40, 24)
    Me.DmsTextBox5.Svmc = 0
    Me.DmsTextBox5.TabIndex = 5
    Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.String
    Me.DmsTextBox5.Vmc = 0
    '
    'Label5
    '
    Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label5.ImageAlign = Nothing
    Me.Label5.Location = New System.Drawing.Point(24, 144)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(33, 13)
    Me.Label5.TabIndex = 9
    Me.Label5.Text = "Branch"
    Me.Label5.TextAlign = Nothing
    '
    'DmsTextBox6
    '
    Me.DmsTextBox6.Amc = 6
    Me.DmsTextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
    Me.DmsTextBox6.Enabled = False
    Me.DmsTextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox6.IsSage = False
    Me.DmsTextBox6.Location = New System.Drawing.Point(128, 176)
    Me.DmsTextBox6.MultiLine = False
    Me.DmsTextBox6.MultiLineSeperator = "ü"
    Me.DmsTextBox6.Name = "DmsTextBox6"
    Me.DmsTextBox6.Password = False
    Me.DmsTextBox6.RecordName = "Details"
    Me.DmsTextBox6.SelectionStart = 0
    Me.DmsTextBox6.Size = New System.Drawing.Size(136, 24)
    Me.DmsTextBox6.Svmc = 0
    Me.DmsTextBox6.TabIndex = 6
    Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.String
    Me.DmsTextBox6.Vmc = 0
    '
    'Label6
    '
    Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label6.ImageAlign = Nothing
    Me.Label6.Location = New System.Drawing.Point(24, 176)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(57, 13)
    Me.Label6.TabIndex = 11
    Me.Label6.Text = "Department"
    Me.Label6.TextAlign = Nothing
    '
    'DmsTextBox7
    '
    Me.DmsTextBox7.Amc = 7
    Me.DmsTextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
    Me.DmsTextBox7.Enabled = False
    Me.DmsTextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsTextBox7.IsSage = False
    Me.DmsTextBox7.Location = New System.Drawing.Point(128, 208)
    Me.DmsTextBox7.MultiLine = False
    Me.DmsTextBox7.MultiLineSeperator = "ü"
    Me.DmsTextBox7.Name = "DmsTextBox7"
    Me.DmsTextBox7.Password = False
    Me.DmsTextBox7.RecordName = "Details"
    Me.DmsTextBox7.SelectionStart = 0
    Me.DmsTextBox7.Size = New System.Drawing.Size(88, 24)
    Me.DmsTextBox7.Svmc = 0
    Me.DmsTextBox7.TabIndex = 7
    Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.Currency
    Me.DmsTextBox7.Vmc = 0
    '
    'Label7
    '
    Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label7.ImageAlign = Nothing
    Me.Label7.Location = New System.Drawing.Point(24, 208)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(59, 13)
    Me.Label7.TabIndex = 13
    Me.Label7.Text = "Outstanding"
    Me.Label7.TextAlign = Nothing
    '
    'btnCopyInvoice
    '
    Me.btnCopyInvoice.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnCopyInvoice.Appearance.Options.UseFont = True
    Me.btnCopyInvoice.DefaultButton = False
    Me.btnCopyInvoice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnCopyInvoice.Location = New System.Drawing.Point(240, 48)
    Me.btnCopyInvoice.Name = "btnCopyInvoice"
    Me.btnCopyInvoice.Size = New System.Drawing.Size(75, 23)
    Me.btnCopyInvoice.TabIndex = 15
    Me.btnCopyInvoice.Text = "Copy"
    Me.btnCopyInvoice.UseVisualStyleBackColor = False
    '
    'DmsPaymentMethod1
    '
    Me.DmsPaymentMethod1.AllowDirectPosting = False
    Me.DmsPaymentMethod1.Amc = 8
    Me.DmsPaymentMethod1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.DmsPaymentMethod1.InvoiceTotal = "0"
    Me.DmsPaymentMethod1.Location = New System.Drawing.Point(12, 248)
    Me.DmsPaymentMethod1.LoyaltyPointsAllocated = 0
    Me.DmsPaymentMethod1.LoyaltyPointsAvailable = 0
    Me.DmsPaymentMethod1.Name = "DmsPaymentMethod1"
    Me.DmsPaymentMethod1.RecordName = "Details"
    Me.DmsPaymentMethod1.Size = New System.Drawing.Size(408, 201)
    Me.DmsPaymentMethod1.TabIndex = 8
    '
    'btnPay
    '
    Me.btnPay.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnPay.Appearance.Options.UseFont = True
    Me.btnPay.DefaultButton = True
    Me.btnPay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnPay.Location = New System.Drawing.Point(426, 426)
    Me.btnPay.Name = "btnPay"
    Me.btnPay.Size = New System.Drawing.Size(75, 23)
    Me.btnPay.TabIndex = 9
    Me.btnPay.Text = "Post Receipt"
    Me.btnPay.UseVisualStyleBackColor = False
    '
    'btnCancel
    '
    Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btnCancel.Appearance.Options.UseFont = True
    Me.btnCancel.DefaultButton = True
    Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnCancel.Location = New System.Drawing.Point(554, 426)
    Me.btnCancel.Name = "btnCancel"
    Me.btnCancel.Size = New System.Drawing.Size(75, 23)
    Me.btnCancel.TabIndex = 18
    Me.btnCancel.Text = "Cancel"
    Me.btnCancel.UseVisualStyleBackColor = False
    '
    'frmCashAccountTransaction
    '
    Me.AcceptButton = Me.btnPay
    Me.Appearance.Options.UseFont = True
    Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
    Me.CancelButton = Me.btnCancel
    Me.ClientSize = New System.Drawing.Size(656, 494)
    Me.Controls.Add(Me.btnCancel)
    Me.Controls.Add(Me.btnPay)
    Me.Controls.Add(Me.DmsPaymentMethod1)
    Me.Controls.Add(Me.btnCopyInvoice)
    Me.Controls.Add(Me.DmsTextBox7)
    Me.Controls.Add(Me.Label7)
    Me.Controls.Add(Me.DmsTextBox6)
    Me.Controls.Add(Me.Label6)
    Me.Controls.Add(Me.DmsTextBox5)
    Me.Controls.Add(Me.Label5)
    Me.Controls.Add(Me.DmsTextBox4)
    Me.Controls.Add(Me.Label4)
    Me.Controls.Add(Me.DmsTextBox3)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.DmsTextBox2)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.DmsTextBox1)
    Me.Controls.Add(Me.Label1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.Name = "frmCashAccountTransaction"
    Me.Text = "Cash Account Transaction"
    Me.Controls.SetChildIndex(Me.Label1, 0)
    Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
    Me.Controls.SetChildIndex(Me.StatusBar1, 0)
    Me.Controls.SetChildIndex(Me.Label2, 0)
    Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
    Me.Controls.SetChildIndex(Me.Label3, 0)
    Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
    Me.Controls.SetChildIndex(Me.Label4, 0)
    Me.Controls.SetChildIndex(Me.DmsTextBox4, 0)
    Me.Controls.SetChildIndex(Me.Label5, 0)
    Me.Controls.SetChildIndex(Me.DmsTextBox5, 0)
    Me.Controls.SetChildIndex(Me.Label6, 0)
    Me.Controls.SetChildIndex(Me.DmsTextBox6, 0)
    Me.Controls.SetChildIndex(Me.Label7, 0)
    Me.Controls.SetChildIndex(Me.DmsTextBox7, 0)
    Me.Controls.SetChildIndex(Me.btnCopyInvoice, 0)
    Me.Controls.SetChildIndex(Me.DmsPaymentMethod1, 0)
    Me.Controls.SetChildIndex(Me.btnPay, 0)
    Me.Controls.SetChildIndex(Me.btnCancel, 0)
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub

End Class
