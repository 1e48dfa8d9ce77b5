<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVehicleSplitInvoiceLine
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

    Friend WithEvents Description As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCust3 As DorleVo.DmsTextBox
    Friend WithEvents Customer As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents btnDontShow1 As DorleVo.DmsButton
    Friend WithEvents btnNoCharge1 As DorleVo.DmsButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnDontCharge2 As DorleVo.DmsButton
    Friend WithEvents btnDontShow2 As DorleVo.DmsButton
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents txtCust2 As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnDontCharge3 As DorleVo.DmsButton
    Friend WithEvents btnDontShow3 As DorleVo.DmsButton
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents txtCustomer3 As DorleVo.DmsTextBox
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnDontCharge4 As DorleVo.DmsButton
    Friend WithEvents btnDontShow4 As DorleVo.DmsButton
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents txtCustomer4 As DorleVo.DmsTextBox
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents btnClose As DorleVo.DmsButton
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox3 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox4 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox5 As DorleVo.DmsCheckBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        'Version 1.2

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVehicleSplitInvoiceLine))
        Me.Description = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.btnNoCharge1 = New DorleVo.DmsButton()
        Me.btnDontShow1 = New DorleVo.DmsButton()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.txtCust3 = New DorleVo.DmsTextBox()
        Me.Customer = New DorleVo.DmsLabel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnDontCharge2 = New DorleVo.DmsButton()
        Me.btnDontShow2 = New DorleVo.DmsButton()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.txtCust2 = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.DmsCheckBox3 = New DorleVo.DmsCheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.DmsCheckBox4 = New DorleVo.DmsCheckBox()
        Me.btnDontCharge3 = New DorleVo.DmsButton()
        Me.btnDontShow3 = New DorleVo.DmsButton()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.txtCustomer3 = New DorleVo.DmsTextBox()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.DmsCheckBox5 = New DorleVo.DmsCheckBox()
        Me.btnDontCharge4 = New DorleVo.DmsButton()
        Me.btnDontShow4 = New DorleVo.DmsButton()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.txtCustomer4 = New DorleVo.DmsTextBox()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.btnClose = New DorleVo.DmsButton()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 406)
        Me.StatusBar1.Size = New System.Drawing.Size(736, 24)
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
        'Description
        '
        Me.Description.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Description.ImageAlign = Nothing
        Me.Description.Location = New System.Drawing.Point(16, 32)
        Me.Description.Name = "Description"
        Me.Description.Size = New System.Drawing.Size(53, 13)
        Me.Description.TabIndex = 1
        Me.Description.Text = "Description"
        Me.Description.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 7
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(112, 32)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Split"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(312, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.[String]
        Me.DmsTextBox1.Vmc = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox2)
        Me.GroupBox1.Controls.Add(Me.btnNoCharge1)
        Me.GroupBox1.Controls.Add(Me.btnDontShow1)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtCust3)
        Me.GroupBox1.Controls.Add(Me.Customer)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 72)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(328, 128)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Split 1"
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 2
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = "Flat"
        Me.DmsCheckBox2.Location = New System.Drawing.Point(8, 96)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox2.Properties.Caption = "Zero Rated for VAT"
        Me.DmsCheckBox2.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.RecordName = "VatFree"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(152, 19)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 8
        Me.DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox2.TextImageRelation = Nothing
        Me.DmsCheckBox2.UseVisualStyleBackColor = False
        Me.DmsCheckBox2.Vmc = 0
        '
        'btnNoCharge1
        '
        Me.btnNoCharge1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNoCharge1.Appearance.Options.UseFont = True
        Me.btnNoCharge1.DefaultButton = False
        Me.btnNoCharge1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNoCharge1.Location = New System.Drawing.Point(232, 80)
        Me.btnNoCharge1.Name = "btnNoCharge1"
        Me.btnNoCharge1.Size = New System.Drawing.Size(75, 23)
        Me.btnNoCharge1.TabIndex = 7
        Me.btnNoCharge1.Text = "Don't Charge"
        Me.btnNoCharge1.UseVisualStyleBackColor = False
        '
        'btnDontShow1
        '
        Me.btnDontShow1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDontShow1.Appearance.Options.UseFont = True
        Me.btnDontShow1.DefaultButton = False
        Me.btnDontShow1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDontShow1.Location = New System.Drawing.Point(232, 48)
        Me.btnDontShow1.Name = "btnDontShow1"
        Me.btnDontShow1.Size = New System.Drawing.Size(75, 23)
        Me.btnDontShow1.TabIndex = 5
        Me.btnDontShow1.Text = "Dont Show"
        Me.btnDontShow1.UseVisualStyleBackColor = False
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 11
        Me.DmsTextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.DmsTextBox4.Enabled = False
        Me.DmsTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(96, 72)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "Split"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 6
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.[Decimal]
        Me.DmsTextBox4.Vmc = 1
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(8, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(19, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "VAT"
        Me.Label2.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 10
        Me.DmsTextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(96, 48)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Split"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 4
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.[Decimal]
        Me.DmsTextBox3.Vmc = 1
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(8, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Invoice Amount"
        Me.Label1.TextAlign = Nothing
        '
        'txtCust3
        '
        Me.txtCust3.Amc = 20
        Me.txtCust3.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.txtCust3.Enabled = False
        Me.txtCust3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCust3.IsSage = False
        Me.txtCust3.Location = New System.Drawing.Point(96, 24)
        Me.txtCust3.MultiLine = False
        Me.txtCust3.MultiLineSeperator = "ü"
        Me.txtCust3.Name = "txtCust3"
        Me.txtCust3.Password = False
        Me.txtCust3.RecordName = "Split"
        Me.txtCust3.SelectionStart = 0
        Me.txtCust3.Size = New System.Drawing.Size(208, 24)
        Me.txtCust3.Svmc = 0
        Me.txtCust3.TabIndex = 3
        Me.txtCust3.Type = DorleVo.DmsTextBox.DataType.[String]
        Me.txtCust3.Vmc = 1
        '
        'Customer
        '
        Me.Customer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Customer.ImageAlign = Nothing
        Me.Customer.Location = New System.Drawing.Point(8, 24)
        Me.Customer.Name = "Customer"
        Me.Customer.Size = New System.Drawing.Size(46, 13)
        Me.Customer.TabIndex = 3
        Me.Customer.Text = "Customer"
        Me.Customer.TextAlign = Nothing
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnDontCharge2)
        Me.GroupBox2.Controls.Add(Me.btnDontShow2)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox5)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.DmsTextBox6)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.txtCust2)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.DmsCheckBox3)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 216)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(328, 128)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Split 2"
        '
        'btnDontCharge2
        '
        Me.btnDontCharge2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDontCharge2.Appearance.Options.UseFont = True
        Me.btnDontCharge2.DefaultButton = False
        Me.btnDontCharge2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDontCharge2.Location = New System.Drawing.Point(224, 80)
        Me.btnDontCharge2.Name = "btnDontCharge2"
        Me.btnDontCharge2.Size = New System.Drawing.Size(75, 23)
        Me.btnDontCharge2.TabIndex = 13
        Me.btnDontCharge2.Text = "Don't Charge"
        Me.btnDontCharge2.UseVisualStyleBackColor = False
        '
        'btnDontShow2
        '
        Me.btnDontShow2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDontShow2.Appearance.Options.UseFont = True
        Me.btnDontShow2.DefaultButton = False
        Me.btnDontShow2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDontShow2.Location = New System.Drawing.Point(224, 48)
        Me.btnDontShow2.Name = "btnDontShow2"
        Me.btnDontShow2.Size = New System.Drawing.Size(75, 23)
        Me.btnDontShow2.TabIndex = 11
        Me.btnDontShow2.Text = "Dont Show"
        Me.btnDontShow2.UseVisualStyleBackColor = False
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 13
        Me.DmsTextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.DmsTextBox5.Enabled = False
        Me.DmsTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(96, 72)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "Split"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 12
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.[Decimal]
        Me.DmsTextBox5.Vmc = 1
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(8, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(19, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "VAT"
        Me.Label3.TextAlign = Nothing
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 12
        Me.DmsTextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.DmsTextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(96, 48)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "Split"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 10
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.[Decimal]
        Me.DmsTextBox6.Vmc = 1
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(8, 48)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(75, 13)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Invoice Amount"
        Me.Label4.TextAlign = Nothing
        '
        'txtCust2
        '
        Me.txtCust2.Amc = 20
        Me.txtCust2.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.txtCust2.Enabled = False
        Me.txtCust2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCust2.IsSage = False
        Me.txtCust2.Location = New System.Drawing.Point(96, 24)
        Me.txtCust2.MultiLine = False
        Me.txtCust2.MultiLineSeperator = "ü"
        Me.txtCust2.Name = "txtCust2"
        Me.txtCust2.Password = False
        Me.txtCust2.RecordName = "Split"
        Me.txtCust2.SelectionStart = 0
        Me.txtCust2.Size = New System.Drawing.Size(208, 24)
        Me.txtCust2.Svmc = 0
        Me.txtCust2.TabIndex = 9
        Me.txtCust2.Type = DorleVo.DmsTextBox.DataType.[String]
        Me.txtCust2.Vmc = 2
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(8, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(46, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Customer"
        Me.Label5.TextAlign = Nothing
        '
        'DmsCheckBox3
        '
        Me.DmsCheckBox3.Amc = 3
        Me.DmsCheckBox3.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox3.enabled = True
        Me.DmsCheckBox3.FlatStyle = "Flat"
        Me.DmsCheckBox3.Location = New System.Drawing.Point(8, 96)
        Me.DmsCheckBox3.Name = "DmsCheckBox3"
        Me.DmsCheckBox3.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox3.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox3.Properties.Caption = "Zero Rated for VAT"
        Me.DmsCheckBox3.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox3.RecordName = "VatFree"
        Me.DmsCheckBox3.Size = New System.Drawing.Size(152, 19)
        Me.DmsCheckBox3.Svmc = 0
        Me.DmsCheckBox3.TabIndex = 14
        Me.DmsCheckBox3.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox3.TextImageRelation = Nothing
        Me.DmsCheckBox3.UseVisualStyleBackColor = False
        Me.DmsCheckBox3.Vmc = 0
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.DmsCheckBox4)
        Me.GroupBox3.Controls.Add(Me.btnDontCharge3)
        Me.GroupBox3.Controls.Add(Me.btnDontShow3)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox2)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox7)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.txtCustomer3)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Location = New System.Drawing.Point(368, 72)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(328, 128)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Split 3"
        '
        'DmsCheckBox4
        '
        Me.DmsCheckBox4.Amc = 4
        Me.DmsCheckBox4.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox4.enabled = True
        Me.DmsCheckBox4.FlatStyle = "Flat"
        Me.DmsCheckBox4.Location = New System.Drawing.Point(8, 96)
        Me.DmsCheckBox4.Name = "DmsCheckBox4"
        Me.DmsCheckBox4.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox4.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox4.Properties.Caption = "Zero Rated for VAT"
        Me.DmsCheckBox4.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox4.RecordName = "VatFree"
        Me.DmsCheckBox4.Size = New System.Drawing.Size(152, 19)
        Me.DmsCheckBox4.Svmc = 0
        Me.DmsCheckBox4.TabIndex = 20
        Me.DmsCheckBox4.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox4.TextImageRelation = Nothing
        Me.DmsCheckBox4.UseVisualStyleBackColor = False
        Me.DmsCheckBox4.Vmc = 0
        '
        'btnDontCharge3
        '
        Me.btnDontCharge3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDontCharge3.Appearance.Options.UseFont = True
        Me.btnDontCharge3.DefaultButton = False
        Me.btnDontCharge3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDontCharge3.Location = New System.Drawing.Point(232, 80)
        Me.btnDontCharge3.Name = "btnDontCharge3"
        Me.btnDontCharge3.Size = New System.Drawing.Size(75, 23)
        Me.btnDontCharge3.TabIndex = 19
        Me.btnDontCharge3.Text = "Don't Charge"
        Me.btnDontCharge3.UseVisualStyleBackColor = False
        '
        'btnDontShow3
        '
        Me.btnDontShow3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDontShow3.Appearance.Options.UseFont = True
        Me.btnDontShow3.DefaultButton = False
        Me.btnDontShow3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDontShow3.Location = New System.Drawing.Point(232, 48)
        Me.btnDontShow3.Name = "btnDontShow3"
        Me.btnDontShow3.Size = New System.Drawing.Size(75, 23)
        Me.btnDontShow3.TabIndex = 17
        Me.btnDontShow3.Text = "Dont Show"
        Me.btnDontShow3.UseVisualStyleBackColor = False
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 15
        Me.DmsTextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.DmsTextBox2.Enabled = False
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(96, 72)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Split"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 18
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.[Decimal]
        Me.DmsTextBox2.Vmc = 1
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(8, 72)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(19, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "VAT"
        Me.Label6.TextAlign = Nothing
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.Amc = 14
        Me.DmsTextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.DmsTextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(96, 48)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.RecordName = "Split"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 16
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.[Decimal]
        Me.DmsTextBox7.Vmc = 1
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(8, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 13)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Invoice Amount"
        Me.Label7.TextAlign = Nothing
        '
        'txtCustomer3
        '
        Me.txtCustomer3.Amc = 20
        Me.txtCustomer3.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.txtCustomer3.Enabled = False
        Me.txtCustomer3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustomer3.IsSage = False
        Me.txtCustomer3.Location = New System.Drawing.Point(96, 24)
        Me.txtCustomer3.MultiLine = False
        Me.txtCustomer3.MultiLineSeperator = "ü"
        Me.txtCustomer3.Name = "txtCustomer3"
        Me.txtCustomer3.Password = False
        Me.txtCustomer3.RecordName = "Split"
        Me.txtCustomer3.SelectionStart = 0
        Me.txtCustomer3.Size = New System.Drawing.Size(208, 24)
        Me.txtCustomer3.Svmc = 0
        Me.txtCustomer3.TabIndex = 15
        Me.txtCustomer3.Type = DorleVo.DmsTextBox.DataType.[String]
        Me.txtCustomer3.Vmc = 3
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(8, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(46, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Customer"
        Me.Label8.TextAlign = Nothing
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.DmsCheckBox5)
        Me.GroupBox4.Controls.Add(Me.btnDontCharge4)
        Me.GroupBox4.Controls.Add(Me.btnDontShow4)
        Me.GroupBox4.Controls.Add(Me.DmsTextBox8)
        Me.GroupBox4.Controls.Add(Me.Label9)
        Me.GroupBox4.Controls.Add(Me.DmsTextBox9)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.txtCustomer4)
        Me.GroupBox4.Controls.Add(Me.Label11)
        Me.GroupBox4.Location = New System.Drawing.Point(368, 216)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(328, 128)
        Me.GroupBox4.TabIndex = 6
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Split 4"
        '
        'DmsCheckBox5
        '
        Me.DmsCheckBox5.Amc = 5
        Me.DmsCheckBox5.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox5.enabled = True
        Me.DmsCheckBox5.FlatStyle = "Flat"
        Me.DmsCheckBox5.Location = New System.Drawing.Point(8, 96)
        Me.DmsCheckBox5.Name = "DmsCheckBox5"
        Me.DmsCheckBox5.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox5.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox5.Properties.Caption = "Zero Rated for VAT"
        Me.DmsCheckBox5.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox5.RecordName = "VatFree"
        Me.DmsCheckBox5.Size = New System.Drawing.Size(152, 19)
        Me.DmsCheckBox5.Svmc = 0
        Me.DmsCheckBox5.TabIndex = 26
        Me.DmsCheckBox5.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox5.TextImageRelation = Nothing
        Me.DmsCheckBox5.UseVisualStyleBackColor = False
        Me.DmsCheckBox5.Vmc = 0
        '
        'btnDontCharge4
        '
        Me.btnDontCharge4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDontCharge4.Appearance.Options.UseFont = True
        Me.btnDontCharge4.DefaultButton = False
        Me.btnDontCharge4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDontCharge4.Location = New System.Drawing.Point(232, 80)
        Me.btnDontCharge4.Name = "btnDontCharge4"
        Me.btnDontCharge4.Size = New System.Drawing.Size(75, 23)
        Me.btnDontCharge4.TabIndex = 25
        Me.btnDontCharge4.Text = "Don't Charge"
        Me.btnDontCharge4.UseVisualStyleBackColor = False
        '
        'btnDontShow4
        '
        Me.btnDontShow4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDontShow4.Appearance.Options.UseFont = True
        Me.btnDontShow4.DefaultButton = False
        Me.btnDontShow4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDontShow4.Location = New System.Drawing.Point(232, 48)
        Me.btnDontShow4.Name = "btnDontShow4"
        Me.btnDontShow4.Size = New System.Drawing.Size(75, 23)
        Me.btnDontShow4.TabIndex = 23
        Me.btnDontShow4.Text = "Dont Show"
        Me.btnDontShow4.UseVisualStyleBackColor = False
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.Amc = 17
        Me.DmsTextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.DmsTextBox8.Enabled = False
        Me.DmsTextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(96, 72)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.RecordName = "Split"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 24
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.[Decimal]
        Me.DmsTextBox8.Vmc = 1
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(8, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(19, 13)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "VAT"
        Me.Label9.TextAlign = Nothing
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.Amc = 16
        Me.DmsTextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.DmsTextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(96, 48)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.RecordName = "Split"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 22
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.[Decimal]
        Me.DmsTextBox9.Vmc = 1
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(8, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(75, 13)
        Me.Label10.TabIndex = 5
        Me.Label10.Text = "Invoice Amount"
        Me.Label10.TextAlign = Nothing
        '
        'txtCustomer4
        '
        Me.txtCustomer4.Amc = 20
        Me.txtCustomer4.BackColor = System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(221, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.txtCustomer4.Enabled = False
        Me.txtCustomer4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCustomer4.IsSage = False
        Me.txtCustomer4.Location = New System.Drawing.Point(96, 24)
        Me.txtCustomer4.MultiLine = False
        Me.txtCustomer4.MultiLineSeperator = "ü"
        Me.txtCustomer4.Name = "txtCustomer4"
        Me.txtCustomer4.Password = False
        Me.txtCustomer4.RecordName = "Split"
        Me.txtCustomer4.SelectionStart = 0
        Me.txtCustomer4.Size = New System.Drawing.Size(208, 24)
        Me.txtCustomer4.Svmc = 0
        Me.txtCustomer4.TabIndex = 21
        Me.txtCustomer4.Type = DorleVo.DmsTextBox.DataType.[String]
        Me.txtCustomer4.Vmc = 4
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(8, 24)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(46, 13)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Customer"
        Me.Label11.TextAlign = Nothing
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.DefaultButton = False
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(648, 376)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 28
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(368, 368)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(89, 13)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "To Allocate to Split"
        Me.Label12.TextAlign = Nothing
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.Amc = 24
        Me.DmsTextBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox10.Enabled = False
        Me.DmsTextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(480, 368)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.RecordName = "Split"
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 27
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.[Decimal]
        Me.DmsTextBox10.Vmc = 1
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 1
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(440, 32)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Zero Rated for VAT"
        Me.DmsCheckBox1.RecordName = "VatFree"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(184, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 2
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
        '
        'frmVehicleSplitInvoiceLine
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(736, 430)
        Me.Controls.Add(Me.DmsCheckBox1)
        Me.Controls.Add(Me.DmsTextBox10)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Description)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmVehicleSplitInvoiceLine"
        Me.Text = "Split Line"
        Me.Controls.SetChildIndex(Me.Description, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.GroupBox3, 0)
        Me.Controls.SetChildIndex(Me.GroupBox4, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.Label12, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox10, 0)
        Me.Controls.SetChildIndex(Me.DmsCheckBox1, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DmsCheckBox2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DmsCheckBox3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.DmsCheckBox4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.DmsCheckBox5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
