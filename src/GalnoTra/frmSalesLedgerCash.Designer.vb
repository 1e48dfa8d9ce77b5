Partial Class frmSalesLedgerCash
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSalesLedgerCash))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnAllocate = New DorleVo.DmsButton()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.txtAccount = New DorleVo.DmsAccountList()
        Me.btnCompleteBatch = New DorleVo.DmsButton()
        Me.tblCashAlloc = New DorleVo.DmsTable()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.txtCash = New System.Windows.Forms.TextBox()
        Me.txtUnAllocated = New System.Windows.Forms.TextBox()
        Me.txtAllocated = New System.Windows.Forms.TextBox()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.txtToAllocate = New System.Windows.Forms.TextBox()
        Me.btnPost = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.GroupBox1 = New DorleVo.DmsGroupControl()
        Me.txtBankAccount = New DorleVo.DmsLookup()
        Me.lblBank = New DorleVo.DmsLabel()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.txtNominalDate = New DorleVo.DmsTextBox()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.btnMakeDisc = New DorleVo.DmsButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.Panel1.SuspendLayout()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 816)
        Me.StatusBar1.Size = New System.Drawing.Size(936, 0)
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
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.btnAllocate)
        Me.Panel1.Controls.Add(Me.DmsTextBox3)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.DmsTextBox2)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.DmsLookup1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.DmsTextBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.txtAccount)
        Me.Panel1.Location = New System.Drawing.Point(9, 104)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1222, 168)
        Me.Panel1.TabIndex = 2
        '
        'btnAllocate
        '
        Me.btnAllocate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAllocate.Appearance.Options.UseFont = True
        Me.btnAllocate.DefaultButton = False
        Me.btnAllocate.DmsDataControl = Nothing
        Me.btnAllocate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAllocate.Location = New System.Drawing.Point(432, 138)
        Me.btnAllocate.Name = "btnAllocate"
        Me.btnAllocate.Size = New System.Drawing.Size(75, 24)
        Me.btnAllocate.TabIndex = 10
        Me.btnAllocate.Text = "&Allocate Cash"
        Me.btnAllocate.UseVisualStyleBackColor = False
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 5
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(144, 136)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "SlCash"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(240, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 9
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Normal
        Me.DmsTextBox3.Vmc = 0
        Me.DmsTextBox3.WordWrap = False
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(24, 134)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 13)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "Reference"
        Me.Label5.TextAlign = "MiddleLeft"
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 3
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(144, 74)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "SlCash"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 7
        Me.DmsTextBox2.TabStop = False
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(24, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 13)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Discount Allowed"
        Me.Label4.TextAlign = "MiddleLeft"
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 4
        Me.DmsLookup1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Appearance.Options.UseFont = True
        Me.DmsLookup1.DefaultValue = "4"
        Me.DmsLookup1.Description = New String() {"Credit/Debit/Charge Card", "Cash", "Cheque", "Direct Payment to Bank"}
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "SlCash"
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(144, 104)
        Me.DmsLookup1.LookupAmc = "0"
        Me.DmsLookup1.LookupData = ""
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = Nothing
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(232, 26)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 8
        Me.DmsLookup1.TabStop = False
        Me.DmsLookup1.Value = New String() {"1", "2", "3", "4"}
        Me.DmsLookup1.Vmc = 0
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(24, 102)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 13)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "Payment Type"
        Me.Label3.TextAlign = "MiddleLeft"
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(24, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(71, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "Cash Received"
        Me.Label2.TextAlign = "MiddleLeft"
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 2
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(144, 42)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "SlCash"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(96, 32)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 6
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(24, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Account"
        Me.Label1.TextAlign = "MiddleLeft"
        '
        'txtAccount
        '
        Me.txtAccount.AllCompanies = False
        Me.txtAccount.Amc = 1
        Me.txtAccount.DepartmentUsage = "ALL"
        Me.txtAccount.DmsDataControl = Nothing
        Me.txtAccount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAccount.Location = New System.Drawing.Point(144, 10)
        Me.txtAccount.MinimumSize = New System.Drawing.Size(228, 0)
        Me.txtAccount.Name = "txtAccount"
        Me.txtAccount.RecordName = "SlCash"
        Me.txtAccount.Size = New System.Drawing.Size(312, 32)
        Me.txtAccount.Svmc = 0
        Me.txtAccount.TabIndex = 5
        Me.txtAccount.Type = DorleVo.DmsAccountList.AccountType.CashAccount
        Me.txtAccount.Vmc = 0
        '
        'btnCompleteBatch
        '
        Me.btnCompleteBatch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCompleteBatch.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCompleteBatch.Appearance.Options.UseFont = True
        Me.btnCompleteBatch.DefaultButton = False
        Me.btnCompleteBatch.DmsDataControl = Nothing
        Me.btnCompleteBatch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCompleteBatch.Location = New System.Drawing.Point(1243, 228)
        Me.btnCompleteBatch.Name = "btnCompleteBatch"
        Me.btnCompleteBatch.Size = New System.Drawing.Size(96, 32)
        Me.btnCompleteBatch.TabIndex = 19
        Me.btnCompleteBatch.Text = "Complete &Batch"
        Me.btnCompleteBatch.UseVisualStyleBackColor = False
        '
        'tblCashAlloc
        '
        Me.tblCashAlloc.AllowManualSort = False
        Me.tblCashAlloc.AllowMultiSelect = False
        Me.tblCashAlloc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tblCashAlloc.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblCashAlloc.Appearance.Options.UseFont = True
        Me.tblCashAlloc.Backcolor = System.Drawing.Color.Empty
        Me.tblCashAlloc.Checked = False
        Me.tblCashAlloc.Cols = 0
        Me.tblCashAlloc.ColumnAutoSize = True
        Me.tblCashAlloc.DmsDataControl = Nothing
        Me.tblCashAlloc.Location = New System.Drawing.Point(9, 278)
        Me.tblCashAlloc.Name = "tblCashAlloc"
        Me.tblCashAlloc.NoRefresh = False
        Me.tblCashAlloc.Size = New System.Drawing.Size(1332, 354)
        Me.tblCashAlloc.TabIndex = 11
        Me.tblCashAlloc.TableStyle = DorleVo.DmsTable.Style.ColumnHeaders
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(12, 651)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Cash"
        Me.Label6.TextAlign = Nothing
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(132, 651)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 13)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Unallocated"
        Me.Label7.TextAlign = Nothing
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(260, 651)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(47, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Allocated "
        Me.Label8.TextAlign = Nothing
        '
        'txtCash
        '
        Me.txtCash.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtCash.BackColor = System.Drawing.Color.LightYellow
        Me.txtCash.Location = New System.Drawing.Point(9, 675)
        Me.txtCash.Name = "txtCash"
        Me.txtCash.ReadOnly = True
        Me.txtCash.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtCash.Size = New System.Drawing.Size(100, 21)
        Me.txtCash.TabIndex = 12
        '
        'txtUnAllocated
        '
        Me.txtUnAllocated.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtUnAllocated.BackColor = System.Drawing.Color.LightYellow
        Me.txtUnAllocated.Location = New System.Drawing.Point(129, 675)
        Me.txtUnAllocated.Name = "txtUnAllocated"
        Me.txtUnAllocated.ReadOnly = True
        Me.txtUnAllocated.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtUnAllocated.Size = New System.Drawing.Size(100, 21)
        Me.txtUnAllocated.TabIndex = 13
        '
        'txtAllocated
        '
        Me.txtAllocated.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtAllocated.BackColor = System.Drawing.Color.LightYellow
        Me.txtAllocated.Location = New System.Drawing.Point(257, 675)
        Me.txtAllocated.Name = "txtAllocated"
        Me.txtAllocated.ReadOnly = True
        Me.txtAllocated.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtAllocated.Size = New System.Drawing.Size(100, 21)
        Me.txtAllocated.TabIndex = 14
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.ImageAlign = Nothing
        Me.Label9.Location = New System.Drawing.Point(388, 651)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 13)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "To Allocate"
        Me.Label9.TextAlign = Nothing
        '
        'txtToAllocate
        '
        Me.txtToAllocate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtToAllocate.BackColor = System.Drawing.Color.LightYellow
        Me.txtToAllocate.Location = New System.Drawing.Point(385, 675)
        Me.txtToAllocate.Name = "txtToAllocate"
        Me.txtToAllocate.ReadOnly = True
        Me.txtToAllocate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtToAllocate.Size = New System.Drawing.Size(100, 21)
        Me.txtToAllocate.TabIndex = 15
        '
        'btnPost
        '
        Me.btnPost.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPost.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPost.Appearance.Options.UseFont = True
        Me.btnPost.DefaultButton = False
        Me.btnPost.DmsDataControl = Nothing
        Me.btnPost.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPost.Location = New System.Drawing.Point(1175, 667)
        Me.btnPost.Name = "btnPost"
        Me.btnPost.Size = New System.Drawing.Size(75, 23)
        Me.btnPost.TabIndex = 17
        Me.btnPost.Text = "&Post"
        Me.btnPost.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DmsDataControl = Nothing
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(1263, 667)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 18
        Me.btnCancel.Text = "C&ancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtBankAccount)
        Me.GroupBox1.Controls.Add(Me.lblBank)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox1)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox4)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.txtNominalDate)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1332, 88)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.Text = "Batch Details"
        '
        'txtBankAccount
        '
        Me.txtBankAccount.AllowCreate = False
        Me.txtBankAccount.Amc = 20
        Me.txtBankAccount.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBankAccount.Appearance.Options.UseFont = True
        Me.txtBankAccount.DefaultValue = "0"
        Me.txtBankAccount.Description = Nothing
        Me.txtBankAccount.DmsDataControl = Nothing
        Me.txtBankAccount.DmsRecordName = "Batch"
        Me.txtBankAccount.IsCompany = False
        Me.txtBankAccount.Location = New System.Drawing.Point(408, 57)
        Me.txtBankAccount.LookupAmc = "2"
        Me.txtBankAccount.LookupData = ""
        Me.txtBankAccount.LookupFileName = "PARAMETERS"
        Me.txtBankAccount.LookupItemName = Nothing
        Me.txtBankAccount.Name = "txtBankAccount"
        Me.txtBankAccount.Size = New System.Drawing.Size(272, 24)
        Me.txtBankAccount.Svmc = 0
        Me.txtBankAccount.TabIndex = 4
        Me.txtBankAccount.Value = Nothing
        Me.txtBankAccount.Vmc = 0
        '
        'lblBank
        '
        Me.lblBank.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBank.ImageAlign = Nothing
        Me.lblBank.Location = New System.Drawing.Point(289, 60)
        Me.lblBank.Name = "lblBank"
        Me.lblBank.Size = New System.Drawing.Size(65, 13)
        Me.lblBank.TabIndex = 8
        Me.lblBank.Text = "Bank Account"
        Me.lblBank.TextAlign = Nothing
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 1
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(14, 56)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Print Batch?"
        Me.DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.RecordName = "BatchPrint"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(145, 20)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 2
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 10
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.Enabled = False
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(408, 27)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "Batch"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(144, 25)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 3
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox4.Vmc = 0
        Me.DmsTextBox4.WordWrap = False
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(289, 30)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(54, 13)
        Me.Label12.TabIndex = 3
        Me.Label12.Text = "Batch Total"
        Me.Label12.TextAlign = Nothing
        '
        'txtNominalDate
        '
        Me.txtNominalDate.AIPrompt = ""
        Me.txtNominalDate.Amc = 1
        Me.txtNominalDate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNominalDate.Appearance.Options.UseFont = True
        Me.txtNominalDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtNominalDate.DmsDataControl = Nothing
        Me.txtNominalDate.IsModified = False
        Me.txtNominalDate.IsSage = False
        Me.txtNominalDate.Location = New System.Drawing.Point(144, 27)
        Me.txtNominalDate.MultiLine = False
        Me.txtNominalDate.MultiLineSeperator = "ü"
        Me.txtNominalDate.Name = "txtNominalDate"
        Me.txtNominalDate.Password = False
        Me.txtNominalDate.RecordName = "Batch"
        Me.txtNominalDate.SelectionStart = 0
        Me.txtNominalDate.Size = New System.Drawing.Size(120, 24)
        Me.txtNominalDate.Svmc = 0
        Me.txtNominalDate.TabIndex = 1
        Me.txtNominalDate.Type = DorleVo.DmsTextBox.DataType.DateTime
        Me.txtNominalDate.Vmc = 0
        Me.txtNominalDate.WordWrap = False
        '
        'Label10
        '
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.ImageAlign = Nothing
        Me.Label10.Location = New System.Drawing.Point(16, 30)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Nominal Date"
        Me.Label10.TextAlign = Nothing
        '
        'btnMakeDisc
        '
        Me.btnMakeDisc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnMakeDisc.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMakeDisc.Appearance.Options.UseFont = True
        Me.btnMakeDisc.DefaultButton = False
        Me.btnMakeDisc.DmsDataControl = Nothing
        Me.btnMakeDisc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMakeDisc.Location = New System.Drawing.Point(497, 675)
        Me.btnMakeDisc.Name = "btnMakeDisc"
        Me.btnMakeDisc.Size = New System.Drawing.Size(64, 23)
        Me.btnMakeDisc.TabIndex = 16
        Me.btnMakeDisc.Text = "Make Disc"
        Me.btnMakeDisc.UseVisualStyleBackColor = False
        '
        'PanelControl2
        '
        Me.PanelControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl2.Controls.Add(Me.GroupBox1)
        Me.PanelControl2.Controls.Add(Me.Panel1)
        Me.PanelControl2.Controls.Add(Me.btnCompleteBatch)
        Me.PanelControl2.Controls.Add(Me.btnMakeDisc)
        Me.PanelControl2.Controls.Add(Me.tblCashAlloc)
        Me.PanelControl2.Controls.Add(Me.btnCancel)
        Me.PanelControl2.Controls.Add(Me.Label6)
        Me.PanelControl2.Controls.Add(Me.btnPost)
        Me.PanelControl2.Controls.Add(Me.Label7)
        Me.PanelControl2.Controls.Add(Me.txtToAllocate)
        Me.PanelControl2.Controls.Add(Me.Label8)
        Me.PanelControl2.Controls.Add(Me.Label9)
        Me.PanelControl2.Controls.Add(Me.txtCash)
        Me.PanelControl2.Controls.Add(Me.txtAllocated)
        Me.PanelControl2.Controls.Add(Me.txtUnAllocated)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl2.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(1350, 709)
        Me.PanelControl2.TabIndex = 21
        '
        'frmSalesLedgerCash
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 709)
        Me.Controls.Add(Me.PanelControl2)
        Me.IconOptions.Icon = CType(resources.GetObject("frmSalesLedgerCash.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmSalesLedgerCash"
        Me.Text = "Sales Ledger Cash Post"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.PanelControl2, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents tblCashAlloc As DorleVo.DmsTable
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents txtCash As System.Windows.Forms.TextBox
    Friend WithEvents txtUnAllocated As System.Windows.Forms.TextBox
    Friend WithEvents txtAllocated As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents txtToAllocate As System.Windows.Forms.TextBox
    Friend WithEvents btnPost As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents btnCompleteBatch As DorleVo.DmsButton
    Friend WithEvents GroupBox1 As DorleVo.DmsGroupControl
    Friend WithEvents txtNominalDate As DorleVo.DmsTextBox
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents txtAccount As DorleVo.DmsAccountList
    Friend WithEvents btnAllocate As DorleVo.DmsButton
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents txtBankAccount As DorleVo.DmsLookup
    Friend WithEvents lblBank As DorleVo.DmsLabel
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnMakeDisc As DorleVo.DmsButton
End Class
