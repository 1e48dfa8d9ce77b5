Partial Class frmAcceptJob
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DmsPaymentMethod1 As DorleVo.DmsPaymentMethod
    Friend WithEvents btnAccept As DorleVo.DmsButton
    Friend WithEvents DmsColRetAddress1 As DorleVo.DmsColRetAddress
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents DmsContactMethod1 As DmsContactMethod
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents GroupBox2 As DorleVo.DmsGroupControl
    Friend WithEvents GroupBox3 As DorleVo.DmsGroupControl
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents DmsContactMethod2 As DmsContactMethod
    Friend WithEvents GroupBox5 As DorleVo.DmsGroupControl
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents txtDesk As DorleVo.DmsLookup
    Friend WithEvents GroupBox6 As DorleVo.DmsGroupControl
    Friend WithEvents chkJobCardPrint As System.Windows.Forms.CheckBox
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents DmsLookup6 As DorleVo.DmsLookup
    Friend WithEvents chkPrintLoanCarForm As System.Windows.Forms.CheckBox
    Friend WithEvents GroupControl1 As DorleVo.DmsGroupControl
    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBox
    Friend WithEvents Timing As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtCourtesyReturnTime As DorleVo.DmsTextBox
    Friend WithEvents txtCourtesyBookedDate As DorleVo.DmsTextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtCourtesyBookedTime As DorleVo.DmsTextBox
    Friend WithEvents txtCourtesyReturnDate As DorleVo.DmsTextBox
    Friend WithEvents grpContact As DorleVo.DmsGroupControl
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAcceptJob))
        Me.DmsPaymentMethod1 = New DorleVo.DmsPaymentMethod()
        Me.btnAccept = New DorleVo.DmsButton()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.grpContact = New DorleVo.DmsGroupControl()
        Me.GroupBox2 = New DorleVo.DmsGroupControl()
        Me.GroupBox3 = New DorleVo.DmsGroupControl()
        Me.Timing = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtCourtesyReturnTime = New DorleVo.DmsTextBox()
        Me.txtCourtesyBookedDate = New DorleVo.DmsTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtCourtesyBookedTime = New DorleVo.DmsTextBox()
        Me.txtCourtesyReturnDate = New DorleVo.DmsTextBox()
        Me.chkPrintLoanCarForm = New System.Windows.Forms.CheckBox()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.GroupBox5 = New DorleVo.DmsGroupControl()
        Me.txtDesk = New DorleVo.DmsLookup()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.GroupBox6 = New DorleVo.DmsGroupControl()
        Me.chkJobCardPrint = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.DmsLookup6 = New DorleVo.DmsLookup()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.GroupControl1 = New DorleVo.DmsGroupControl()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.Timing.SuspendLayout()
        CType(Me.GroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.GroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'DmsPaymentMethod1
        '
        Me.DmsPaymentMethod1.AllowDirectPosting = False
        Me.DmsPaymentMethod1.Amc = 24
        Me.DmsPaymentMethod1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsPaymentMethod1.Appearance.Options.UseFont = True
        Me.DmsPaymentMethod1.DmsDataControl = Nothing
        Me.DmsPaymentMethod1.InvoiceTotal = "0"
        Me.DmsPaymentMethod1.Location = New System.Drawing.Point(513, 278)
        Me.DmsPaymentMethod1.LoyaltyPointsAllocated = 0
        Me.DmsPaymentMethod1.LoyaltyPointsAvailable = 0
        Me.DmsPaymentMethod1.MaximumSize = New System.Drawing.Size(430, 190)
        Me.DmsPaymentMethod1.MinimumSize = New System.Drawing.Size(430, 190)
        Me.DmsPaymentMethod1.Name = "DmsPaymentMethod1"
        Me.DmsPaymentMethod1.PaymentType = DorleVo.DmsPaymentMethod.PaymentTypes.Account
        Me.DmsPaymentMethod1.RecordName = "Jobcard"
        Me.DmsPaymentMethod1.Size = New System.Drawing.Size(430, 190)
        Me.DmsPaymentMethod1.TabIndex = 14
        '
        'btnAccept
        '
        Me.btnAccept.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAccept.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAccept.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnAccept.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAccept.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAccept.Appearance.Options.UseBackColor = True
        Me.btnAccept.Appearance.Options.UseBorderColor = True
        Me.btnAccept.Appearance.Options.UseFont = True
        Me.btnAccept.Appearance.Options.UseForeColor = True
        Me.btnAccept.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.btnAccept.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnAccept.AppearanceHovered.Options.UseBackColor = True
        Me.btnAccept.AppearanceHovered.Options.UseForeColor = True
        Me.btnAccept.DefaultButton = True
        Me.btnAccept.DmsDataControl = Nothing
        Me.btnAccept.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAccept.Location = New System.Drawing.Point(838, 598)
        Me.btnAccept.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(96, 40)
        Me.btnAccept.TabIndex = 15
        Me.btnAccept.Text = "Accept Job"
        Me.btnAccept.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(15, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Date Out"
        Me.Label1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(15, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(43, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Time Out"
        Me.Label2.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 18
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(120, 27)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "Jobcard"
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.DateOnly
        Me.DmsTextBox1.Vmc = 1
        Me.DmsTextBox1.WordWrap = False
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 19
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(120, 53)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "Jobcard"
        Me.DmsTextBox2.SelectionStart = CType(0, Object)
        Me.DmsTextBox2.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 2
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.TimeOnly
        Me.DmsTextBox2.Vmc = 1
        Me.DmsTextBox2.WordWrap = False
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 14
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(133, 56)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "Jobcard"
        Me.DmsTextBox4.SelectionStart = CType(0, Object)
        Me.DmsTextBox4.Size = New System.Drawing.Size(272, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 8
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox4.Vmc = 7
        Me.DmsTextBox4.WordWrap = False
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 14
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(133, 27)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "Jobcard"
        Me.DmsTextBox3.SelectionStart = CType(0, Object)
        Me.DmsTextBox3.Size = New System.Drawing.Size(272, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 7
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox3.Vmc = 8
        Me.DmsTextBox3.WordWrap = False
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(21, 57)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Licence No"
        Me.Label4.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(21, 27)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Drivers Name"
        Me.Label3.TextAlign = Nothing
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 15
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(12, 77)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Customer Waiting?"
        Me.DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.RecordName = "Jobcard"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(176, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 9
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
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
        Me.btnCancel.Location = New System.Drawing.Point(717, 598)
        Me.btnCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 40)
        Me.btnCancel.TabIndex = 10
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'grpContact
        '
        Me.grpContact.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.grpContact.Appearance.Options.UseBackColor = True
        Me.grpContact.Location = New System.Drawing.Point(9, 136)
        Me.grpContact.Name = "grpContact"
        Me.grpContact.Padding = New System.Windows.Forms.Padding(2)
        Me.grpContact.Size = New System.Drawing.Size(493, 249)
        Me.grpContact.TabIndex = 3
        Me.grpContact.Text = "Contact"
        '
        'GroupBox2
        '
        Me.GroupBox2.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox2.Appearance.Options.UseBackColor = True
        Me.GroupBox2.Controls.Add(Me.DmsCheckBox1)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox1)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox2)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 9)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(493, 114)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.Text = "Scheduling"
        '
        'GroupBox3
        '
        Me.GroupBox3.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox3.Appearance.Options.UseBackColor = True
        Me.GroupBox3.Controls.Add(Me.Timing)
        Me.GroupBox3.Controls.Add(Me.chkPrintLoanCarForm)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.DmsButton2)
        Me.GroupBox3.Controls.Add(Me.DmsButton1)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox7)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox6)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox4)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox3)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Location = New System.Drawing.Point(513, 9)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Size = New System.Drawing.Size(430, 263)
        Me.GroupBox3.TabIndex = 13
        Me.GroupBox3.Text = "Loan Car"
        '
        'Timing
        '
        Me.Timing.Controls.Add(Me.Label12)
        Me.Timing.Controls.Add(Me.txtCourtesyReturnTime)
        Me.Timing.Controls.Add(Me.txtCourtesyBookedDate)
        Me.Timing.Controls.Add(Me.Label13)
        Me.Timing.Controls.Add(Me.Label14)
        Me.Timing.Controls.Add(Me.Label35)
        Me.Timing.Controls.Add(Me.txtCourtesyBookedTime)
        Me.Timing.Controls.Add(Me.txtCourtesyReturnDate)
        Me.Timing.Location = New System.Drawing.Point(13, 178)
        Me.Timing.Name = "Timing"
        Me.Timing.Size = New System.Drawing.Size(408, 78)
        Me.Timing.TabIndex = 61
        Me.Timing.TabStop = False
        Me.Timing.Text = "Timing"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(40, 18)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(49, 21)
        Me.Label12.TabIndex = 53
        Me.Label12.Text = "Booked"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCourtesyReturnTime
        '
        Me.txtCourtesyReturnTime.AIPrompt = ""
        Me.txtCourtesyReturnTime.Amc = 14
        Me.txtCourtesyReturnTime.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCourtesyReturnTime.Appearance.Options.UseFont = True
        Me.txtCourtesyReturnTime.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCourtesyReturnTime.DmsDataControl = Nothing
        Me.txtCourtesyReturnTime.HintText = ""
        Me.txtCourtesyReturnTime.IsModified = False
        Me.txtCourtesyReturnTime.IsSage = False
        Me.txtCourtesyReturnTime.Location = New System.Drawing.Point(278, 47)
        Me.txtCourtesyReturnTime.MultiLine = False
        Me.txtCourtesyReturnTime.MultiLineSeperator = "ü"
        Me.txtCourtesyReturnTime.Name = "txtCourtesyReturnTime"
        Me.txtCourtesyReturnTime.Password = False
        Me.txtCourtesyReturnTime.ReadOnly = True
        Me.txtCourtesyReturnTime.RecordName = "JobCard"
        Me.txtCourtesyReturnTime.SelectionStart = CType(0, Object)
        Me.txtCourtesyReturnTime.Size = New System.Drawing.Size(91, 20)
        Me.txtCourtesyReturnTime.Svmc = 0
        Me.txtCourtesyReturnTime.TabIndex = 59
        Me.txtCourtesyReturnTime.Type = DorleVo.DmsTextBox.DataType.TimeOnly
        Me.txtCourtesyReturnTime.Vmc = 30
        Me.txtCourtesyReturnTime.WordWrap = False
        '
        'txtCourtesyBookedDate
        '
        Me.txtCourtesyBookedDate.AIPrompt = ""
        Me.txtCourtesyBookedDate.Amc = 14
        Me.txtCourtesyBookedDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCourtesyBookedDate.Appearance.Options.UseFont = True
        Me.txtCourtesyBookedDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCourtesyBookedDate.DmsDataControl = Nothing
        Me.txtCourtesyBookedDate.HintText = ""
        Me.txtCourtesyBookedDate.IsModified = False
        Me.txtCourtesyBookedDate.IsSage = False
        Me.txtCourtesyBookedDate.Location = New System.Drawing.Point(95, 20)
        Me.txtCourtesyBookedDate.MultiLine = False
        Me.txtCourtesyBookedDate.MultiLineSeperator = "ü"
        Me.txtCourtesyBookedDate.Name = "txtCourtesyBookedDate"
        Me.txtCourtesyBookedDate.Password = False
        Me.txtCourtesyBookedDate.ReadOnly = True
        Me.txtCourtesyBookedDate.RecordName = "JobCard"
        Me.txtCourtesyBookedDate.SelectionStart = CType(0, Object)
        Me.txtCourtesyBookedDate.Size = New System.Drawing.Size(91, 20)
        Me.txtCourtesyBookedDate.Svmc = 0
        Me.txtCourtesyBookedDate.TabIndex = 51
        Me.txtCourtesyBookedDate.Type = DorleVo.DmsTextBox.DataType.DateOnly
        Me.txtCourtesyBookedDate.Vmc = 27
        Me.txtCourtesyBookedDate.WordWrap = False
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(201, 47)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(71, 21)
        Me.Label13.TabIndex = 57
        Me.Label13.Text = "Time"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(40, 46)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(49, 21)
        Me.Label14.TabIndex = 52
        Me.Label14.Text = "Return"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(201, 19)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(71, 21)
        Me.Label35.TabIndex = 58
        Me.Label35.Text = "Time"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtCourtesyBookedTime
        '
        Me.txtCourtesyBookedTime.AIPrompt = ""
        Me.txtCourtesyBookedTime.Amc = 14
        Me.txtCourtesyBookedTime.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCourtesyBookedTime.Appearance.Options.UseFont = True
        Me.txtCourtesyBookedTime.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCourtesyBookedTime.DmsDataControl = Nothing
        Me.txtCourtesyBookedTime.HintText = ""
        Me.txtCourtesyBookedTime.IsModified = False
        Me.txtCourtesyBookedTime.IsSage = False
        Me.txtCourtesyBookedTime.Location = New System.Drawing.Point(278, 21)
        Me.txtCourtesyBookedTime.MultiLine = False
        Me.txtCourtesyBookedTime.MultiLineSeperator = "ü"
        Me.txtCourtesyBookedTime.Name = "txtCourtesyBookedTime"
        Me.txtCourtesyBookedTime.Password = False
        Me.txtCourtesyBookedTime.ReadOnly = True
        Me.txtCourtesyBookedTime.RecordName = "JobCard"
        Me.txtCourtesyBookedTime.SelectionStart = CType(0, Object)
        Me.txtCourtesyBookedTime.Size = New System.Drawing.Size(91, 20)
        Me.txtCourtesyBookedTime.Svmc = 0
        Me.txtCourtesyBookedTime.TabIndex = 56
        Me.txtCourtesyBookedTime.Type = DorleVo.DmsTextBox.DataType.TimeOnly
        Me.txtCourtesyBookedTime.Vmc = 28
        Me.txtCourtesyBookedTime.WordWrap = False
        '
        'txtCourtesyReturnDate
        '
        Me.txtCourtesyReturnDate.AIPrompt = ""
        Me.txtCourtesyReturnDate.Amc = 14
        Me.txtCourtesyReturnDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCourtesyReturnDate.Appearance.Options.UseFont = True
        Me.txtCourtesyReturnDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtCourtesyReturnDate.DmsDataControl = Nothing
        Me.txtCourtesyReturnDate.HintText = ""
        Me.txtCourtesyReturnDate.IsModified = False
        Me.txtCourtesyReturnDate.IsSage = False
        Me.txtCourtesyReturnDate.Location = New System.Drawing.Point(95, 46)
        Me.txtCourtesyReturnDate.MultiLine = False
        Me.txtCourtesyReturnDate.MultiLineSeperator = "ü"
        Me.txtCourtesyReturnDate.Name = "txtCourtesyReturnDate"
        Me.txtCourtesyReturnDate.Password = False
        Me.txtCourtesyReturnDate.ReadOnly = True
        Me.txtCourtesyReturnDate.RecordName = "JobCard"
        Me.txtCourtesyReturnDate.SelectionStart = CType(0, Object)
        Me.txtCourtesyReturnDate.Size = New System.Drawing.Size(91, 20)
        Me.txtCourtesyReturnDate.Svmc = 0
        Me.txtCourtesyReturnDate.TabIndex = 55
        Me.txtCourtesyReturnDate.Type = DorleVo.DmsTextBox.DataType.DateOnly
        Me.txtCourtesyReturnDate.Vmc = 29
        Me.txtCourtesyReturnDate.WordWrap = False
        '
        'chkPrintLoanCarForm
        '
        Me.chkPrintLoanCarForm.Location = New System.Drawing.Point(279, 113)
        Me.chkPrintLoanCarForm.Name = "chkPrintLoanCarForm"
        Me.chkPrintLoanCarForm.Size = New System.Drawing.Size(126, 24)
        Me.chkPrintLoanCarForm.TabIndex = 14
        Me.chkPrintLoanCarForm.Text = "Print Loan Car Form?"
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(21, 118)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(57, 13)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "Mileage Out"
        Me.Label8.TextAlign = Nothing
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(21, 87)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Loan Car"
        Me.Label7.TextAlign = Nothing
        '
        'DmsButton2
        '
        Me.DmsButton2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton2.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton2.Appearance.Options.UseBackColor = True
        Me.DmsButton2.Appearance.Options.UseFont = True
        Me.DmsButton2.Appearance.Options.UseForeColor = True
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.DmsDataControl = Nothing
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(133, 149)
        Me.DmsButton2.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(112, 23)
        Me.DmsButton2.TabIndex = 13
        Me.DmsButton2.Text = "Allocate New Car"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton1.Appearance.Options.UseBackColor = True
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.Appearance.Options.UseForeColor = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(293, 149)
        Me.DmsButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(112, 23)
        Me.DmsButton1.TabIndex = 8
        Me.DmsButton1.Text = "Remove Car"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.AIPrompt = ""
        Me.DmsTextBox7.Amc = 14
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.HintText = ""
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(133, 113)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.ReadOnly = False
        Me.DmsTextBox7.RecordName = "JobCard"
        Me.DmsTextBox7.SelectionStart = CType(0, Object)
        Me.DmsTextBox7.Size = New System.Drawing.Size(121, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 10
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox7.Vmc = 20
        Me.DmsTextBox7.WordWrap = False
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.AIPrompt = ""
        Me.DmsTextBox6.Amc = 1
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.Enabled = False
        Me.DmsTextBox6.HintText = ""
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(133, 84)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.ReadOnly = False
        Me.DmsTextBox6.RecordName = "LoanCar"
        Me.DmsTextBox6.SelectionStart = CType(0, Object)
        Me.DmsTextBox6.Size = New System.Drawing.Size(272, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 9
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox6.Vmc = 0
        Me.DmsTextBox6.WordWrap = False
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 78
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.HintText = ""
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(120, 32)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = False
        Me.DmsTextBox5.RecordName = "Jobcard"
        Me.DmsTextBox5.SelectionStart = CType(0, Object)
        Me.DmsTextBox5.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 1
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox5.Vmc = 0
        Me.DmsTextBox5.WordWrap = False
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(16, 32)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(39, 13)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Key Tag"
        Me.Label5.TextAlign = Nothing
        '
        'GroupBox5
        '
        Me.GroupBox5.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox5.Appearance.Options.UseBackColor = True
        Me.GroupBox5.Controls.Add(Me.txtDesk)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Location = New System.Drawing.Point(9, 477)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Size = New System.Drawing.Size(493, 76)
        Me.GroupBox5.TabIndex = 15
        Me.GroupBox5.Text = "Reception Desk Managed By"
        '
        'txtDesk
        '
        Me.txtDesk.AllowCreate = False
        Me.txtDesk.Amc = 151
        Me.txtDesk.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDesk.Appearance.Options.UseFont = True
        Me.txtDesk.CacheResults = True
        Me.txtDesk.DefaultValue = "1"
        Me.txtDesk.Description = Nothing
        Me.txtDesk.DmsDataControl = Nothing
        Me.txtDesk.DmsRecordName = "Jobcard"
        Me.txtDesk.IsCompany = False
        Me.txtDesk.Location = New System.Drawing.Point(79, 33)
        Me.txtDesk.LookupAmc = "1"
        Me.txtDesk.LookupData = ""
        Me.txtDesk.LookupFileName = "PROFILE.TABLES"
        Me.txtDesk.LookupItemName = "WORKSHOP.DESKS.1"
        Me.txtDesk.Name = "txtDesk"
        Me.txtDesk.Size = New System.Drawing.Size(248, 24)
        Me.txtDesk.Svmc = 0
        Me.txtDesk.TabIndex = 6
        Me.txtDesk.Value = Nothing
        Me.txtDesk.Vmc = 2
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(15, 37)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Desk"
        Me.Label6.TextAlign = Nothing
        '
        'GroupBox6
        '
        Me.GroupBox6.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox6.Appearance.Options.UseBackColor = True
        Me.GroupBox6.Controls.Add(Me.chkJobCardPrint)
        Me.GroupBox6.Location = New System.Drawing.Point(513, 474)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox6.Size = New System.Drawing.Size(430, 76)
        Me.GroupBox6.TabIndex = 16
        Me.GroupBox6.Text = "Job Card Print"
        '
        'chkJobCardPrint
        '
        Me.chkJobCardPrint.Checked = True
        Me.chkJobCardPrint.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkJobCardPrint.Location = New System.Drawing.Point(16, 32)
        Me.chkJobCardPrint.Name = "chkJobCardPrint"
        Me.chkJobCardPrint.Size = New System.Drawing.Size(216, 24)
        Me.chkJobCardPrint.TabIndex = 0
        Me.chkJobCardPrint.Text = "Print Job Card?"
        '
        'GroupBox1
        '
        Me.GroupBox1.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupBox1.Appearance.Options.UseBackColor = True
        Me.GroupBox1.Controls.Add(Me.DmsLookup6)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox10)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 391)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(493, 76)
        Me.GroupBox1.TabIndex = 17
        Me.GroupBox1.Text = "Mileage"
        '
        'DmsLookup6
        '
        Me.DmsLookup6.AllowCreate = False
        Me.DmsLookup6.Amc = 207
        Me.DmsLookup6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup6.Appearance.Options.UseFont = True
        Me.DmsLookup6.CacheResults = True
        Me.DmsLookup6.DefaultValue = ""
        Me.DmsLookup6.Description = Nothing
        Me.DmsLookup6.DmsDataControl = Nothing
        Me.DmsLookup6.DmsRecordName = "Jobcard"
        Me.DmsLookup6.Enabled = False
        Me.DmsLookup6.IsCompany = False
        Me.DmsLookup6.Location = New System.Drawing.Point(218, 33)
        Me.DmsLookup6.LookupAmc = "1"
        Me.DmsLookup6.LookupData = ""
        Me.DmsLookup6.LookupFileName = "DMS.TEXT"
        Me.DmsLookup6.LookupItemName = "MILEAGE.UNITS"
        Me.DmsLookup6.Name = "DmsLookup6"
        Me.DmsLookup6.Size = New System.Drawing.Size(109, 24)
        Me.DmsLookup6.Svmc = 0
        Me.DmsLookup6.TabIndex = 5
        Me.DmsLookup6.TabStop = False
        Me.DmsLookup6.Value = Nothing
        Me.DmsLookup6.Vmc = 0
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(15, 36)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(36, 13)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "Mileage"
        Me.Label11.TextAlign = Nothing
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.AIPrompt = ""
        Me.DmsTextBox10.Amc = 135
        Me.DmsTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.Appearance.Options.UseFont = True
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.HintText = ""
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(79, 33)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.ReadOnly = False
        Me.DmsTextBox10.RecordName = "Jobcard"
        Me.DmsTextBox10.SelectionStart = CType(0, Object)
        Me.DmsTextBox10.Size = New System.Drawing.Size(103, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 4
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox10.Vmc = 2
        Me.DmsTextBox10.WordWrap = False
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.GroupControl1.Appearance.Options.UseBackColor = True
        Me.GroupControl1.Controls.Add(Me.DmsCheckBox2)
        Me.GroupControl1.Location = New System.Drawing.Point(9, 559)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupControl1.Size = New System.Drawing.Size(493, 56)
        Me.GroupControl1.TabIndex = 18
        Me.GroupControl1.Text = "MyAutoCompanion"
        Me.GroupControl1.Visible = False
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 243
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox2.DmsDataControl = Nothing
        Me.DmsCheckBox2.enabled = False
        Me.DmsCheckBox2.FlatStyle = Nothing
        Me.DmsCheckBox2.Location = New System.Drawing.Point(12, 31)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox2.Properties.Caption = "Checked In Through App"
        Me.DmsCheckBox2.RecordName = "jobcard"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(153, 19)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 1
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = False
        Me.DmsCheckBox2.Vmc = 0
        '
        'frmAcceptJob
        '
        Me.AcceptButton = Me.btnAccept
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(955, 655)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.grpContact)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.DmsPaymentMethod1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmAcceptJob.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmAcceptJob.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmAcceptJob"
        Me.Text = "Accept Job [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.DmsPaymentMethod1, 0)
        Me.Controls.SetChildIndex(Me.btnAccept, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.grpContact, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.GroupBox3, 0)
        Me.Controls.SetChildIndex(Me.GroupBox5, 0)
        Me.Controls.SetChildIndex(Me.GroupBox6, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.GroupControl1, 0)
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Timing.ResumeLayout(False)
        CType(Me.GroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.GroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
