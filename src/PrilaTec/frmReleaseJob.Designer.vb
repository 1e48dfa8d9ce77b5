Imports DorleVo

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmReleaseJob
    Inherits TalvoTia.frmDmsBase

    ' ReSharper disable once InconsistentNaming
    Friend WithEvents btnUpdateMot As DorleVo.DmsButton

    ' ReSharper disable once InconsistentNaming
    Friend WithEvents KlarnaLabel As DmsLabel
    ' ReSharper disable once InconsistentNaming
    Friend WithEvents DmsLabel2 As DmsLabel
    ' ReSharper disable once InconsistentNaming
    Friend WithEvents DmsLabel1 As DmsLabel
    ' ReSharper disable once InconsistentNaming
    Friend WithEvents DmsTextBox12 As DmsTextBox
    ' ReSharper disable once InconsistentNaming
    Friend WithEvents DmsTextBox11 As DmsTextBox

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

    Friend WithEvents GroupBox2 As DorleVo.DmsGroupControl
    Friend WithEvents btnViewMileageLog As DorleVo.DmsButton
    Friend WithEvents DmsCheckBox1 As DmsCheckBox
    Friend WithEvents DmsTextBox2 As DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents DmsPaymentMethod1 As DorleVo.DmsPaymentMethod
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsItemList1 As DorleVo.DmsItemList
    Friend WithEvents btnRelease As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents txtAmountToCollect As DorleVo.DmsTextBox
    Friend WithEvents DmsLookup2 As DorleVo.DmsLookup
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents grpMot As DorleVo.DmsGroupControl
    Friend WithEvents btnCreateAppointment As DorleVo.DmsButton
    Friend WithEvents DmsTextBox3 As DmsTextBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents GroupBox3 As DorleVo.DmsGroupControl
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DmsTextBox
    Friend WithEvents DmsTextBox5 As DmsTextBox
    Friend WithEvents DmsTextBox6 As DmsTextBox
    Friend WithEvents DmsTextBox7 As DmsTextBox
    Friend WithEvents DmsTextBox8 As DmsTextBox
    Friend WithEvents dmsBtnLoanCarPrevNotes As DmsButton
    Friend WithEvents GroupBox4 As DorleVo.DmsGroupControl
    Friend WithEvents DmsTextBox9 As DmsTextBox
    Friend WithEvents DmsTextBox10 As DmsTextBox
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents chkEmail As DorleVo.DmsCheckBox
    Friend WithEvents chkSMS As DorleVo.DmsCheckBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReleaseJob))
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.KlarnaLabel = New DorleVo.DmsLabel()
        Me.DmsPaymentMethod1 = New DorleVo.DmsPaymentMethod()
        Me.txtAmountToCollect = New DorleVo.DmsTextBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.GroupBox2 = New DorleVo.DmsGroupControl()
        Me.btnUpdateMot = New DorleVo.DmsButton()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.btnViewMileageLog = New DorleVo.DmsButton()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.DmsItemList1 = New DorleVo.DmsItemList()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.btnRelease = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.grpMot = New DorleVo.DmsGroupControl()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.btnCreateAppointment = New DorleVo.DmsButton()
        Me.GroupBox3 = New DorleVo.DmsGroupControl()
        Me.dmsBtnLoanCarPrevNotes = New DorleVo.DmsButton()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.GroupBox4 = New DorleVo.DmsGroupControl()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.chkEmail = New DorleVo.DmsCheckBox()
        Me.chkSMS = New DorleVo.DmsCheckBox()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpMot, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpMot.SuspendLayout()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.GroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.chkEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkSMS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'GroupBox1
        '
        Me.GroupBox1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox1.Appearance.Options.UseBackColor = True
        Me.GroupBox1.Controls.Add(Me.DmsTextBox12)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox11)
        Me.GroupBox1.Controls.Add(Me.DmsLabel2)
        Me.GroupBox1.Controls.Add(Me.DmsLabel1)
        Me.GroupBox1.Controls.Add(Me.KlarnaLabel)
        Me.GroupBox1.Controls.Add(Me.DmsPaymentMethod1)
        Me.GroupBox1.Controls.Add(Me.txtAmountToCollect)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(450, 327)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.Text = "Monies to Collect"
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.AIPrompt = ""
        Me.DmsTextBox12.Amc = 26
        Me.DmsTextBox12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox12.Appearance.Options.UseFont = True
        Me.DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox12.DmsDataControl = Nothing
        Me.DmsTextBox12.Enabled = False
        Me.DmsTextBox12.HintText = ""
        Me.DmsTextBox12.IsModified = False
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(330, 86)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.ReadOnly = False
        Me.DmsTextBox12.RecordName = "Release"
        Me.DmsTextBox12.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox12.SelectionStart = CType(0, Object)
        Me.DmsTextBox12.Size = New System.Drawing.Size(87, 24)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 7
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.num
        Me.DmsTextBox12.Vmc = 0
        Me.DmsTextBox12.WordWrap = False
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.AIPrompt = ""
        Me.DmsTextBox11.Amc = 25
        Me.DmsTextBox11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox11.Appearance.Options.UseFont = True
        Me.DmsTextBox11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox11.DmsDataControl = Nothing
        Me.DmsTextBox11.Enabled = False
        Me.DmsTextBox11.HintText = ""
        Me.DmsTextBox11.IsModified = False
        Me.DmsTextBox11.IsSage = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(120, 86)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.ReadOnly = False
        Me.DmsTextBox11.RecordName = "Release"
        Me.DmsTextBox11.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox11.SelectionStart = CType(0, Object)
        Me.DmsTextBox11.Size = New System.Drawing.Size(87, 24)
        Me.DmsTextBox11.Svmc = 0
        Me.DmsTextBox11.TabIndex = 6
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.num
        Me.DmsTextBox11.Vmc = 0
        Me.DmsTextBox11.WordWrap = False
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(247, 86)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(60, 26)
        Me.DmsLabel2.TabIndex = 5
        Me.DmsLabel2.Text = "Amount paid" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to date"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(16, 86)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(60, 13)
        Me.DmsLabel1.TabIndex = 4
        Me.DmsLabel1.Text = "Invoice total"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'KlarnaLabel
        '
        Me.KlarnaLabel.Appearance.BackColor = System.Drawing.Color.Green
        Me.KlarnaLabel.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KlarnaLabel.Appearance.ForeColor = System.Drawing.Color.Lime
        Me.KlarnaLabel.Appearance.Options.UseBackColor = True
        Me.KlarnaLabel.Appearance.Options.UseFont = True
        Me.KlarnaLabel.Appearance.Options.UseForeColor = True
        Me.KlarnaLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.KlarnaLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.KlarnaLabel.ImageAlign = Nothing
        Me.KlarnaLabel.Location = New System.Drawing.Point(274, 37)
        Me.KlarnaLabel.Name = "KlarnaLabel"
        Me.KlarnaLabel.Size = New System.Drawing.Size(166, 24)
        Me.KlarnaLabel.TabIndex = 3
        Me.KlarnaLabel.Text = " Klarna Finance:"
        Me.KlarnaLabel.TextAlign = Nothing
        Me.KlarnaLabel.Visible = False
        '
        'DmsPaymentMethod1
        '
        Me.DmsPaymentMethod1.AllowDirectPosting = False
        Me.DmsPaymentMethod1.Amc = 2
        Me.DmsPaymentMethod1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.DmsPaymentMethod1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsPaymentMethod1.Appearance.Options.UseFont = True
        Me.DmsPaymentMethod1.DmsDataControl = Nothing
        Me.DmsPaymentMethod1.InvoiceTotal = "0"
        Me.DmsPaymentMethod1.Location = New System.Drawing.Point(10, 127)
        Me.DmsPaymentMethod1.LoyaltyPointsAllocated = 0
        Me.DmsPaymentMethod1.LoyaltyPointsAvailable = 0
        Me.DmsPaymentMethod1.MaximumSize = New System.Drawing.Size(430, 190)
        Me.DmsPaymentMethod1.MinimumSize = New System.Drawing.Size(430, 190)
        Me.DmsPaymentMethod1.Name = "DmsPaymentMethod1"
        Me.DmsPaymentMethod1.PaymentType = 0
        Me.DmsPaymentMethod1.RecordName = "Release"
        Me.DmsPaymentMethod1.Size = New System.Drawing.Size(430, 190)
        Me.DmsPaymentMethod1.TabIndex = 2
        '
        'txtAmountToCollect
        '
        Me.txtAmountToCollect.AIPrompt = ""
        Me.txtAmountToCollect.Amc = 9
        Me.txtAmountToCollect.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAmountToCollect.Appearance.Options.UseFont = True
        Me.txtAmountToCollect.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtAmountToCollect.DmsDataControl = Nothing
        Me.txtAmountToCollect.Enabled = False
        Me.txtAmountToCollect.HintText = ""
        Me.txtAmountToCollect.IsModified = False
        Me.txtAmountToCollect.IsSage = False
        Me.txtAmountToCollect.Location = New System.Drawing.Point(120, 37)
        Me.txtAmountToCollect.MultiLine = False
        Me.txtAmountToCollect.MultiLineSeperator = "ü"
        Me.txtAmountToCollect.Name = "txtAmountToCollect"
        Me.txtAmountToCollect.Padding = New System.Windows.Forms.Padding(1)
        Me.txtAmountToCollect.Password = False
        Me.txtAmountToCollect.ReadOnly = False
        Me.txtAmountToCollect.RecordName = "Release"
        Me.txtAmountToCollect.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.txtAmountToCollect.SelectionStart = CType(0, Object)
        Me.txtAmountToCollect.Size = New System.Drawing.Size(136, 24)
        Me.txtAmountToCollect.Svmc = 0
        Me.txtAmountToCollect.TabIndex = 1
        Me.txtAmountToCollect.Type = DorleVo.DmsTextBox.DataType.num
        Me.txtAmountToCollect.Vmc = 0
        Me.txtAmountToCollect.WordWrap = False
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 42)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(85, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Amount to Collect"
        Me.Label1.TextAlign = Nothing
        '
        'GroupBox2
        '
        Me.GroupBox2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox2.Appearance.Options.UseBackColor = True
        Me.GroupBox2.Controls.Add(Me.btnUpdateMot)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox3)
        Me.GroupBox2.Controls.Add(Me.btnViewMileageLog)
        Me.GroupBox2.Controls.Add(Me.DmsCheckBox1)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox2)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox1)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 344)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(450, 164)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.Text = "Marketing Information"
        '
        'btnUpdateMot
        '
        Me.btnUpdateMot.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnUpdateMot.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdateMot.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnUpdateMot.Appearance.Options.UseBackColor = True
        Me.btnUpdateMot.Appearance.Options.UseFont = True
        Me.btnUpdateMot.Appearance.Options.UseForeColor = True
        Me.btnUpdateMot.DefaultButton = False
        Me.btnUpdateMot.DmsDataControl = Nothing
        Me.btnUpdateMot.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnUpdateMot.Location = New System.Drawing.Point(247, 55)
        Me.btnUpdateMot.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnUpdateMot.Name = "btnUpdateMot"
        Me.btnUpdateMot.Size = New System.Drawing.Size(64, 24)
        Me.btnUpdateMot.TabIndex = 41
        Me.btnUpdateMot.TabStop = False
        Me.btnUpdateMot.Text = "Update"
        Me.btnUpdateMot.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(16, 89)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 13)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Next VHC Date"
        Me.Label7.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 18
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(120, 83)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "Release"
        Me.DmsTextBox3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox3.SelectionStart = CType(0, Object)
        Me.DmsTextBox3.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 6
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.lin
        Me.DmsTextBox3.Vmc = 1
        Me.DmsTextBox3.WordWrap = False
        '
        'btnViewMileageLog
        '
        Me.btnViewMileageLog.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnViewMileageLog.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewMileageLog.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnViewMileageLog.Appearance.Options.UseBackColor = True
        Me.btnViewMileageLog.Appearance.Options.UseFont = True
        Me.btnViewMileageLog.Appearance.Options.UseForeColor = True
        Me.btnViewMileageLog.DefaultButton = False
        Me.btnViewMileageLog.DmsDataControl = Nothing
        Me.btnViewMileageLog.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnViewMileageLog.Location = New System.Drawing.Point(330, 29)
        Me.btnViewMileageLog.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnViewMileageLog.Name = "btnViewMileageLog"
        Me.btnViewMileageLog.Size = New System.Drawing.Size(96, 24)
        Me.btnViewMileageLog.TabIndex = 3
        Me.btnViewMileageLog.Text = "View Mileage Log"
        Me.btnViewMileageLog.UseVisualStyleBackColor = False
        Me.btnViewMileageLog.Visible = False
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 10
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(13, 114)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Follow up from This Branch?"
        Me.DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.RecordName = "Release"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(200, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 2
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 5
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(120, 28)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "Release"
        Me.DmsTextBox2.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox2.SelectionStart = CType(0, Object)
        Me.DmsTextBox2.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 4
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.lin
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Next Service"
        Me.Label2.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 12
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(120, 55)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "Release"
        Me.DmsTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 5
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.lin
        Me.DmsTextBox1.Vmc = 1
        Me.DmsTextBox1.WordWrap = False
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(16, 59)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(81, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "MOT Expiry Date"
        Me.Label5.TextAlign = Nothing
        '
        'DmsItemList1
        '
        Me.DmsItemList1.Amc = 8
        Me.DmsItemList1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DmsItemList1.DisplayId = False
        Me.DmsItemList1.DmsDataControl = Nothing
        Me.DmsItemList1.DmsRecordName = "Release"
        Me.DmsItemList1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsItemList1.Location = New System.Drawing.Point(129, 514)
        Me.DmsItemList1.LookupAmc = 1
        Me.DmsItemList1.LookupFileName = "STAFF"
        Me.DmsItemList1.Name = "DmsItemList1"
        Me.DmsItemList1.Prefix = Nothing
        Me.DmsItemList1.Selection = DorleVo.DmsItemList.SelectionList.Single
        Me.DmsItemList1.Size = New System.Drawing.Size(200, 24)
        Me.DmsItemList1.Sorted = True
        Me.DmsItemList1.Svmc = 0
        Me.DmsItemList1.TabIndex = 1
        Me.DmsItemList1.Vmc = 0
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(25, 518)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Returned By:"
        Me.Label3.TextAlign = Nothing
        '
        'btnRelease
        '
        Me.btnRelease.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRelease.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnRelease.Appearance.BorderColor = System.Drawing.Color.SeaGreen
        Me.btnRelease.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRelease.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnRelease.Appearance.Options.UseBackColor = True
        Me.btnRelease.Appearance.Options.UseBorderColor = True
        Me.btnRelease.Appearance.Options.UseFont = True
        Me.btnRelease.Appearance.Options.UseForeColor = True
        Me.btnRelease.AppearanceHovered.BackColor = System.Drawing.Color.SeaGreen
        Me.btnRelease.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnRelease.AppearanceHovered.Options.UseBackColor = True
        Me.btnRelease.AppearanceHovered.Options.UseForeColor = True
        Me.btnRelease.DefaultButton = True
        Me.btnRelease.DmsDataControl = Nothing
        Me.btnRelease.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRelease.Location = New System.Drawing.Point(783, 513)
        Me.btnRelease.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnRelease.Name = "btnRelease"
        Me.btnRelease.Size = New System.Drawing.Size(75, 23)
        Me.btnRelease.TabIndex = 4
        Me.btnRelease.Text = "Release"
        Me.btnRelease.UseVisualStyleBackColor = False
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
        Me.btnCancel.Location = New System.Drawing.Point(871, 513)
        Me.btnCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 5
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'grpMot
        '
        Me.grpMot.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.grpMot.Appearance.Options.UseBackColor = True
        Me.grpMot.Controls.Add(Me.DmsLookup2)
        Me.grpMot.Controls.Add(Me.Label4)
        Me.grpMot.Controls.Add(Me.DmsLookup1)
        Me.grpMot.Controls.Add(Me.Label6)
        Me.grpMot.Location = New System.Drawing.Point(471, 345)
        Me.grpMot.Name = "grpMot"
        Me.grpMot.Padding = New System.Windows.Forms.Padding(2)
        Me.grpMot.Size = New System.Drawing.Size(478, 63)
        Me.grpMot.TabIndex = 6
        Me.grpMot.Text = "MOT Information"
        Me.grpMot.Visible = False
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = False
        Me.DmsLookup2.Amc = 13
        Me.DmsLookup2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Appearance.Options.UseFont = True
        Me.DmsLookup2.CacheResults = True
        Me.DmsLookup2.DefaultValue = Nothing
        Me.DmsLookup2.Description = Nothing
        Me.DmsLookup2.DmsDataControl = Nothing
        Me.DmsLookup2.DmsRecordName = "Release"
        Me.DmsLookup2.IsCompany = False
        Me.DmsLookup2.Location = New System.Drawing.Point(230, 29)
        Me.DmsLookup2.LookupAmc = "1"
        Me.DmsLookup2.LookupData = ""
        Me.DmsLookup2.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup2.LookupItemName = "6"
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(237, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 13
        Me.DmsLookup2.Value = Nothing
        Me.DmsLookup2.Vmc = 0
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(179, 34)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Tester"
        Me.Label4.TextAlign = Nothing
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 11
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.CacheResults = False
        Me.DmsLookup1.DefaultValue = "1"
        Me.DmsLookup1.Description = New String() {"Pass", "Fail"}
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "Release"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(100, 29)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupData = ""
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = Nothing
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(56, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 12
        Me.DmsLookup1.Value = New String() {"1", "0"}
        Me.DmsLookup1.Vmc = 0
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(15, 34)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(59, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Pass or Fail?"
        Me.Label6.TextAlign = Nothing
        '
        'btnCreateAppointment
        '
        Me.btnCreateAppointment.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCreateAppointment.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCreateAppointment.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreateAppointment.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCreateAppointment.Appearance.Options.UseBackColor = True
        Me.btnCreateAppointment.Appearance.Options.UseFont = True
        Me.btnCreateAppointment.Appearance.Options.UseForeColor = True
        Me.btnCreateAppointment.DefaultButton = False
        Me.btnCreateAppointment.DmsDataControl = Nothing
        Me.btnCreateAppointment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreateAppointment.Location = New System.Drawing.Point(468, 513)
        Me.btnCreateAppointment.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCreateAppointment.Name = "btnCreateAppointment"
        Me.btnCreateAppointment.Size = New System.Drawing.Size(128, 23)
        Me.btnCreateAppointment.TabIndex = 7
        Me.btnCreateAppointment.Text = "Book New Appointment"
        Me.btnCreateAppointment.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox3.Appearance.Options.UseBackColor = True
        Me.GroupBox3.Controls.Add(Me.dmsBtnLoanCarPrevNotes)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox8)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox7)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox6)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox5)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox4)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Location = New System.Drawing.Point(471, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Size = New System.Drawing.Size(478, 327)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.Tag = "POPUP"
        Me.GroupBox3.Text = "Loan Car"
        '
        'dmsBtnLoanCarPrevNotes
        '
        Me.dmsBtnLoanCarPrevNotes.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.dmsBtnLoanCarPrevNotes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnLoanCarPrevNotes.Appearance.ForeColor = System.Drawing.Color.Black
        Me.dmsBtnLoanCarPrevNotes.Appearance.Options.UseBackColor = True
        Me.dmsBtnLoanCarPrevNotes.Appearance.Options.UseFont = True
        Me.dmsBtnLoanCarPrevNotes.Appearance.Options.UseForeColor = True
        Me.dmsBtnLoanCarPrevNotes.DefaultButton = False
        Me.dmsBtnLoanCarPrevNotes.DmsDataControl = Nothing
        Me.dmsBtnLoanCarPrevNotes.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnLoanCarPrevNotes.Location = New System.Drawing.Point(355, 237)
        Me.dmsBtnLoanCarPrevNotes.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.dmsBtnLoanCarPrevNotes.Name = "dmsBtnLoanCarPrevNotes"
        Me.dmsBtnLoanCarPrevNotes.Size = New System.Drawing.Size(112, 23)
        Me.dmsBtnLoanCarPrevNotes.TabIndex = 11
        Me.dmsBtnLoanCarPrevNotes.Text = "Previous Notes"
        Me.dmsBtnLoanCarPrevNotes.UseVisualStyleBackColor = False
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.AIPrompt = ""
        Me.DmsTextBox8.Amc = 5
        Me.DmsTextBox8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Appearance.Options.UseFont = True
        Me.DmsTextBox8.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox8.DmsDataControl = Nothing
        Me.DmsTextBox8.HintText = ""
        Me.DmsTextBox8.IsModified = False
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(100, 103)
        Me.DmsTextBox8.MultiLine = True
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.ReadOnly = False
        Me.DmsTextBox8.RecordName = "loancar"
        Me.DmsTextBox8.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DmsTextBox8.SelectionStart = CType(0, Object)
        Me.DmsTextBox8.Size = New System.Drawing.Size(367, 122)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 10
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.sin
        Me.DmsTextBox8.Vmc = 0
        Me.DmsTextBox8.WordWrap = False
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.AIPrompt = ""
        Me.DmsTextBox7.Amc = 4
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.HintText = ""
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(414, 61)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.ReadOnly = False
        Me.DmsTextBox7.RecordName = "loancar"
        Me.DmsTextBox7.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox7.SelectionStart = CType(0, Object)
        Me.DmsTextBox7.Size = New System.Drawing.Size(53, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 10
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.tim
        Me.DmsTextBox7.Vmc = 0
        Me.DmsTextBox7.WordWrap = False
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.AIPrompt = ""
        Me.DmsTextBox6.Amc = 3
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.HintText = ""
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(276, 62)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.ReadOnly = False
        Me.DmsTextBox6.RecordName = "loancar"
        Me.DmsTextBox6.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox6.SelectionStart = CType(0, Object)
        Me.DmsTextBox6.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 9
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.lin
        Me.DmsTextBox6.Vmc = 0
        Me.DmsTextBox6.WordWrap = False
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.AIPrompt = ""
        Me.DmsTextBox5.Amc = 2
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.HintText = ""
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(100, 61)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.ReadOnly = False
        Me.DmsTextBox5.RecordName = "loancar"
        Me.DmsTextBox5.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox5.SelectionStart = CType(0, Object)
        Me.DmsTextBox5.Size = New System.Drawing.Size(71, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 8
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.dte
        Me.DmsTextBox5.Vmc = 0
        Me.DmsTextBox5.WordWrap = False
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 1
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.Enabled = False
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(100, 32)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "loancar"
        Me.DmsTextBox4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox4.SelectionStart = CType(0, Object)
        Me.DmsTextBox4.Size = New System.Drawing.Size(367, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 7
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.sin
        Me.DmsTextBox4.Vmc = 0
        Me.DmsTextBox4.WordWrap = False
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(15, 104)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(28, 13)
        Me.Label12.TabIndex = 5
        Me.Label12.Text = "Notes"
        Me.Label12.TextAlign = Nothing
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(382, 67)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(22, 13)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Time"
        Me.Label11.TextAlign = Nothing
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(205, 68)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(59, 13)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Return Date"
        Me.Label10.TextAlign = Nothing
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(15, 67)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(49, 13)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "Mileage In"
        Me.Label9.TextAlign = "MiddleLeft"
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(15, 37)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 13)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Vehicle"
        Me.Label8.TextAlign = Nothing
        '
        'GroupBox4
        '
        Me.GroupBox4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox4.Appearance.Options.UseBackColor = True
        Me.GroupBox4.Controls.Add(Me.Label14)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.DmsTextBox10)
        Me.GroupBox4.Controls.Add(Me.DmsTextBox9)
        Me.GroupBox4.Controls.Add(Me.chkEmail)
        Me.GroupBox4.Controls.Add(Me.chkSMS)
        Me.GroupBox4.Location = New System.Drawing.Point(471, 416)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Size = New System.Drawing.Size(478, 92)
        Me.GroupBox4.TabIndex = 9
        Me.GroupBox4.Text = "CSI"
        '
        'Label14
        '
        Me.Label14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label14.ImageAlign = Nothing
        Me.Label14.Location = New System.Drawing.Point(160, 62)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(24, 13)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "Email"
        Me.Label14.TextAlign = Nothing
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(144, 32)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 13)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "Mobile No"
        Me.Label13.TextAlign = Nothing
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.AIPrompt = ""
        Me.DmsTextBox10.Amc = 29
        Me.DmsTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.Appearance.Options.UseFont = True
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.HintText = ""
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(208, 56)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.ReadOnly = False
        Me.DmsTextBox10.RecordName = "Jobcard"
        Me.DmsTextBox10.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox10.SelectionStart = CType(0, Object)
        Me.DmsTextBox10.Size = New System.Drawing.Size(136, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 15
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.sin
        Me.DmsTextBox10.Vmc = 2
        Me.DmsTextBox10.WordWrap = False
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.AIPrompt = ""
        Me.DmsTextBox9.Amc = 29
        Me.DmsTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.Appearance.Options.UseFont = True
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.HintText = ""
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(208, 27)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Padding = New System.Windows.Forms.Padding(1)
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.ReadOnly = False
        Me.DmsTextBox9.RecordName = "Jobcard"
        Me.DmsTextBox9.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DmsTextBox9.SelectionStart = CType(0, Object)
        Me.DmsTextBox9.Size = New System.Drawing.Size(136, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 14
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.sin
        Me.DmsTextBox9.Vmc = 1
        Me.DmsTextBox9.WordWrap = False
        '
        'chkEmail
        '
        Me.chkEmail.Amc = 0
        Me.chkEmail.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.chkEmail.DmsDataControl = Nothing
        Me.chkEmail.enabled = True
        Me.chkEmail.FlatStyle = "Flat"
        Me.chkEmail.Location = New System.Drawing.Point(8, 55)
        Me.chkEmail.Name = "chkEmail"
        Me.chkEmail.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEmail.Properties.Appearance.Options.UseFont = True
        Me.chkEmail.Properties.Caption = "Send CSI by Email"
        Me.chkEmail.RecordName = Nothing
        Me.chkEmail.Size = New System.Drawing.Size(120, 19)
        Me.chkEmail.Svmc = 0
        Me.chkEmail.TabIndex = 1
        Me.chkEmail.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkEmail.TextImageRelation = Nothing
        Me.chkEmail.UseVisualStyleBackColor = False
        Me.chkEmail.Vmc = 0
        '
        'chkSMS
        '
        Me.chkSMS.Amc = 0
        Me.chkSMS.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.chkSMS.DmsDataControl = Nothing
        Me.chkSMS.enabled = True
        Me.chkSMS.FlatStyle = "Flat"
        Me.chkSMS.Location = New System.Drawing.Point(8, 29)
        Me.chkSMS.Name = "chkSMS"
        Me.chkSMS.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSMS.Properties.Appearance.Options.UseFont = True
        Me.chkSMS.Properties.Caption = "Send CSI by SMS"
        Me.chkSMS.RecordName = Nothing
        Me.chkSMS.Size = New System.Drawing.Size(120, 19)
        Me.chkSMS.Svmc = 0
        Me.chkSMS.TabIndex = 0
        Me.chkSMS.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.chkSMS.TextImageRelation = Nothing
        Me.chkSMS.UseVisualStyleBackColor = False
        Me.chkSMS.Vmc = 0
        '
        'frmReleaseJob
        '
        Me.AcceptButton = Me.btnRelease
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(955, 561)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.btnCreateAppointment)
        Me.Controls.Add(Me.grpMot)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnRelease)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.DmsItemList1)
        Me.Controls.Add(Me.Label3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmReleaseJob.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmReleaseJob.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmReleaseJob"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Tag = "POPUP"
        Me.Text = "Release Job [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.DmsItemList1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.btnRelease, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.grpMot, 0)
        Me.Controls.SetChildIndex(Me.btnCreateAppointment, 0)
        Me.Controls.SetChildIndex(Me.GroupBox3, 0)
        Me.Controls.SetChildIndex(Me.GroupBox4, 0)
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpMot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpMot.ResumeLayout(False)
        Me.grpMot.PerformLayout()
        CType(Me.GroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.GroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.chkEmail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkSMS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
