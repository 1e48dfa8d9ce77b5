<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPurchaseLedgerPoCyroniaPost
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPurchaseLedgerPoCyroniaPost))
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabDeliveryNote = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.txtEstDate = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.tabProducts = New DevExpress.XtraTab.XtraTabPage()
        Me.tblProducts = New DorleVo.DmsTable()
        Me.tabNotes = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.txtNotes = New DorleVo.DmsTextBox()
        Me.Label8 = New DorleVo.DmsLabel()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabDeliveryNote.SuspendLayout()
        Me.tabProducts.SuspendLayout()
        Me.tabNotes.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 574)
        Me.StatusBar1.Size = New System.Drawing.Size(752, 24)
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
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabDeliveryNote
        Me.TabControl1.Size = New System.Drawing.Size(752, 568)
        Me.TabControl1.TabIndex = 1
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabDeliveryNote, Me.tabProducts, Me.tabNotes})
        '
        'tabDeliveryNote
        '
        Me.tabDeliveryNote.Controls.Add(Me.DmsTextBox11)
        Me.tabDeliveryNote.Controls.Add(Me.Label13)
        Me.tabDeliveryNote.Controls.Add(Me.DmsTextBox10)
        Me.tabDeliveryNote.Controls.Add(Me.Label12)
        Me.tabDeliveryNote.Controls.Add(Me.DmsTextBox9)
        Me.tabDeliveryNote.Controls.Add(Me.Label7)
        Me.tabDeliveryNote.Controls.Add(Me.DmsTextBox3)
        Me.tabDeliveryNote.Controls.Add(Me.Label3)
        Me.tabDeliveryNote.Controls.Add(Me.DmsTextBox2)
        Me.tabDeliveryNote.Controls.Add(Me.Label2)
        Me.tabDeliveryNote.Controls.Add(Me.DmsTextBox7)
        Me.tabDeliveryNote.Controls.Add(Me.Label10)
        Me.tabDeliveryNote.Controls.Add(Me.DmsTextBox6)
        Me.tabDeliveryNote.Controls.Add(Me.Label9)
        Me.tabDeliveryNote.Controls.Add(Me.txtEstDate)
        Me.tabDeliveryNote.Controls.Add(Me.Label4)
        Me.tabDeliveryNote.Controls.Add(Me.DmsTextBox5)
        Me.tabDeliveryNote.Controls.Add(Me.DmsTextBox4)
        Me.tabDeliveryNote.Controls.Add(Me.DmsTextBox1)
        Me.tabDeliveryNote.Controls.Add(Me.Label1)
        Me.tabDeliveryNote.Controls.Add(Me.Label5)
        Me.tabDeliveryNote.Controls.Add(Me.Label6)
        Me.tabDeliveryNote.Name = "tabDeliveryNote"
        Me.tabDeliveryNote.Size = New System.Drawing.Size(746, 540)
        Me.tabDeliveryNote.Text = "Delivery Note Details"
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.Amc = 1
        Me.DmsTextBox11.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox11.Enabled = False
        Me.DmsTextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox11.IsSage = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(128, 336)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.RecordName = "GoodsIn"
        Me.DmsTextBox11.SelectionStart = 0
        Me.DmsTextBox11.Size = New System.Drawing.Size(280, 24)
        Me.DmsTextBox11.Svmc = 0
        Me.DmsTextBox11.TabIndex = 11
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox11.Vmc = 0
        '
        'Label13
        '
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(16, 336)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(57, 13)
        Me.Label13.TabIndex = 58
        Me.Label13.Text = "Goods Type"
        Me.Label13.TextAlign = Nothing
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.Amc = 2
        Me.DmsTextBox10.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox10.Enabled = False
        Me.DmsTextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(128, 304)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.RecordName = "GoodsIn"
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 10
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox10.Vmc = 0
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(16, 304)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 13)
        Me.Label12.TabIndex = 56
        Me.Label12.Text = "Goods In Note No"
        Me.Label12.TextAlign = Nothing
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.Amc = 6
        Me.DmsTextBox9.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox9.Enabled = False
        Me.DmsTextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(128, 272)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.RecordName = "GoodsIn"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(304, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 9
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox9.Vmc = 0
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(16, 272)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 13)
        Me.Label7.TabIndex = 54
        Me.Label7.Text = "Delivery Note No"
        Me.Label7.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 5
        Me.DmsTextBox3.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox3.Enabled = False
        Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(128, 240)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "GoodsIn"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(304, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 8
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox3.Vmc = 0
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(16, 240)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 13)
        Me.Label3.TabIndex = 52
        Me.Label3.Text = "Invoice No"
        Me.Label3.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 3
        Me.DmsTextBox2.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox2.Enabled = False
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(128, 208)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "GoodsIn"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 7
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.DmsTextBox2.Vmc = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 208)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 13)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "Goods Received"
        Me.Label2.TextAlign = Nothing
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.Amc = 16
        Me.DmsTextBox7.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox7.Enabled = False
        Me.DmsTextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(128, 176)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.RecordName = "Order"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 6
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.DmsTextBox7.Vmc = 0
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(16, 176)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 13)
        Me.Label10.TabIndex = 48
        Me.Label10.Text = "Submitted"
        Me.Label10.TextAlign = Nothing
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 14
        Me.DmsTextBox6.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox6.Enabled = False
        Me.DmsTextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(128, 112)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "Order"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 4
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.DmsTextBox6.Vmc = 0
        '
        'Label9
        '
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(16, 112)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 13)
        Me.Label9.TabIndex = 46
        Me.Label9.Text = "Authority Requested"
        Me.Label9.TextAlign = Nothing
        '
        'txtEstDate
        '
        Me.txtEstDate.Amc = 12
        Me.txtEstDate.BackColor = System.Drawing.Color.Transparent
        Me.txtEstDate.Enabled = False
        Me.txtEstDate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEstDate.IsSage = False
        Me.txtEstDate.Location = New System.Drawing.Point(128, 80)
        Me.txtEstDate.MultiLine = False
        Me.txtEstDate.MultiLineSeperator = "ü"
        Me.txtEstDate.Name = "txtEstDate"
        Me.txtEstDate.Password = False
        Me.txtEstDate.RecordName = "Order"
        Me.txtEstDate.SelectionStart = 0
        Me.txtEstDate.Size = New System.Drawing.Size(96, 24)
        Me.txtEstDate.Svmc = 0
        Me.txtEstDate.TabIndex = 3
        Me.txtEstDate.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.txtEstDate.Vmc = 0
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(16, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 13)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "Date Expected"
        Me.Label4.TextAlign = Nothing
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 7
        Me.DmsTextBox5.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox5.Enabled = False
        Me.DmsTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(128, 144)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "Order"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 5
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.DmsTextBox5.Vmc = 0
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 6
        Me.DmsTextBox4.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox4.Enabled = False
        Me.DmsTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(128, 48)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "Order"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 2
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.DmsTextBox4.Vmc = 0
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 2
        Me.DmsTextBox1.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(128, 16)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Order"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(192, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 13)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "Order Ref"
        Me.Label1.TextAlign = Nothing
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(16, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 13)
        Me.Label5.TabIndex = 32
        Me.Label5.Text = "Date Created"
        Me.Label5.TextAlign = Nothing
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(16, 144)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 13)
        Me.Label6.TabIndex = 33
        Me.Label6.Text = "Date Confirmed"
        Me.Label6.TextAlign = Nothing
        '
        'tabProducts
        '
        Me.tabProducts.Controls.Add(Me.tblProducts)
        Me.tabProducts.Name = "tabProducts"
        Me.tabProducts.Size = New System.Drawing.Size(746, 540)
        Me.tabProducts.Text = "Delivery Details"
        '
        'tblProducts
        '
        Me.tblProducts.AllowManualSort = False
        Me.tblProducts.AllowMultiSelect = False
        Me.tblProducts.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblProducts.Appearance.Options.UseFont = True
        Me.tblProducts.Backcolor = System.Drawing.Color.Empty
        Me.tblProducts.Checked = False
        Me.tblProducts.Cols = 0
        Me.tblProducts.ColumnAutoSize = True
        Me.tblProducts.DmsDataControl = Nothing
        Me.tblProducts.Location = New System.Drawing.Point(8, 8)
        Me.tblProducts.Name = "tblProducts"
        Me.tblProducts.NoRefresh = False
        Me.tblProducts.Size = New System.Drawing.Size(600, 520)
        Me.tblProducts.TabIndex = 12
        Me.tblProducts.TableStyle = DorleVo.DmsTable.Style.Standard
        '
        'tabNotes
        '
        Me.tabNotes.Controls.Add(Me.DmsTextBox8)
        Me.tabNotes.Controls.Add(Me.Label11)
        Me.tabNotes.Controls.Add(Me.txtNotes)
        Me.tabNotes.Controls.Add(Me.Label8)
        Me.tabNotes.Name = "tabNotes"
        Me.tabNotes.Size = New System.Drawing.Size(746, 540)
        Me.tabNotes.Text = "Notes"
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.Amc = 18
        Me.DmsTextBox8.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(8, 168)
        Me.DmsTextBox8.MultiLine = True
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.RecordName = "Order"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(736, 80)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 14
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox8.Vmc = 0
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(8, 144)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 13)
        Me.Label11.TabIndex = 54
        Me.Label11.Text = "Internal Order Notes"
        Me.Label11.TextAlign = Nothing
        '
        'txtNotes
        '
        Me.txtNotes.Amc = 13
        Me.txtNotes.BackColor = System.Drawing.Color.Transparent
        Me.txtNotes.Enabled = False
        Me.txtNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNotes.IsSage = False
        Me.txtNotes.Location = New System.Drawing.Point(8, 48)
        Me.txtNotes.MultiLine = True
        Me.txtNotes.MultiLineSeperator = "ü"
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Password = False
        Me.txtNotes.RecordName = "Order"
        Me.txtNotes.SelectionStart = 0
        Me.txtNotes.Size = New System.Drawing.Size(736, 80)
        Me.txtNotes.Svmc = 0
        Me.txtNotes.TabIndex = 13
        Me.txtNotes.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtNotes.Vmc = 0
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(8, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 13)
        Me.Label8.TabIndex = 52
        Me.Label8.Text = "Supplier Order Notes"
        Me.Label8.TextAlign = Nothing
        '
        'frmPurchaseLedgerPoCyroniaPost
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(752, 598)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmPurchaseLedgerPoCyroniaPost"
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabDeliveryNote.ResumeLayout(False)
        Me.tabDeliveryNote.PerformLayout()
        Me.tabProducts.ResumeLayout(False)
        Me.tabNotes.ResumeLayout(False)
        Me.tabNotes.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabDeliveryNote As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabProducts As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabNotes As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents txtEstDate As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents txtNotes As DorleVo.DmsTextBox
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents tblProducts As DorleVo.DmsTable
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox11 As DorleVo.DmsTextBox
    Friend WithEvents Label13 As DorleVo.DmsLabel
End Class
