<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRetailMailOrderReport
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

    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents btnPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnExportCsv As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabSelection As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabReport As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents btnReport As DorleVo.DmsButton
    Friend WithEvents DmsReport1 As DorleVo.DmsReport
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents Label6 As DorleVo.DmsLabel
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRetailMailOrderReport))
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.btnExportCsv = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabSelection = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.btnReport = New DorleVo.DmsButton()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.tabReport = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsReport1 = New DorleVo.DmsReport()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabSelection.SuspendLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabReport.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 710)
        Me.StatusBar1.Size = New System.Drawing.Size(1016, 24)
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
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnPrint, Me.btnExportCsv, Me.btnClose, Me.BarButtonItem4})
        Me.RibbonControl1.LargeImages = Me.imgIcons
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 4
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Hide
        Me.RibbonControl1.Size = New System.Drawing.Size(1016, 93)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnPrint
        '
        Me.btnPrint.Caption = "Print"
        Me.btnPrint.Id = 0
        Me.btnPrint.LargeImageIndex = 15
        Me.btnPrint.Name = "btnPrint"
        '
        'btnExportCsv
        '
        Me.btnExportCsv.Caption = "Export to Spreadsheet"
        Me.btnExportCsv.Id = 1
        Me.btnExportCsv.LargeImageIndex = 8
        Me.btnExportCsv.Name = "btnExportCsv"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.Id = 2
        Me.btnClose.LargeImageIndex = 0
        Me.btnClose.Name = "btnClose"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "BarButtonItem4"
        Me.BarButtonItem4.Id = 3
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnPrint)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnExportCsv)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Report"
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(0, 104)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabSelection
        Me.TabControl1.Size = New System.Drawing.Size(1008, 600)
        Me.TabControl1.TabIndex = 2
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabSelection, Me.tabReport})
        '
        'tabSelection
        '
        Me.tabSelection.Controls.Add(Me.DmsTextBox6)
        Me.tabSelection.Controls.Add(Me.Label6)
        Me.tabSelection.Controls.Add(Me.DmsCheckBox1)
        Me.tabSelection.Controls.Add(Me.btnReport)
        Me.tabSelection.Controls.Add(Me.DmsTextBox5)
        Me.tabSelection.Controls.Add(Me.Label5)
        Me.tabSelection.Controls.Add(Me.DmsTextBox4)
        Me.tabSelection.Controls.Add(Me.Label4)
        Me.tabSelection.Controls.Add(Me.DmsTextBox3)
        Me.tabSelection.Controls.Add(Me.Label3)
        Me.tabSelection.Controls.Add(Me.DmsTextBox2)
        Me.tabSelection.Controls.Add(Me.DmsTextBox1)
        Me.tabSelection.Controls.Add(Me.Label2)
        Me.tabSelection.Controls.Add(Me.Label1)
        Me.tabSelection.Name = "tabSelection"
        Me.tabSelection.Size = New System.Drawing.Size(1002, 572)
        Me.tabSelection.Text = "Selection"
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 8
        Me.DmsTextBox6.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(424, 96)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "Report"
        Me.DmsTextBox6.SelectionStart = CType(0, Object)
        Me.DmsTextBox6.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 7
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.DmsTextBox6.Vmc = 0
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(320, 96)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Invoice No"
        Me.Label6.TextAlign = Nothing
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 7
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(16, 136)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Include Closed Orders ?"
        Me.DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.RecordName = "Report"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(272, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 11
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
        '
        'btnReport
        '
        Me.btnReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReport.Appearance.Options.UseFont = True
        Me.btnReport.DefaultButton = True
        Me.btnReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReport.Location = New System.Drawing.Point(560, 136)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(75, 23)
        Me.btnReport.TabIndex = 8
        Me.btnReport.Text = "Report"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 6
        Me.DmsTextBox5.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(120, 96)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "Report"
        Me.DmsTextBox5.SelectionStart = CType(0, Object)
        Me.DmsTextBox5.Size = New System.Drawing.Size(168, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 6
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.DmsTextBox5.Vmc = 0
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(16, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Customer Name"
        Me.Label5.TextAlign = Nothing
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 5
        Me.DmsTextBox4.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(424, 56)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "Report"
        Me.DmsTextBox4.SelectionStart = CType(0, Object)
        Me.DmsTextBox4.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 5
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.DmsTextBox4.Vmc = 0
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(320, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Order Ref"
        Me.Label4.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 4
        Me.DmsTextBox3.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(120, 56)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Report"
        Me.DmsTextBox3.SelectionStart = CType(0, Object)
        Me.DmsTextBox3.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 4
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.DmsTextBox3.Vmc = 0
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(16, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Order No"
        Me.Label3.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 3
        Me.DmsTextBox2.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(416, 16)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Report"
        Me.DmsTextBox2.SelectionStart = CType(0, Object)
        Me.DmsTextBox2.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 3
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.DmsDate
        Me.DmsTextBox2.Vmc = 0
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 2
        Me.DmsTextBox1.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(120, 16)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Report"
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(112, 34)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 2
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.DmsDate
        Me.DmsTextBox1.Vmc = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(320, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Date To"
        Me.Label2.TextAlign = Nothing
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Date From"
        Me.Label1.TextAlign = Nothing
        '
        'tabReport
        '
        Me.tabReport.Controls.Add(Me.DmsReport1)
        Me.tabReport.Name = "tabReport"
        Me.tabReport.Size = New System.Drawing.Size(1002, 572)
        Me.tabReport.Text = "Report"
        '
        'DmsReport1
        '
        Me.DmsReport1.AllowColumnMove = True
        Me.DmsReport1.AllowSort = True
        Me.DmsReport1.AllowUpdate = False
        Me.DmsReport1.AllowUpdateOnBlur = False
        Me.DmsReport1.AlternatingRows = False
        Me.DmsReport1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsReport1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsReport1.Appearance.Options.UseFont = True
        Me.DmsReport1.AutoFilter = True
        Me.DmsReport1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DmsReport1.CaptionHeight = 17
        Me.DmsReport1.CollapseColor = System.Drawing.Color.Black
        Me.DmsReport1.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport1.DataMember = ""
        Me.DmsReport1.DataSource = Nothing
        Me.DmsReport1.DataView = Nothing
        Me.DmsReport1.DmsDataControl = Nothing
        Me.DmsReport1.ExpandColor = System.Drawing.Color.Black
        Me.DmsReport1.FetchRowStyles = True
        Me.DmsReport1.FilterBar = False
        Me.DmsReport1.GroupBar = False
        Me.DmsReport1.GroupByCaption = "Drag a column header here to group by that column"
        Me.DmsReport1.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Yes
        Me.DmsReport1.Heading = "Report"
        Me.DmsReport1.Location = New System.Drawing.Point(8, 8)
        Me.DmsReport1.MarqueeStyle = Nothing
        Me.DmsReport1.MultiSelect = False
        Me.DmsReport1.Name = "DmsReport1"
        Me.DmsReport1.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport1.ScrollTrack = False
        Me.DmsReport1.ShowSelectedCell = True
        Me.DmsReport1.Size = New System.Drawing.Size(986, 558)
        Me.DmsReport1.SourceDataView = Nothing
        Me.DmsReport1.TabIndex = 0
        Me.DmsReport1.WrapCellPointer = True
        '
        'frmRetailMailOrderReport
        '
        Me.AcceptButton = Me.btnReport
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "frmRetailMailOrderReport"
        Me.Text = "Mail Order Report"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabSelection.ResumeLayout(False)
        Me.tabSelection.PerformLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabReport.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
