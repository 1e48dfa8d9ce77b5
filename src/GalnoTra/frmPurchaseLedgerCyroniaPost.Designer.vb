Partial Class frmPurchaseLedgerCyroniaPost
    Inherits TalvoTia.frmDmsBase

#Enable Warning BC42105, BC42106, BC42107
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents allocated As DorleVo.DmsTextBox
#Enable Warning BC42105, BC42106, BC42107
    Friend WithEvents rptCyronia As DorleVo.DmsReport
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents btnClose As DorleVo.DmsButton
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents txtGiNo As DorleVo.DmsTextBox
    Friend WithEvents txtOrderNo As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents btnCancel As DorleVo.DmsButton

    'UserControl overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region " Windows Form Designer generated code "
    Private components As System.ComponentModel.IContainer
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPurchaseLedgerCyroniaPost))
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.rptCyronia = New DorleVo.DmsReport()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.btnClose = New DorleVo.DmsButton()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.txtGiNo = New DorleVo.DmsTextBox()
        Me.txtOrderNo = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.allocated = New DorleVo.DmsTextBox()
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
        'rptCyronia
        '
        Me.rptCyronia.AllowColumnMove = False
        Me.rptCyronia.AllowSort = False
        Me.rptCyronia.AllowUpdate = True
        Me.rptCyronia.AllowUpdateOnBlur = False
        Me.rptCyronia.AlternatingRows = True
        Me.rptCyronia.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rptCyronia.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptCyronia.Appearance.Options.UseFont = True
        Me.rptCyronia.AutoFilter = True
        Me.rptCyronia.CaptionHeight = 17
        Me.rptCyronia.CollapseColor = System.Drawing.Color.Black
        Me.rptCyronia.ComboBoxSource = Nothing
        Me.rptCyronia.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptCyronia.DataMember = ""
        Me.rptCyronia.DataSource = Nothing
        Me.rptCyronia.DataView = Nothing
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = Nothing
        Me.rptCyronia.DmsDataControl = clsDmsData1
        Me.rptCyronia.ExpandColor = System.Drawing.Color.Black
        Me.rptCyronia.ExportInProgress = False
        Me.rptCyronia.FetchRowStyles = True
        Me.rptCyronia.FilterBar = False
        Me.rptCyronia.GroupBar = False
        Me.rptCyronia.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptCyronia.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Bottom
        Me.rptCyronia.Heading = "Report"
        Me.rptCyronia.Location = New System.Drawing.Point(9, 84)
        Me.rptCyronia.LookupDataSource = Nothing
        Me.rptCyronia.MainViewStyle = DorleVo.DmsReport.ViewStyles.Table
        Me.rptCyronia.MarqueeStyle = Nothing
        Me.rptCyronia.MultiSelect = False
        Me.rptCyronia.Name = "rptCyronia"
        Me.rptCyronia.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptCyronia.ScrollTrack = False
        Me.rptCyronia.ShowSelectedCell = True
        Me.rptCyronia.Size = New System.Drawing.Size(1332, 619)
        Me.rptCyronia.SourceDataView = Nothing
        Me.rptCyronia.TabIndex = 7
        Me.rptCyronia.ToolTipController = Nothing
        Me.rptCyronia.WrapCellPointer = True
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Account No"
        Me.Label1.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.AIPrompt = ""
        Me.DmsTextBox1.Amc = 4
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif",
                                                                 8.25!,
                                                                 System.Drawing.FontStyle.Regular,
                                                                 System.Drawing.GraphicsUnit.Point,
                                                                 CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.HintText = ""
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(99, 16)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.ReadOnly = False
        Me.DmsTextBox1.RecordName = "Invoice"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.dstring
        Me.DmsTextBox1.Vmc = 0
        Me.DmsTextBox1.WordWrap = False
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(708, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(91, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Amount to Allocate"
        Me.Label2.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.AIPrompt = ""
        Me.DmsTextBox2.Amc = 20
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif",
                                                                 8.25!,
                                                                 System.Drawing.FontStyle.Regular,
                                                                 System.Drawing.GraphicsUnit.Point,
                                                                 CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.Enabled = False
        Me.DmsTextBox2.HintText = ""
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(805, 45)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.ReadOnly = False
        Me.DmsTextBox2.RecordName = "Invoice"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 5
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.damount
        Me.DmsTextBox2.Vmc = 0
        Me.DmsTextBox2.WordWrap = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif",
                                                              8.25!,
                                                              System.Drawing.FontStyle.Regular,
                                                              System.Drawing.GraphicsUnit.Point,
                                                              CType(0, Byte))
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnClose.Appearance.Options.UseBackColor = True
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.DefaultButton = False
        Me.btnClose.DmsDataControl = Nothing
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(1225, 18)
        Me.btnClose.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 9
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(8, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(69, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Goods In Note"
        Me.Label3.TextAlign = Nothing
        '
        'txtGiNo
        '
        Me.txtGiNo.AIPrompt = ""
        Me.txtGiNo.Amc = 1
        Me.txtGiNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif",
                                                             8.25!,
                                                             System.Drawing.FontStyle.Regular,
                                                             System.Drawing.GraphicsUnit.Point,
                                                             CType(0, Byte))
        Me.txtGiNo.Appearance.Options.UseFont = True
        Me.txtGiNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtGiNo.DmsDataControl = Nothing
        Me.txtGiNo.HintText = ""
        Me.txtGiNo.IsModified = False
        Me.txtGiNo.IsSage = False
        Me.txtGiNo.Location = New System.Drawing.Point(99, 45)
        Me.txtGiNo.MultiLine = False
        Me.txtGiNo.MultiLineSeperator = "ü"
        Me.txtGiNo.Name = "txtGiNo"
        Me.txtGiNo.Password = False
        Me.txtGiNo.ReadOnly = False
        Me.txtGiNo.RecordName = "Search"
        Me.txtGiNo.SelectionStart = 0
        Me.txtGiNo.Size = New System.Drawing.Size(64, 24)
        Me.txtGiNo.Svmc = 0
        Me.txtGiNo.TabIndex = 2
        Me.txtGiNo.Type = DorleVo.DmsTextBox.DataType.dstring
        Me.txtGiNo.Vmc = 0
        Me.txtGiNo.WordWrap = False
        '
        'txtOrderNo
        '
        Me.txtOrderNo.AIPrompt = ""
        Me.txtOrderNo.Amc = 2
        Me.txtOrderNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif",
                                                                8.25!,
                                                                System.Drawing.FontStyle.Regular,
                                                                System.Drawing.GraphicsUnit.Point,
                                                                CType(0, Byte))
        Me.txtOrderNo.Appearance.Options.UseFont = True
        Me.txtOrderNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtOrderNo.DmsDataControl = Nothing
        Me.txtOrderNo.HintText = ""
        Me.txtOrderNo.IsModified = False
        Me.txtOrderNo.IsSage = False
        Me.txtOrderNo.Location = New System.Drawing.Point(243, 45)
        Me.txtOrderNo.MultiLine = False
        Me.txtOrderNo.MultiLineSeperator = "ü"
        Me.txtOrderNo.Name = "txtOrderNo"
        Me.txtOrderNo.Password = False
        Me.txtOrderNo.ReadOnly = False
        Me.txtOrderNo.RecordName = "Search"
        Me.txtOrderNo.SelectionStart = 0
        Me.txtOrderNo.Size = New System.Drawing.Size(64, 24)
        Me.txtOrderNo.Svmc = 0
        Me.txtOrderNo.TabIndex = 3
        Me.txtOrderNo.Type = DorleVo.DmsTextBox.DataType.dstring
        Me.txtOrderNo.Vmc = 0
        Me.txtOrderNo.WordWrap = False
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(182, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(44, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Order No"
        Me.Label4.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.AIPrompt = ""
        Me.DmsTextBox3.Amc = 3
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif",
                                                                 8.25!,
                                                                 System.Drawing.FontStyle.Regular,
                                                                 System.Drawing.GraphicsUnit.Point,
                                                                 CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.HintText = ""
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(409, 45)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.ReadOnly = False
        Me.DmsTextBox3.RecordName = "Search"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 4
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.dstring
        Me.DmsTextBox3.Vmc = 0
        Me.DmsTextBox3.WordWrap = False
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(322, 46)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(81, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Delivery Note No"
        Me.Label5.TextAlign = Nothing
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.AIPrompt = ""
        Me.DmsTextBox4.Amc = 4
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif",
                                                                 8.25!,
                                                                 System.Drawing.FontStyle.Regular,
                                                                 System.Drawing.GraphicsUnit.Point,
                                                                 CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.HintText = ""
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(594, 46)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.ReadOnly = False
        Me.DmsTextBox4.RecordName = "Search"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(104, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 6
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.dstring
        Me.DmsTextBox4.Vmc = 0
        Me.DmsTextBox4.WordWrap = False
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(537, 45)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "Invoice No"
        Me.Label6.TextAlign = Nothing
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif",
                                                               8.25!,
                                                               System.Drawing.FontStyle.Regular,
                                                               System.Drawing.GraphicsUnit.Point,
                                                               CType(0, Byte))
        Me.btnCancel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Appearance.Options.UseBackColor = True
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.Appearance.Options.UseForeColor = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DmsDataControl = Nothing
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(1225, 49)
        Me.btnCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif",
                                                                8.25!,
                                                                System.Drawing.FontStyle.Regular,
                                                                System.Drawing.GraphicsUnit.Point,
                                                                CType(0, Byte))
        Me.DmsButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton1.Appearance.Options.UseBackColor = True
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.Appearance.Options.UseForeColor = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(901, 18)
        Me.DmsButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(84, 23)
        Me.DmsButton1.TabIndex = 14
        Me.DmsButton1.Text = "Edit Allocated"
        Me.DmsButton1.UseVisualStyleBackColor = False
        Me.DmsButton1.Visible = False
        '
        'allocated
        '
        Me.allocated.AIPrompt = ""
        Me.allocated.Amc = 1
        Me.allocated.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif",
                                                               8.25!,
                                                               System.Drawing.FontStyle.Regular,
                                                               System.Drawing.GraphicsUnit.Point,
                                                               CType(0, Byte))
        Me.allocated.Appearance.Options.UseFont = True
        Me.allocated.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.allocated.DmsDataControl = Nothing
        Me.allocated.Enabled = False
        Me.allocated.HintText = ""
        Me.allocated.IsModified = False
        Me.allocated.IsSage = False
        Me.allocated.Location = New System.Drawing.Point(901, 47)
        Me.allocated.MultiLine = False
        Me.allocated.MultiLineSeperator = "ü"
        Me.allocated.Name = "allocated"
        Me.allocated.Password = False
        Me.allocated.ReadOnly = False
        Me.allocated.RecordName = "ttmp"
        Me.allocated.SelectionStart = 0
        Me.allocated.Size = New System.Drawing.Size(83, 24)
        Me.allocated.Svmc = 0
        Me.allocated.TabIndex = 15
        Me.allocated.Type = DorleVo.DmsTextBox.DataType.dnumeric
        Me.allocated.Visible = False
        Me.allocated.Vmc = 0
        Me.allocated.WordWrap = False
        '
        'frmPurchaseLedgerCyroniaPost
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 709)
        Me.ControlBox = False
        Me.Controls.Add(Me.allocated)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.DmsTextBox4)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtOrderNo)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtGiNo)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.rptCyronia)
        Me.IconOptions.Icon = CType(resources.GetObject("frmPurchaseLedgerCyroniaPost.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmPurchaseLedgerCyroniaPost.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmPurchaseLedgerCyroniaPost"
        Me.Text = "CYRONIA Allocation [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.rptCyronia, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.txtGiNo, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.txtOrderNo, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox4, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.Controls.SetChildIndex(Me.allocated, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
