<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStockOrderView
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

    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents txtExpected As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents GroupBox2 As DorleVo.DmsGroupControl
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents btnStockedOnly As System.Windows.Forms.ToolBarButton
    Friend WithEvents btnAddPart As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbAddStockOrder As System.Windows.Forms.ToolBarButton
    Friend WithEvents btnPrint As System.Windows.Forms.ToolBarButton
    Friend WithEvents btnConfirmOrder As System.Windows.Forms.ToolBarButton
    Friend WithEvents btnEmailOrder As System.Windows.Forms.ToolBarButton
    Friend WithEvents btnExportOrder As System.Windows.Forms.ToolBarButton
    Friend WithEvents btnDeleteOrder As System.Windows.Forms.ToolBarButton
    Friend WithEvents btnCloseOrder As System.Windows.Forms.ToolBarButton
    Friend WithEvents rptParts As DorleVo.DmsReport
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents DmsAccountList1 As DorleVo.DmsAccountList
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStockOrderView))
        Dim DmsDataControl2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.txtExpected = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.DmsAccountList1 = New DorleVo.DmsAccountList()
        Me.GroupBox2 = New DorleVo.DmsGroupControl()
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.btnStockedOnly = New System.Windows.Forms.ToolBarButton()
        Me.btnAddPart = New System.Windows.Forms.ToolBarButton()
        Me.tbAddStockOrder = New System.Windows.Forms.ToolBarButton()
        Me.btnPrint = New System.Windows.Forms.ToolBarButton()
        Me.btnConfirmOrder = New System.Windows.Forms.ToolBarButton()
        Me.btnEmailOrder = New System.Windows.Forms.ToolBarButton()
        Me.btnExportOrder = New System.Windows.Forms.ToolBarButton()
        Me.btnDeleteOrder = New System.Windows.Forms.ToolBarButton()
        Me.btnCloseOrder = New System.Windows.Forms.ToolBarButton()
        Me.rptParts = New DorleVo.DmsReport()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 949)
        Me.StatusBar1.Size = New System.Drawing.Size(1988, 24)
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
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.DmsLabel1)
        Me.GroupBox1.Controls.Add(Me.DmsLookup1)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox7)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox6)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtExpected)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox5)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox4)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox1)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox3)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox2)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.DmsAccountList1)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1258, 187)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.Text = "Header"
        '
        'DmsLabel1
        '
        Me.DmsLabel1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(367, 122)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(98, 26)
        Me.DmsLabel1.TabIndex = 44
        Me.DmsLabel1.Text = "or Branch " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(for inter-branch)"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 20
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "Order"
        Me.DmsLookup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(471, 124)
        Me.DmsLookup1.LookupAmc = "1"
        Me.DmsLookup1.LookupFileName = "PARAMETERS"
        Me.DmsLookup1.LookupItemName = "BRANCH.LIST"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(456, 24)
        Me.DmsLookup1.Svmc = CType(0, Byte)
        Me.DmsLookup1.TabIndex = 43
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Vmc = CType(0, Byte)
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(367, 65)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 13)
        Me.Label6.TabIndex = 42
        Me.Label6.Text = "Date Confirmed"
        Me.Label6.TextAlign = Nothing
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.Amc = 15
        Me.DmsTextBox7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.Appearance.Options.UseFont = True
        Me.DmsTextBox7.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox7.DmsDataControl = Nothing
        Me.DmsTextBox7.Enabled = False
        Me.DmsTextBox7.IsModified = False
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(779, 33)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.RecordName = "Order"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(216, 24)
        Me.DmsTextBox7.Svmc = CType(0, Byte)
        Me.DmsTextBox7.TabIndex = 41
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.Standard
        Me.DmsTextBox7.Vmc = CType(0, Byte)
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 14
        Me.DmsTextBox6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.Appearance.Options.UseFont = True
        Me.DmsTextBox6.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox6.DmsDataControl = Nothing
        Me.DmsTextBox6.Enabled = False
        Me.DmsTextBox6.IsModified = False
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(677, 34)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "Order"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(76, 24)
        Me.DmsTextBox6.Svmc = CType(0, Byte)
        Me.DmsTextBox6.TabIndex = 40
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Standard
        Me.DmsTextBox6.Vmc = CType(0, Byte)
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(573, 34)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(79, 13)
        Me.Label8.TabIndex = 39
        Me.Label8.Text = "Date Auth. Req."
        Me.Label8.TextAlign = Nothing
        '
        'txtExpected
        '
        Me.txtExpected.Amc = 12
        Me.txtExpected.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtExpected.Appearance.Options.UseFont = True
        Me.txtExpected.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtExpected.DmsDataControl = Nothing
        Me.txtExpected.IsModified = False
        Me.txtExpected.IsSage = False
        Me.txtExpected.Location = New System.Drawing.Point(677, 64)
        Me.txtExpected.MultiLine = False
        Me.txtExpected.MultiLineSeperator = "ü"
        Me.txtExpected.Name = "txtExpected"
        Me.txtExpected.Password = False
        Me.txtExpected.RecordName = "Order"
        Me.txtExpected.SelectionStart = 0
        Me.txtExpected.Size = New System.Drawing.Size(96, 24)
        Me.txtExpected.Svmc = CType(0, Byte)
        Me.txtExpected.TabIndex = 38
        Me.txtExpected.Type = DorleVo.DmsTextBox.DataType.DateString
        Me.txtExpected.Vmc = CType(0, Byte)
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(573, 63)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 13)
        Me.Label4.TabIndex = 37
        Me.Label4.Text = "Date Expected"
        Me.Label4.TextAlign = Nothing
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 7
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.Enabled = False
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(471, 64)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "Order"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox5.Svmc = CType(0, Byte)
        Me.DmsTextBox5.TabIndex = 36
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.DateString
        Me.DmsTextBox5.Vmc = CType(0, Byte)
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 6
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.Enabled = False
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(471, 34)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "Order"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox4.Svmc = CType(0, Byte)
        Me.DmsTextBox4.TabIndex = 35
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.DateString
        Me.DmsTextBox4.Vmc = CType(0, Byte)
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 5
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = False
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(25, 121)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Round up on Pack?"
        Me.DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.RecordName = "Order"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(299, 20)
        Me.DmsCheckBox1.Svmc = CType(0, Byte)
        Me.DmsCheckBox1.TabIndex = 34
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = CType(0, Byte)
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 4
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.Enabled = False
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(132, 94)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Order"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(192, 24)
        Me.DmsTextBox3.Svmc = CType(0, Byte)
        Me.DmsTextBox3.TabIndex = 33
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Standard
        Me.DmsTextBox3.Vmc = CType(0, Byte)
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 3
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(132, 63)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Order"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(192, 24)
        Me.DmsTextBox2.Svmc = CType(0, Byte)
        Me.DmsTextBox2.TabIndex = 32
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Standard
        Me.DmsTextBox2.Vmc = CType(0, Byte)
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 2
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(132, 34)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Order"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(192, 24)
        Me.DmsTextBox1.Svmc = CType(0, Byte)
        Me.DmsTextBox1.TabIndex = 31
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Standard
        Me.DmsTextBox1.Vmc = CType(0, Byte)
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(28, 94)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 13)
        Me.Label3.TabIndex = 28
        Me.Label3.Text = "Franchise"
        Me.Label3.TextAlign = Nothing
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(367, 95)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 13)
        Me.Label7.TabIndex = 30
        Me.Label7.Text = "Supplier"
        Me.Label7.TextAlign = Nothing
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(28, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 13)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Order Ref"
        Me.Label1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(28, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 13)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "Manufacturer Ref"
        Me.Label2.TextAlign = Nothing
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(367, 34)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(65, 13)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "Date Created"
        Me.Label5.TextAlign = Nothing
        '
        'DmsAccountList1
        '
        Me.DmsAccountList1.AllCompanies = False
        Me.DmsAccountList1.Amc = 8
        Me.DmsAccountList1.DmsDataControl = Nothing
        Me.DmsAccountList1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAccountList1.Location = New System.Drawing.Point(471, 95)
        Me.DmsAccountList1.MinimumSize = New System.Drawing.Size(228, 0)
        Me.DmsAccountList1.Name = "DmsAccountList1"
        Me.DmsAccountList1.RecordName = "Order"
        Me.DmsAccountList1.Size = New System.Drawing.Size(282, 24)
        Me.DmsAccountList1.Svmc = CType(0, Byte)
        Me.DmsAccountList1.TabIndex = 42
        Me.DmsAccountList1.Type = DorleVo.DmsAccountList.AccountType._PLAcc
        Me.DmsAccountList1.Vmc = CType(0, Byte)
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.ToolBar1)
        Me.GroupBox2.Controls.Add(Me.rptParts)
        Me.GroupBox2.Location = New System.Drawing.Point(9, 205)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1258, 501)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.Text = "Details"
        '
        'ToolBar1
        '
        Me.ToolBar1.AutoSize = False
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.btnStockedOnly, Me.btnAddPart, Me.tbAddStockOrder, Me.btnPrint, Me.btnConfirmOrder, Me.btnEmailOrder, Me.btnExportOrder, Me.btnDeleteOrder, Me.btnCloseOrder})
        Me.ToolBar1.ButtonSize = New System.Drawing.Size(79, 36)
        Me.ToolBar1.Dock = System.Windows.Forms.DockStyle.Left
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.Location = New System.Drawing.Point(2, 23)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(80, 476)
        Me.ToolBar1.TabIndex = 1
        '
        'btnStockedOnly
        '
        Me.btnStockedOnly.Name = "btnStockedOnly"
        Me.btnStockedOnly.Tag = "0"
        Me.btnStockedOnly.Text = "Stocked Only"
        Me.btnStockedOnly.ToolTipText = "Remove Non Stocked Parts from Order"
        '
        'btnAddPart
        '
        Me.btnAddPart.Name = "btnAddPart"
        Me.btnAddPart.Tag = "1"
        Me.btnAddPart.Text = "Add Parts"
        '
        'tbAddStockOrder
        '
        Me.tbAddStockOrder.Name = "tbAddStockOrder"
        Me.tbAddStockOrder.Tag = "6"
        Me.tbAddStockOrder.Text = "Cust Ords"
        Me.tbAddStockOrder.ToolTipText = "Add Customer Orders to Order"
        '
        'btnPrint
        '
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Tag = "7"
        Me.btnPrint.Text = "Print"
        Me.btnPrint.ToolTipText = "Print Order"
        '
        'btnConfirmOrder
        '
        Me.btnConfirmOrder.Name = "btnConfirmOrder"
        Me.btnConfirmOrder.Tag = "2"
        Me.btnConfirmOrder.Text = "Confirm"
        Me.btnConfirmOrder.ToolTipText = "Confirm Stock Order"
        '
        'btnEmailOrder
        '
        Me.btnEmailOrder.Name = "btnEmailOrder"
        Me.btnEmailOrder.Tag = "8"
        Me.btnEmailOrder.Text = "Email"
        Me.btnEmailOrder.ToolTipText = "Email Order to Supplier"
        '
        'btnExportOrder
        '
        Me.btnExportOrder.Name = "btnExportOrder"
        Me.btnExportOrder.Tag = "3"
        Me.btnExportOrder.Text = "Export Order"
        '
        'btnDeleteOrder
        '
        Me.btnDeleteOrder.Name = "btnDeleteOrder"
        Me.btnDeleteOrder.Tag = "5"
        Me.btnDeleteOrder.Text = "Delete"
        Me.btnDeleteOrder.ToolTipText = "Delete Order"
        '
        'btnCloseOrder
        '
        Me.btnCloseOrder.Name = "btnCloseOrder"
        Me.btnCloseOrder.Tag = "4"
        Me.btnCloseOrder.Text = "Close"
        '
        'rptParts
        '
        Me.rptParts.AllowColumnMove = False
        Me.rptParts.AllowSort = True
        Me.rptParts.AllowUpdate = False
        Me.rptParts.AllowUpdateOnBlur = False
        Me.rptParts.AlternatingRows = False
        Me.rptParts.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rptParts.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptParts.Appearance.Options.UseFont = True
        Me.rptParts.AutoFilter = True
        Me.rptParts.AutoSize = True
        Me.rptParts.CaptionHeight = 17
        Me.rptParts.CollapseColor = System.Drawing.Color.Black
        Me.rptParts.ComboBoxSource = Nothing
        Me.rptParts.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptParts.DataMember = ""
        Me.rptParts.DataSource = Nothing
        Me.rptParts.DataView = Nothing
        DmsDataControl2.NoEvents = False
        DmsDataControl2.OperatingSilent = False
        DmsDataControl2.SessionId = ""
        Me.rptParts.DmsDataControl = DmsDataControl2
        Me.rptParts.ExpandColor = System.Drawing.Color.Black
        Me.rptParts.ExportInProgress = False
        Me.rptParts.FetchRowStyles = True
        Me.rptParts.FilterBar = False
        Me.rptParts.GroupBar = False
        Me.rptParts.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptParts.GroupSummary = DorleVo.DmsReport.GroupFooterMode.AutoIfGrouped
        Me.rptParts.Heading = "Report"
        Me.rptParts.Location = New System.Drawing.Point(92, 33)
        Me.rptParts.LookupDataSource = Nothing
        Me.rptParts.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptParts.MarqueeStyle = Nothing
        Me.rptParts.MultiSelect = False
        Me.rptParts.Name = "rptParts"
        Me.rptParts.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptParts.ScrollTrack = False
        Me.rptParts.ShowSelectedCell = True
        Me.rptParts.Size = New System.Drawing.Size(1155, 456)
        Me.rptParts.SourceDataView = Nothing
        Me.rptParts.TabIndex = 0
        Me.rptParts.ToolTipController = Nothing
        Me.rptParts.WrapCellPointer = True
        '
        'frmStockOrderView
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1278, 718)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmStockOrderView.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmStockOrderView"
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
