Partial Class frmRetailMailOrder
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents tabInvAdd As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents txtInvoiceTelNo As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsAddress1 As DorleVo.DmsAddress
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents tabDelAdd As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox11 As DorleVo.DmsTextBox
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents DmsAddress2 As DorleVo.DmsAddress
    Friend WithEvents DmsTextBox12 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox13 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox14 As DorleVo.DmsTextBox
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents rptProducts As DorleVo.DmsReport
    Friend WithEvents btnInvoice As DorleVo.DmsButton
    Friend WithEvents btnClose As DorleVo.DmsButton
    Friend WithEvents btnSelectAll As DorleVo.DmsButton
    Friend WithEvents tabProducts As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabNotes As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tblNotes As DorleVo.DmsTable
    Friend WithEvents DmsTextBox15 As DorleVo.DmsTextBox
    Friend WithEvents btnAddNote As DorleVo.DmsButton
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents btnPickNote As DorleVo.DmsButton
    Friend WithEvents tabInvHist As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rptInvHist As DorleVo.DmsReport
    Friend WithEvents tabReturns As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rptReturns As DorleVo.DmsReport
    Friend WithEvents btnCreateReturn As DorleVo.DmsButton
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRetailMailOrder))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabInvAdd = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.txtInvoiceTelNo = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.DmsAddress1 = New DorleVo.DmsAddress()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.tabDelAdd = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.DmsAddress2 = New DorleVo.DmsAddress()
        Me.DmsTextBox12 = New DorleVo.DmsTextBox()
        Me.DmsTextBox13 = New DorleVo.DmsTextBox()
        Me.DmsTextBox14 = New DorleVo.DmsTextBox()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.tabProducts = New DevExpress.XtraTab.XtraTabPage()
        Me.btnPickNote = New DorleVo.DmsButton()
        Me.btnInvoice = New DorleVo.DmsButton()
        Me.btnSelectAll = New DorleVo.DmsButton()
        Me.rptProducts = New DorleVo.DmsReport()
        Me.tabNotes = New DevExpress.XtraTab.XtraTabPage()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.btnAddNote = New DorleVo.DmsButton()
        Me.DmsTextBox15 = New DorleVo.DmsTextBox()
        Me.tblNotes = New DorleVo.DmsTable()
        Me.tabInvHist = New DevExpress.XtraTab.XtraTabPage()
        Me.rptInvHist = New DorleVo.DmsReport()
        Me.tabReturns = New DevExpress.XtraTab.XtraTabPage()
        Me.btnCreateReturn = New DorleVo.DmsButton()
        Me.rptReturns = New DorleVo.DmsReport()
        Me.btnClose = New DorleVo.DmsButton()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tabInvAdd.SuspendLayout()
        Me.tabDelAdd.SuspendLayout()
        Me.tabProducts.SuspendLayout()
        Me.tabNotes.SuspendLayout()
        Me.tabInvHist.SuspendLayout()
        Me.tabReturns.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 704)
        Me.StatusBar1.Size = New System.Drawing.Size(1072, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DmsTextBox5)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox4)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox3)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox2)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox1)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1000, 56)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Order Details"
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 5
        Me.DmsTextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox5.Enabled = False
        Me.DmsTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Location = New System.Drawing.Point(736, 24)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "MailOrder"
        Me.DmsTextBox5.SelectionStart = CType(0, Object)
        Me.DmsTextBox5.Size = New System.Drawing.Size(248, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 7
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Character
        Me.DmsTextBox5.Vmc = 3
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 5
        Me.DmsTextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox4.Enabled = False
        Me.DmsTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Location = New System.Drawing.Point(640, 24)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "MailOrder"
        Me.DmsTextBox4.SelectionStart = CType(0, Object)
        Me.DmsTextBox4.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 6
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Character
        Me.DmsTextBox4.Vmc = 2
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 5
        Me.DmsTextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox3.Enabled = False
        Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Location = New System.Drawing.Point(568, 24)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "MailOrder"
        Me.DmsTextBox3.SelectionStart = CType(0, Object)
        Me.DmsTextBox3.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 5
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Character
        Me.DmsTextBox3.Vmc = 1
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Empty
        Me.Label3.Location = New System.Drawing.Point(450, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 23)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Customer"
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 1
        Me.DmsTextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox2.Enabled = False
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Location = New System.Drawing.Point(320, 24)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "MailOrder"
        Me.DmsTextBox2.SelectionStart = CType(0, Object)
        Me.DmsTextBox2.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 3
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox2.Vmc = 0
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Empty
        Me.Label2.Location = New System.Drawing.Point(224, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Order Date"
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Location = New System.Drawing.Point(96, 24)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "OrderId"
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Character
        Me.DmsTextBox1.Vmc = 0
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Empty
        Me.Label1.Location = New System.Drawing.Point(8, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Order No"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.TabPages.Add(Me.tabInvAdd)
        Me.TabControl1.TabPages.Add(Me.tabDelAdd)
        Me.TabControl1.TabPages.Add(Me.tabProducts)
        Me.TabControl1.TabPages.Add(Me.tabNotes)
        Me.TabControl1.TabPages.Add(Me.tabInvHist)
        Me.TabControl1.TabPages.Add(Me.tabReturns)
        Me.TabControl1.Location = New System.Drawing.Point(8, 72)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(1000, 592)
        Me.TabControl1.TabIndex = 1
        '
        'tabInvAdd
        '
        Me.tabInvAdd.Controls.Add(Me.DmsTextBox6)
        Me.tabInvAdd.Controls.Add(Me.Label4)
        Me.tabInvAdd.Controls.Add(Me.txtInvoiceTelNo)
        Me.tabInvAdd.Controls.Add(Me.Label5)
        Me.tabInvAdd.Controls.Add(Me.DmsAddress1)
        Me.tabInvAdd.Controls.Add(Me.DmsTextBox7)
        Me.tabInvAdd.Controls.Add(Me.DmsTextBox8)
        Me.tabInvAdd.Controls.Add(Me.DmsTextBox9)
        Me.tabInvAdd.Controls.Add(Me.Label6)
        Me.tabInvAdd.Location = New System.Drawing.Point(4, 22)
        Me.tabInvAdd.Name = "tabInvAdd"
        Me.tabInvAdd.Size = New System.Drawing.Size(992, 566)
        Me.tabInvAdd.TabIndex = 0
        Me.tabInvAdd.Text = "Invoice Address"
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 7
        Me.DmsTextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Location = New System.Drawing.Point(112, 232)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "MailOrder"
        Me.DmsTextBox6.SelectionStart = CType(0, Object)
        Me.DmsTextBox6.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 18
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Character
        Me.DmsTextBox6.Vmc = 1
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Empty
        Me.Label4.Location = New System.Drawing.Point(16, 232)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 23)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Email Address"
        '
        'txtInvoiceTelNo
        '
        Me.txtInvoiceTelNo.Amc = 8
        Me.txtInvoiceTelNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvoiceTelNo.Location = New System.Drawing.Point(112, 200)
        Me.txtInvoiceTelNo.MultiLine = False
        Me.txtInvoiceTelNo.MultiLineSeperator = "ü"
        Me.txtInvoiceTelNo.Name = "txtInvoiceTelNo"
        Me.txtInvoiceTelNo.Password = False
        Me.txtInvoiceTelNo.RecordName = "MailOrder"
        Me.txtInvoiceTelNo.SelectionStart = CType(0, Object)
        Me.txtInvoiceTelNo.Size = New System.Drawing.Size(200, 24)
        Me.txtInvoiceTelNo.Svmc = 0
        Me.txtInvoiceTelNo.TabIndex = 16
        Me.txtInvoiceTelNo.Type = DorleVo.DmsTextBox.DataType.Character
        Me.txtInvoiceTelNo.Vmc = 0
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.Empty
        Me.Label5.Location = New System.Drawing.Point(16, 200)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 23)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Telephone No"
        '
        'DmsAddress1
        '
        Me.DmsAddress1.Amc = 6
        Me.DmsAddress1.DmsRecordName = "MailOrder"
        Me.DmsAddress1.Enabled = False
        Me.DmsAddress1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAddress1.Location = New System.Drawing.Point(16, 48)
        Me.DmsAddress1.Name = "DmsAddress1"
        Me.DmsAddress1.NonUK = False
        Me.DmsAddress1.PostCode = ""
        Me.DmsAddress1.SimplyPostCodeMessage = ""
        Me.DmsAddress1.Size = New System.Drawing.Size(296, 144)
        Me.DmsAddress1.TabIndex = 14
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.Amc = 5
        Me.DmsTextBox7.Enabled = False
        Me.DmsTextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Location = New System.Drawing.Point(314, 16)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.RecordName = "MailOrder"
        Me.DmsTextBox7.SelectionStart = CType(0, Object)
        Me.DmsTextBox7.Size = New System.Drawing.Size(264, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 13
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.Character
        Me.DmsTextBox7.Vmc = 3
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.Amc = 5
        Me.DmsTextBox8.Enabled = False
        Me.DmsTextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.Location = New System.Drawing.Point(192, 16)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.RecordName = "MailOrder"
        Me.DmsTextBox8.SelectionStart = CType(0, Object)
        Me.DmsTextBox8.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 12
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.Character
        Me.DmsTextBox8.Vmc = 2
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.Amc = 5
        Me.DmsTextBox9.Enabled = False
        Me.DmsTextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.Location = New System.Drawing.Point(112, 16)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.RecordName = "MailOrder"
        Me.DmsTextBox9.SelectionStart = CType(0, Object)
        Me.DmsTextBox9.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 11
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.Character
        Me.DmsTextBox9.Vmc = 1
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.Empty
        Me.Label6.Location = New System.Drawing.Point(16, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 23)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Name"
        '
        'tabDelAdd
        '
        Me.tabDelAdd.Controls.Add(Me.DmsTextBox10)
        Me.tabDelAdd.Controls.Add(Me.Label7)
        Me.tabDelAdd.Controls.Add(Me.DmsTextBox11)
        Me.tabDelAdd.Controls.Add(Me.Label8)
        Me.tabDelAdd.Controls.Add(Me.DmsAddress2)
        Me.tabDelAdd.Controls.Add(Me.DmsTextBox12)
        Me.tabDelAdd.Controls.Add(Me.DmsTextBox13)
        Me.tabDelAdd.Controls.Add(Me.DmsTextBox14)
        Me.tabDelAdd.Controls.Add(Me.Label9)
        Me.tabDelAdd.Location = New System.Drawing.Point(4, 22)
        Me.tabDelAdd.Name = "tabDelAdd"
        Me.tabDelAdd.Size = New System.Drawing.Size(992, 566)
        Me.tabDelAdd.TabIndex = 1
        Me.tabDelAdd.Text = "Delivery Address"
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.Amc = 11
        Me.DmsTextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.Location = New System.Drawing.Point(112, 232)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.RecordName = "MailOrder"
        Me.DmsTextBox10.SelectionStart = CType(0, Object)
        Me.DmsTextBox10.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 27
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.Character
        Me.DmsTextBox10.Vmc = 0
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.Empty
        Me.Label7.Location = New System.Drawing.Point(16, 232)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 23)
        Me.Label7.TabIndex = 26
        Me.Label7.Text = "Email Address"
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.Amc = 12
        Me.DmsTextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox11.Location = New System.Drawing.Point(112, 200)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.RecordName = "MailOrder"
        Me.DmsTextBox11.SelectionStart = CType(0, Object)
        Me.DmsTextBox11.Size = New System.Drawing.Size(200, 24)
        Me.DmsTextBox11.Svmc = 0
        Me.DmsTextBox11.TabIndex = 25
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.Character
        Me.DmsTextBox11.Vmc = 0
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.Empty
        Me.Label8.Location = New System.Drawing.Point(16, 200)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(100, 23)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "Telephone No"
        '
        'DmsAddress2
        '
        Me.DmsAddress2.Amc = 10
        Me.DmsAddress2.DmsRecordName = "MailOrder"
        Me.DmsAddress2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAddress2.Location = New System.Drawing.Point(16, 48)
        Me.DmsAddress2.Name = "DmsAddress2"
        Me.DmsAddress2.NonUK = False
        Me.DmsAddress2.PostCode = ""
        Me.DmsAddress2.SimplyPostCodeMessage = ""
        Me.DmsAddress2.Size = New System.Drawing.Size(296, 144)
        Me.DmsAddress2.TabIndex = 23
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.Amc = 9
        Me.DmsTextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox12.Location = New System.Drawing.Point(312, 16)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.RecordName = "MailOrder"
        Me.DmsTextBox12.SelectionStart = CType(0, Object)
        Me.DmsTextBox12.Size = New System.Drawing.Size(264, 24)
        Me.DmsTextBox12.Svmc = 0
        Me.DmsTextBox12.TabIndex = 22
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.Character
        Me.DmsTextBox12.Vmc = 3
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.Amc = 9
        Me.DmsTextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox13.Location = New System.Drawing.Point(192, 16)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.RecordName = "MailOrder"
        Me.DmsTextBox13.SelectionStart = CType(0, Object)
        Me.DmsTextBox13.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox13.Svmc = 0
        Me.DmsTextBox13.TabIndex = 21
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.Character
        Me.DmsTextBox13.Vmc = 2
        '
        'DmsTextBox14
        '
        Me.DmsTextBox14.Amc = 9
        Me.DmsTextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox14.Location = New System.Drawing.Point(112, 16)
        Me.DmsTextBox14.MultiLine = False
        Me.DmsTextBox14.MultiLineSeperator = "ü"
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.RecordName = "MailOrder"
        Me.DmsTextBox14.SelectionStart = CType(0, Object)
        Me.DmsTextBox14.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox14.Svmc = 0
        Me.DmsTextBox14.TabIndex = 20
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.Character
        Me.DmsTextBox14.Vmc = 1
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.Empty
        Me.Label9.Location = New System.Drawing.Point(16, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 23)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "Name"
        '
        'tabProducts
        '
        Me.tabProducts.Controls.Add(Me.btnPickNote)
        Me.tabProducts.Controls.Add(Me.btnInvoice)
        Me.tabProducts.Controls.Add(Me.btnSelectAll)
        Me.tabProducts.Controls.Add(Me.rptProducts)
        Me.tabProducts.Location = New System.Drawing.Point(4, 22)
        Me.tabProducts.Name = "tabProducts"
        Me.tabProducts.Size = New System.Drawing.Size(992, 566)
        Me.tabProducts.TabIndex = 2
        Me.tabProducts.Text = "Products Ordered"
        '
        'btnPickNote
        '
        Me.btnPickNote.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPickNote.BackColor = System.Drawing.Color.MediumBlue
        Me.btnPickNote.DefaultButton = False
        Me.btnPickNote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPickNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPickNote.ForeColor = System.Drawing.Color.White
        Me.btnPickNote.Location = New System.Drawing.Point(888, 56)
        Me.btnPickNote.Name = "btnPickNote"
        Me.btnPickNote.Size = New System.Drawing.Size(75, 23)
        Me.btnPickNote.TabIndex = 3
        Me.btnPickNote.Text = "Picking Note"
        Me.btnPickNote.UseVisualStyleBackColor = False
        '
        'btnInvoice
        '
        Me.btnInvoice.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInvoice.BackColor = System.Drawing.Color.MediumBlue
        Me.btnInvoice.DefaultButton = False
        Me.btnInvoice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInvoice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInvoice.ForeColor = System.Drawing.Color.White
        Me.btnInvoice.Location = New System.Drawing.Point(888, 96)
        Me.btnInvoice.Name = "btnInvoice"
        Me.btnInvoice.Size = New System.Drawing.Size(75, 23)
        Me.btnInvoice.TabIndex = 2
        Me.btnInvoice.Text = "Invoice"
        Me.btnInvoice.UseVisualStyleBackColor = False
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSelectAll.BackColor = System.Drawing.Color.MediumBlue
        Me.btnSelectAll.DefaultButton = False
        Me.btnSelectAll.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSelectAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelectAll.ForeColor = System.Drawing.Color.White
        Me.btnSelectAll.Location = New System.Drawing.Point(888, 16)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(75, 23)
        Me.btnSelectAll.TabIndex = 1
        Me.btnSelectAll.Text = "Select All"
        Me.btnSelectAll.UseVisualStyleBackColor = False
        '
        'rptProducts
        '
        Me.rptProducts.AllowColumnMove = False
        Me.rptProducts.AllowSort = True
        Me.rptProducts.AllowUpdate = False
        Me.rptProducts.AllowUpdateOnBlur = False
        Me.rptProducts.AlternatingRows = False
        Me.rptProducts.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptProducts.AutoFilter = True
        Me.rptProducts.CaptionHeight = 17
        Me.rptProducts.CollapseColor = System.Drawing.Color.Black
        Me.rptProducts.DataMember = ""
        Me.rptProducts.DataSource = Nothing
        Me.rptProducts.DataView = Nothing
        Me.rptProducts.DmsDataControl = Nothing
        Me.rptProducts.ExpandColor = System.Drawing.Color.Black
        Me.rptProducts.FetchRowStyles = True
        Me.rptProducts.FilterBar = False
        Me.rptProducts.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptProducts.GroupBar = False
        Me.rptProducts.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptProducts.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Bottom
        Me.rptProducts.Heading = "Report"
        Me.rptProducts.Location = New System.Drawing.Point(8, 8)
        Me.rptProducts.MarqueeStyle = Nothing
        Me.rptProducts.MultiSelect = False
        Me.rptProducts.Name = "rptProducts"
        Me.rptProducts.ScrollTrack = False
        Me.rptProducts.ShowSelectedCell = True
        Me.rptProducts.Size = New System.Drawing.Size(848, 552)
        Me.rptProducts.SourceDataView = Nothing
        Me.rptProducts.TabIndex = 0
        Me.rptProducts.WrapCellPointer = True
        '
        'tabNotes
        '
        Me.tabNotes.Controls.Add(Me.Label10)
        Me.tabNotes.Controls.Add(Me.btnAddNote)
        Me.tabNotes.Controls.Add(Me.DmsTextBox15)
        Me.tabNotes.Controls.Add(Me.tblNotes)
        Me.tabNotes.Location = New System.Drawing.Point(4, 22)
        Me.tabNotes.Name = "tabNotes"
        Me.tabNotes.Size = New System.Drawing.Size(992, 566)
        Me.tabNotes.TabIndex = 3
        Me.tabNotes.Text = "Notes"
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.Color.Empty
        Me.Label10.Location = New System.Drawing.Point(16, 464)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 23)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Note"
        '
        'btnAddNote
        '
        Me.btnAddNote.BackColor = System.Drawing.Color.MediumBlue
        Me.btnAddNote.DefaultButton = False
        Me.btnAddNote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddNote.ForeColor = System.Drawing.Color.White
        Me.btnAddNote.Location = New System.Drawing.Point(880, 464)
        Me.btnAddNote.Name = "btnAddNote"
        Me.btnAddNote.Size = New System.Drawing.Size(75, 23)
        Me.btnAddNote.TabIndex = 2
        Me.btnAddNote.Text = "Add"
        Me.btnAddNote.UseVisualStyleBackColor = False
        '
        'DmsTextBox15
        '
        Me.DmsTextBox15.Amc = 1
        Me.DmsTextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox15.Location = New System.Drawing.Point(176, 464)
        Me.DmsTextBox15.MultiLine = False
        Me.DmsTextBox15.MultiLineSeperator = "ü"
        Me.DmsTextBox15.Name = "DmsTextBox15"
        Me.DmsTextBox15.Password = False
        Me.DmsTextBox15.RecordName = "Note"
        Me.DmsTextBox15.SelectionStart = CType(0, Object)
        Me.DmsTextBox15.Size = New System.Drawing.Size(648, 24)
        Me.DmsTextBox15.Svmc = 0
        Me.DmsTextBox15.TabIndex = 1
        Me.DmsTextBox15.Type = DorleVo.DmsTextBox.DataType.Character
        Me.DmsTextBox15.Vmc = 0
        '
        'tblNotes
        '
        Me.tblNotes.AllowManualSort = False
        Me.tblNotes.AllowMultiSelect = False
        Me.tblNotes.Backcolor = System.Drawing.Color.Empty
        Me.tblNotes.Checked = False
        Me.tblNotes.Cols = 0
        Me.tblNotes.ColumnAutoSize = True
        Me.tblNotes.DmsDataControl = Nothing
        Me.tblNotes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblNotes.Location = New System.Drawing.Point(8, 8)
        Me.tblNotes.Name = "tblNotes"
        Me.tblNotes.NoRefresh = False
        Me.tblNotes.Size = New System.Drawing.Size(976, 432)
        Me.tblNotes.TabIndex = 0
        Me.tblNotes.TableStyle = DorleVo.DmsTable.Style.List
        '
        'tabInvHist
        '
        Me.tabInvHist.AutoScroll = True
        Me.tabInvHist.Controls.Add(Me.rptInvHist)
        Me.tabInvHist.Location = New System.Drawing.Point(4, 22)
        Me.tabInvHist.Name = "tabInvHist"
        Me.tabInvHist.Size = New System.Drawing.Size(992, 566)
        Me.tabInvHist.TabIndex = 4
        Me.tabInvHist.Text = "Invoice History"
        '
        'rptInvHist
        '
        Me.rptInvHist.AllowColumnMove = False
        Me.rptInvHist.AllowSort = True
        Me.rptInvHist.AllowUpdate = False
        Me.rptInvHist.AllowUpdateOnBlur = False
        Me.rptInvHist.AlternatingRows = False
        Me.rptInvHist.AutoFilter = True
        Me.rptInvHist.CaptionHeight = 17
        Me.rptInvHist.CollapseColor = System.Drawing.Color.Black
        Me.rptInvHist.DataMember = ""
        Me.rptInvHist.DataSource = Nothing
        Me.rptInvHist.DataView = Nothing
        Me.rptInvHist.DmsDataControl = Nothing
        Me.rptInvHist.ExpandColor = System.Drawing.Color.Black
        Me.rptInvHist.FetchRowStyles = True
        Me.rptInvHist.FilterBar = False
        Me.rptInvHist.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptInvHist.GroupBar = False
        Me.rptInvHist.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptInvHist.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Bottom
        Me.rptInvHist.Heading = "Report"
        Me.rptInvHist.Location = New System.Drawing.Point(8, 8)
        Me.rptInvHist.MarqueeStyle = Nothing
        Me.rptInvHist.MultiSelect = False
        Me.rptInvHist.Name = "rptInvHist"
        Me.rptInvHist.ScrollTrack = False
        Me.rptInvHist.ShowSelectedCell = True
        Me.rptInvHist.Size = New System.Drawing.Size(976, 544)
        Me.rptInvHist.SourceDataView = Nothing
        Me.rptInvHist.TabIndex = 0
        Me.rptInvHist.WrapCellPointer = True
        '
        'tabReturns
        '
        Me.tabReturns.Controls.Add(Me.btnCreateReturn)
        Me.tabReturns.Controls.Add(Me.rptReturns)
        Me.tabReturns.Location = New System.Drawing.Point(4, 22)
        Me.tabReturns.Name = "tabReturns"
        Me.tabReturns.Size = New System.Drawing.Size(992, 566)
        Me.tabReturns.TabIndex = 5
        Me.tabReturns.Text = "Returns"
        '
        'btnCreateReturn
        '
        Me.btnCreateReturn.BackColor = System.Drawing.Color.MediumBlue
        Me.btnCreateReturn.DefaultButton = False
        Me.btnCreateReturn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreateReturn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreateReturn.ForeColor = System.Drawing.Color.White
        Me.btnCreateReturn.Location = New System.Drawing.Point(696, 16)
        Me.btnCreateReturn.Name = "btnCreateReturn"
        Me.btnCreateReturn.Size = New System.Drawing.Size(75, 23)
        Me.btnCreateReturn.TabIndex = 1
        Me.btnCreateReturn.Text = "Create"
        Me.btnCreateReturn.UseVisualStyleBackColor = False
        '
        'rptReturns
        '
        Me.rptReturns.AllowColumnMove = False
        Me.rptReturns.AllowSort = False
        Me.rptReturns.AllowUpdate = False
        Me.rptReturns.AllowUpdateOnBlur = False
        Me.rptReturns.AlternatingRows = False
        Me.rptReturns.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.rptReturns.AutoFilter = True
        Me.rptReturns.CaptionHeight = 17
        Me.rptReturns.CollapseColor = System.Drawing.Color.Black
        Me.rptReturns.DataMember = ""
        Me.rptReturns.DataSource = Nothing
        Me.rptReturns.DataView = Nothing
        Me.rptReturns.DmsDataControl = Nothing
        Me.rptReturns.ExpandColor = System.Drawing.Color.Black
        Me.rptReturns.FetchRowStyles = True
        Me.rptReturns.FilterBar = False
        Me.rptReturns.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptReturns.GroupBar = False
        Me.rptReturns.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptReturns.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Bottom
        Me.rptReturns.Heading = "Report"
        Me.rptReturns.Location = New System.Drawing.Point(8, 8)
        Me.rptReturns.MarqueeStyle = Nothing
        Me.rptReturns.MultiSelect = False
        Me.rptReturns.Name = "rptReturns"
        Me.rptReturns.ScrollTrack = False
        Me.rptReturns.ShowSelectedCell = True
        Me.rptReturns.Size = New System.Drawing.Size(664, 536)
        Me.rptReturns.SourceDataView = Nothing
        Me.rptReturns.TabIndex = 0
        Me.rptReturns.WrapCellPointer = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.BackColor = System.Drawing.Color.MediumBlue
        Me.btnClose.DefaultButton = False
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.ForeColor = System.Drawing.Color.White
        Me.btnClose.Location = New System.Drawing.Point(912, 672)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.ForeColor = System.Drawing.Color.Empty
        Me.Label11.Location = New System.Drawing.Point(632, 672)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 23)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "Status"
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 41
        Me.DmsLookup1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsLookup1.DefaultValue = "2"
        Me.DmsLookup1.Description = New String() {"New", "Pending", "On Order", "Being Picked", "Awaiting Payment"}
        Me.DmsLookup1.DmsRecordName = "MailOrder"
        Me.DmsLookup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Location = New System.Drawing.Point(696, 672)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = Nothing
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(184, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 5
        Me.DmsLookup1.Value = New String() {"1", "2", "3", "4", "5"}
        Me.DmsLookup1.Vmc = 0
        '
        'frmRetailMailOrder
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.ControlBox = False
        Me.Controls.Add(Me.DmsLookup1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnClose)
        Me.Name = "frmRetailMailOrder"
        Me.Text = "Mail Order Display"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.Label11, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.tabInvAdd.ResumeLayout(False)
        Me.tabDelAdd.ResumeLayout(False)
        Me.tabProducts.ResumeLayout(False)
        Me.tabNotes.ResumeLayout(False)
        Me.tabInvHist.ResumeLayout(False)
        Me.tabReturns.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
