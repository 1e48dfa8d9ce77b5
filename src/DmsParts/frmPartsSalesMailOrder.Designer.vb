<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPartsSalesMailOrder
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
    Friend WithEvents tabInvoiceTo As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabDeliverto As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabCreditCard As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsAddress1 As DorleVo.DmsAddress
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents btntoDeliverTo As DorleVo.DmsButton
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsAddress2 As DorleVo.DmsAddress
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox12 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox13 As DorleVo.DmsTextBox
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents btnProcess As DorleVo.DmsButton
    Friend WithEvents DmsTextBox14 As DorleVo.DmsTextBox
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox15 As DorleVo.DmsTextBox
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents btnDeliveryNext As DorleVo.DmsButton
    Friend WithEvents txtCreditCardNo As DorleVo.DmsTextBox
    Friend WithEvents txtInvoiceTelNo As DorleVo.DmsTextBox
    Friend WithEvents radPrivateAccount As System.Windows.Forms.RadioButton
    Friend WithEvents grpCreditCard As System.Windows.Forms.GroupBox
    Friend WithEvents radCNP As System.Windows.Forms.RadioButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPartsSalesMailOrder))
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabInvoiceTo = New DevExpress.XtraTab.XtraTabPage()
        Me.btntoDeliverTo = New DorleVo.DmsButton()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.txtInvoiceTelNo = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsAddress1 = New DorleVo.DmsAddress()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.tabDeliverto = New DevExpress.XtraTab.XtraTabPage()
        Me.btnDeliveryNext = New DorleVo.DmsButton()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.DmsAddress2 = New DorleVo.DmsAddress()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.tabCreditCard = New DevExpress.XtraTab.XtraTabPage()
        Me.radPrivateAccount = New System.Windows.Forms.RadioButton()
        Me.radCNP = New System.Windows.Forms.RadioButton()
        Me.grpCreditCard = New System.Windows.Forms.GroupBox()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.txtCreditCardNo = New DorleVo.DmsTextBox()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.DmsTextBox15 = New DorleVo.DmsTextBox()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.DmsTextBox14 = New DorleVo.DmsTextBox()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.btnProcess = New DorleVo.DmsButton()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabInvoiceTo.SuspendLayout()
        Me.tabDeliverto.SuspendLayout()
        Me.tabCreditCard.SuspendLayout()
        Me.grpCreditCard.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 424)
        Me.StatusBar1.Size = New System.Drawing.Size(594, 24)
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
        Me.TabControl1.Location = New System.Drawing.Point(3, 1)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabInvoiceTo
        Me.TabControl1.Size = New System.Drawing.Size(592, 417)
        Me.TabControl1.TabIndex = 1
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabInvoiceTo, Me.tabDeliverto, Me.tabCreditCard})
        '
        'tabInvoiceTo
        '
        Me.tabInvoiceTo.Controls.Add(Me.btntoDeliverTo)
        Me.tabInvoiceTo.Controls.Add(Me.DmsTextBox5)
        Me.tabInvoiceTo.Controls.Add(Me.Label3)
        Me.tabInvoiceTo.Controls.Add(Me.txtInvoiceTelNo)
        Me.tabInvoiceTo.Controls.Add(Me.Label2)
        Me.tabInvoiceTo.Controls.Add(Me.DmsAddress1)
        Me.tabInvoiceTo.Controls.Add(Me.DmsTextBox3)
        Me.tabInvoiceTo.Controls.Add(Me.DmsTextBox2)
        Me.tabInvoiceTo.Controls.Add(Me.DmsTextBox1)
        Me.tabInvoiceTo.Controls.Add(Me.Label1)
        Me.tabInvoiceTo.Name = "tabInvoiceTo"
        Me.tabInvoiceTo.Size = New System.Drawing.Size(586, 389)
        Me.tabInvoiceTo.Text = "Invoice To"
        '
        'btntoDeliverTo
        '
        Me.btntoDeliverTo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btntoDeliverTo.Appearance.Options.UseFont = True
        Me.btntoDeliverTo.DefaultButton = True
        Me.btntoDeliverTo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btntoDeliverTo.Location = New System.Drawing.Point(496, 360)
        Me.btntoDeliverTo.Name = "btntoDeliverTo"
        Me.btntoDeliverTo.Size = New System.Drawing.Size(75, 23)
        Me.btntoDeliverTo.TabIndex = 10
        Me.btntoDeliverTo.Text = "Next"
        Me.btntoDeliverTo.UseVisualStyleBackColor = False
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 7
        Me.DmsTextBox5.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(104, 232)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "MailOrder"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 9
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.dms_char
        Me.DmsTextBox5.Vmc = 2
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(8, 232)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Email Address"
        Me.Label3.TextAlign = Nothing
        '
        'txtInvoiceTelNo
        '
        Me.txtInvoiceTelNo.Amc = 8
        Me.txtInvoiceTelNo.BackColor = System.Drawing.Color.Transparent
        Me.txtInvoiceTelNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceTelNo.IsSage = False
        Me.txtInvoiceTelNo.Location = New System.Drawing.Point(104, 200)
        Me.txtInvoiceTelNo.MultiLine = False
        Me.txtInvoiceTelNo.MultiLineSeperator = "ü"
        Me.txtInvoiceTelNo.Name = "txtInvoiceTelNo"
        Me.txtInvoiceTelNo.Password = False
        Me.txtInvoiceTelNo.RecordName = "MailOrder"
        Me.txtInvoiceTelNo.SelectionStart = 0
        Me.txtInvoiceTelNo.Size = New System.Drawing.Size(200, 24)
        Me.txtInvoiceTelNo.Svmc = 0
        Me.txtInvoiceTelNo.TabIndex = 7
        Me.txtInvoiceTelNo.Type = DorleVo.DmsTextBox.DataType.dms_char
        Me.txtInvoiceTelNo.Vmc = 2
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(8, 200)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Telephone No"
        Me.Label2.TextAlign = Nothing
        '
        'DmsAddress1
        '
        Me.DmsAddress1.Amc = 6
        Me.DmsAddress1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAddress1.Appearance.Options.UseFont = True
        Me.DmsAddress1.DmsRecordName = "MailOrder"
        Me.DmsAddress1.Enabled = False
        Me.DmsAddress1.Location = New System.Drawing.Point(8, 48)
        Me.DmsAddress1.Name = "DmsAddress1"
        Me.DmsAddress1.NonUK = False
        Me.DmsAddress1.PostCode = ""
        Me.DmsAddress1.SimplyPostCodeMessage = ""
        Me.DmsAddress1.Size = New System.Drawing.Size(296, 144)
        Me.DmsAddress1.TabIndex = 5
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 5
        Me.DmsTextBox3.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox3.Enabled = False
        Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(304, 16)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "MailOrder"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(264, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 3
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.dms_char
        Me.DmsTextBox3.Vmc = 3
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 5
        Me.DmsTextBox2.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox2.Enabled = False
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(184, 16)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "MailOrder"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 2
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.dms_char
        Me.DmsTextBox2.Vmc = 2
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 5
        Me.DmsTextBox1.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(104, 16)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "MailOrder"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.dms_char
        Me.DmsTextBox1.Vmc = 1
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(27, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Name"
        Me.Label1.TextAlign = Nothing
        '
        'tabDeliverto
        '
        Me.tabDeliverto.Controls.Add(Me.btnDeliveryNext)
        Me.tabDeliverto.Controls.Add(Me.DmsTextBox6)
        Me.tabDeliverto.Controls.Add(Me.Label4)
        Me.tabDeliverto.Controls.Add(Me.DmsTextBox7)
        Me.tabDeliverto.Controls.Add(Me.Label5)
        Me.tabDeliverto.Controls.Add(Me.DmsAddress2)
        Me.tabDeliverto.Controls.Add(Me.DmsTextBox8)
        Me.tabDeliverto.Controls.Add(Me.DmsTextBox9)
        Me.tabDeliverto.Controls.Add(Me.DmsTextBox10)
        Me.tabDeliverto.Controls.Add(Me.Label6)
        Me.tabDeliverto.Name = "tabDeliverto"
        Me.tabDeliverto.Size = New System.Drawing.Size(586, 389)
        Me.tabDeliverto.Text = "Deliver To"
        '
        'btnDeliveryNext
        '
        Me.btnDeliveryNext.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeliveryNext.Appearance.Options.UseFont = True
        Me.btnDeliveryNext.DefaultButton = False
        Me.btnDeliveryNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeliveryNext.Location = New System.Drawing.Point(496, 344)
        Me.btnDeliveryNext.Name = "btnDeliveryNext"
        Me.btnDeliveryNext.Size = New System.Drawing.Size(75, 23)
        Me.btnDeliveryNext.TabIndex = 19
        Me.btnDeliveryNext.Text = "Next"
        Me.btnDeliveryNext.UseVisualStyleBackColor = False
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 11
        Me.DmsTextBox6.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(104, 232)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "MailOrder"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 18
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.dms_char
        Me.DmsTextBox6.Vmc = 2
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(8, 232)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 13)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Email Address"
        Me.Label4.TextAlign = Nothing
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.Amc = 12
        Me.DmsTextBox7.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(104, 200)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.RecordName = "MailOrder"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 16
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.dms_char
        Me.DmsTextBox7.Vmc = 2
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(8, 200)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(66, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Telephone No"
        Me.Label5.TextAlign = Nothing
        '
        'DmsAddress2
        '
        Me.DmsAddress2.Amc = 10
        Me.DmsAddress2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAddress2.Appearance.Options.UseFont = True
        Me.DmsAddress2.DmsRecordName = "MailOrder"
        Me.DmsAddress2.Location = New System.Drawing.Point(8, 48)
        Me.DmsAddress2.Name = "DmsAddress2"
        Me.DmsAddress2.NonUK = False
        Me.DmsAddress2.PostCode = ""
        Me.DmsAddress2.SimplyPostCodeMessage = ""
        Me.DmsAddress2.Size = New System.Drawing.Size(296, 144)
        Me.DmsAddress2.TabIndex = 14
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.Amc = 9
        Me.DmsTextBox8.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(304, 16)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.RecordName = "MailOrder"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(264, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 13
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.dms_char
        Me.DmsTextBox8.Vmc = 3
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.Amc = 9
        Me.DmsTextBox9.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(184, 16)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.RecordName = "MailOrder"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 12
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.dms_char
        Me.DmsTextBox9.Vmc = 2
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.Amc = 9
        Me.DmsTextBox10.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(104, 16)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.RecordName = "MailOrder"
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 11
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.dms_char
        Me.DmsTextBox10.Vmc = 1
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(8, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(27, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Name"
        Me.Label6.TextAlign = Nothing
        '
        'tabCreditCard
        '
        Me.tabCreditCard.Controls.Add(Me.radPrivateAccount)
        Me.tabCreditCard.Controls.Add(Me.radCNP)
        Me.tabCreditCard.Controls.Add(Me.grpCreditCard)
        Me.tabCreditCard.Controls.Add(Me.btnProcess)
        Me.tabCreditCard.Name = "tabCreditCard"
        Me.tabCreditCard.Size = New System.Drawing.Size(586, 389)
        Me.tabCreditCard.Text = "Payment Details"
        '
        'radPrivateAccount
        '
        Me.radPrivateAccount.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.radPrivateAccount.Location = New System.Drawing.Point(24, 16)
        Me.radPrivateAccount.Name = "radPrivateAccount"
        Me.radPrivateAccount.Size = New System.Drawing.Size(168, 24)
        Me.radPrivateAccount.TabIndex = 13
        Me.radPrivateAccount.Text = "Customer Private Account "
        '
        'radCNP
        '
        Me.radCNP.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.radCNP.Location = New System.Drawing.Point(24, 48)
        Me.radCNP.Name = "radCNP"
        Me.radCNP.Size = New System.Drawing.Size(176, 24)
        Me.radCNP.TabIndex = 12
        Me.radCNP.Text = "Cardholder Not Present"
        '
        'grpCreditCard
        '
        Me.grpCreditCard.Controls.Add(Me.DmsTextBox13)
        Me.grpCreditCard.Controls.Add(Me.Label9)
        Me.grpCreditCard.Controls.Add(Me.DmsTextBox12)
        Me.grpCreditCard.Controls.Add(Me.Label8)
        Me.grpCreditCard.Controls.Add(Me.txtCreditCardNo)
        Me.grpCreditCard.Controls.Add(Me.Label7)
        Me.grpCreditCard.Controls.Add(Me.DmsTextBox15)
        Me.grpCreditCard.Controls.Add(Me.Label11)
        Me.grpCreditCard.Controls.Add(Me.DmsTextBox14)
        Me.grpCreditCard.Controls.Add(Me.Label10)
        Me.grpCreditCard.Location = New System.Drawing.Point(168, 80)
        Me.grpCreditCard.Name = "grpCreditCard"
        Me.grpCreditCard.Size = New System.Drawing.Size(360, 208)
        Me.grpCreditCard.TabIndex = 11
        Me.grpCreditCard.TabStop = False
        Me.grpCreditCard.Text = "Cardholder Not Present"
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.Amc = 5
        Me.DmsTextBox13.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox13.IsSage = False
        Me.DmsTextBox13.Location = New System.Drawing.Point(144, 176)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.RecordName = "CreditCard"
        Me.DmsTextBox13.SelectionStart = 0
        Me.DmsTextBox13.Size = New System.Drawing.Size(48, 24)
        Me.DmsTextBox13.Svmc = 0
        Me.DmsTextBox13.TabIndex = 5
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.dms_cv2
        Me.DmsTextBox13.Vmc = 0
        '
        'Label9
        '
        Me.Label9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Appearance.Options.UseFont = True
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(8, 176)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 16)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "CV2 Code"
        Me.Label9.TextAlign = Nothing
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.Amc = 3
        Me.DmsTextBox12.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(144, 104)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.RecordName = "CreditCard"
        Me.DmsTextBox12.SelectionStart = 0
        Me.DmsTextBox12.Size = New System.Drawing.Size(48, 24)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 3
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.dms_cv2
        Me.DmsTextBox12.Vmc = 0
        '
        'Label8
        '
        Me.Label8.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Appearance.Options.UseFont = True
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(8, 104)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(120, 16)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Expiry Date (MMYY)"
        Me.Label8.TextAlign = Nothing
        '
        'txtCreditCardNo
        '
        Me.txtCreditCardNo.Amc = 1
        Me.txtCreditCardNo.BackColor = System.Drawing.Color.Transparent
        Me.txtCreditCardNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCreditCardNo.IsSage = False
        Me.txtCreditCardNo.Location = New System.Drawing.Point(144, 24)
        Me.txtCreditCardNo.MultiLine = False
        Me.txtCreditCardNo.MultiLineSeperator = "ü"
        Me.txtCreditCardNo.Name = "txtCreditCardNo"
        Me.txtCreditCardNo.Password = False
        Me.txtCreditCardNo.RecordName = "CreditCard"
        Me.txtCreditCardNo.SelectionStart = 0
        Me.txtCreditCardNo.Size = New System.Drawing.Size(200, 24)
        Me.txtCreditCardNo.Svmc = 0
        Me.txtCreditCardNo.TabIndex = 1
        Me.txtCreditCardNo.Type = DorleVo.DmsTextBox.DataType.dms_cv2
        Me.txtCreditCardNo.Vmc = 0
        '
        'Label7
        '
        Me.Label7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Appearance.Options.UseFont = True
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(8, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 16)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Credit Card No"
        Me.Label7.TextAlign = Nothing
        '
        'DmsTextBox15
        '
        Me.DmsTextBox15.Amc = 4
        Me.DmsTextBox15.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox15.IsSage = False
        Me.DmsTextBox15.Location = New System.Drawing.Point(144, 136)
        Me.DmsTextBox15.MultiLine = False
        Me.DmsTextBox15.MultiLineSeperator = "ü"
        Me.DmsTextBox15.Name = "DmsTextBox15"
        Me.DmsTextBox15.Password = False
        Me.DmsTextBox15.RecordName = "CreditCard"
        Me.DmsTextBox15.SelectionStart = 0
        Me.DmsTextBox15.Size = New System.Drawing.Size(40, 24)
        Me.DmsTextBox15.Svmc = 0
        Me.DmsTextBox15.TabIndex = 4
        Me.DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.dms_cv2
        Me.DmsTextBox15.Vmc = 0
        '
        'Label11
        '
        Me.Label11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Appearance.Options.UseFont = True
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(8, 136)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 16)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Issue No"
        Me.Label11.TextAlign = Nothing
        '
        'DmsTextBox14
        '
        Me.DmsTextBox14.Amc = 2
        Me.DmsTextBox14.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox14.IsSage = False
        Me.DmsTextBox14.Location = New System.Drawing.Point(144, 64)
        Me.DmsTextBox14.MultiLine = False
        Me.DmsTextBox14.MultiLineSeperator = "ü"
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.RecordName = "CreditCard"
        Me.DmsTextBox14.SelectionStart = 0
        Me.DmsTextBox14.Size = New System.Drawing.Size(48, 24)
        Me.DmsTextBox14.Svmc = 0
        Me.DmsTextBox14.TabIndex = 2
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.dms_cv2
        Me.DmsTextBox14.Vmc = 0
        '
        'Label10
        '
        Me.Label10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Appearance.Options.UseFont = True
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(8, 64)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(110, 16)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Start Date (MMYY)"
        Me.Label10.TextAlign = Nothing
        '
        'btnProcess
        '
        Me.btnProcess.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProcess.Appearance.Options.UseFont = True
        Me.btnProcess.DefaultButton = False
        Me.btnProcess.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProcess.Location = New System.Drawing.Point(504, 360)
        Me.btnProcess.Name = "btnProcess"
        Me.btnProcess.Size = New System.Drawing.Size(75, 23)
        Me.btnProcess.TabIndex = 6
        Me.btnProcess.Text = "Process"
        Me.btnProcess.UseVisualStyleBackColor = False
        '
        'frmPartsSalesMailOrder
        '
        Me.AcceptButton = Me.btntoDeliverTo
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(594, 448)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmPartsSalesMailOrder"
        Me.Text = "Process Mail Order"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabInvoiceTo.ResumeLayout(False)
        Me.tabInvoiceTo.PerformLayout()
        Me.tabDeliverto.ResumeLayout(False)
        Me.tabDeliverto.PerformLayout()
        Me.tabCreditCard.ResumeLayout(False)
        Me.grpCreditCard.ResumeLayout(False)
        Me.grpCreditCard.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
