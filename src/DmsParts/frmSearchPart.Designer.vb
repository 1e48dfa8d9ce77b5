<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmSearchPart
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabPart As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabAwning As DevExpress.XtraTab.XtraTabPage
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents DmsReport1 As DorleVo.DmsReport
    Friend WithEvents btnSearch As DorleVo.DmsButton
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents rptAwnings As DorleVo.DmsReport
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents DmsLookup2 As DorleVo.DmsLookup
    Friend WithEvents DmsLookup3 As DorleVo.DmsLookup
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents btnAwningSearch As DorleVo.DmsButton
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSearchPart))
        Me.TabControl1 = New DorleVo.NavTabControl
        Me.tabPart = New DevExpress.XtraTab.XtraTabPage
        Me.DmsReport1 = New DorleVo.DmsReport
        Me.btnSearch = New DorleVo.DmsButton
        Me.DmsTextBox1 = New DorleVo.DmsTextBox
        Me.Label1 = New DorleVo.DmsLabel
        Me.tabAwning = New DevExpress.XtraTab.XtraTabPage
        Me.btnAwningSearch = New DorleVo.DmsButton
        Me.DmsTextBox3 = New DorleVo.DmsTextBox
        Me.DmsTextBox2 = New DorleVo.DmsTextBox
        Me.DmsLookup3 = New DorleVo.DmsLookup
        Me.DmsLookup2 = New DorleVo.DmsLookup
        Me.DmsLookup1 = New DorleVo.DmsLookup
        Me.rptAwnings = New DorleVo.DmsReport
        Me.Label6 = New DorleVo.DmsLabel
        Me.Label5 = New DorleVo.DmsLabel
        Me.Label4 = New DorleVo.DmsLabel
        Me.Label3 = New DorleVo.DmsLabel
        Me.Label2 = New DorleVo.DmsLabel
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabPart.SuspendLayout()
        Me.tabAwning.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 450)
        Me.StatusBar1.Size = New System.Drawing.Size(68, 0)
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
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(9, 9)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabPart
        Me.TabControl1.Size = New System.Drawing.Size(790, 460)
        Me.TabControl1.TabIndex = 5
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabPart, Me.tabAwning})
        '
        'tabPart
        '
        Me.tabPart.Controls.Add(Me.DmsReport1)
        Me.tabPart.Controls.Add(Me.btnSearch)
        Me.tabPart.Controls.Add(Me.DmsTextBox1)
        Me.tabPart.Controls.Add(Me.Label1)
        Me.tabPart.Name = "tabPart"
        Me.tabPart.Size = New System.Drawing.Size(784, 432)
        Me.tabPart.Text = "Part Search"
        '
        'DmsReport1
        '
        Me.DmsReport1.AllowColumnMove = True
        Me.DmsReport1.AllowSort = True
        Me.DmsReport1.AllowUpdate = False
        Me.DmsReport1.AllowUpdateOnBlur = False
        Me.DmsReport1.AlternatingRows = False
        Me.DmsReport1.AutoFilter = True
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
        Me.DmsReport1.GroupSummary = DorleVo.DmsReport.GroupFooterMode.GroupCount
        Me.DmsReport1.Heading = "Report"
        Me.DmsReport1.Location = New System.Drawing.Point(9, 65)
        Me.DmsReport1.MainViewStyle = DorleVo.DmsReport.ViewStyles.LevelView
        Me.DmsReport1.MarqueeStyle = Nothing
        Me.DmsReport1.MultiSelect = False
        Me.DmsReport1.Name = "DmsReport1"
        Me.DmsReport1.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport1.ScrollTrack = False
        Me.DmsReport1.ShowSelectedCell = True
        Me.DmsReport1.Size = New System.Drawing.Size(762, 353)
        Me.DmsReport1.SourceDataView = Nothing
        Me.DmsReport1.TabIndex = 8
        Me.DmsReport1.ToolTipController = Nothing
        Me.DmsReport1.WrapCellPointer = True
        '
        'btnSearch
        '
        Me.btnSearch.DefaultButton = True
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch.Location = New System.Drawing.Point(450, 15)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 23)
        Me.btnSearch.TabIndex = 7
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(111, 16)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Search"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(312, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.PartNum
        Me.DmsTextBox1.Vmc = 0
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(24, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Search Key"
        Me.Label1.TextAlign = Nothing
        '
        'tabAwning
        '
        Me.tabAwning.Controls.Add(Me.btnAwningSearch)
        Me.tabAwning.Controls.Add(Me.DmsTextBox3)
        Me.tabAwning.Controls.Add(Me.DmsTextBox2)
        Me.tabAwning.Controls.Add(Me.DmsLookup3)
        Me.tabAwning.Controls.Add(Me.DmsLookup2)
        Me.tabAwning.Controls.Add(Me.DmsLookup1)
        Me.tabAwning.Controls.Add(Me.rptAwnings)
        Me.tabAwning.Controls.Add(Me.Label6)
        Me.tabAwning.Controls.Add(Me.Label5)
        Me.tabAwning.Controls.Add(Me.Label4)
        Me.tabAwning.Controls.Add(Me.Label3)
        Me.tabAwning.Controls.Add(Me.Label2)
        Me.tabAwning.Name = "tabAwning"
        Me.tabAwning.Size = New System.Drawing.Size(781, 432)
        Me.tabAwning.Text = "Awning Search"
        '
        'btnAwningSearch
        '
        Me.btnAwningSearch.DefaultButton = True
        Me.btnAwningSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAwningSearch.Location = New System.Drawing.Point(352, 144)
        Me.btnAwningSearch.Name = "btnAwningSearch"
        Me.btnAwningSearch.Size = New System.Drawing.Size(75, 23)
        Me.btnAwningSearch.TabIndex = 11
        Me.btnAwningSearch.Text = "Search"
        Me.btnAwningSearch.UseVisualStyleBackColor = False
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 5
        Me.DmsTextBox3.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(136, 144)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "AwningSearch"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 10
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox3.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 4
        Me.DmsTextBox2.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(136, 112)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "AwningSearch"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 9
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Number
        Me.DmsTextBox2.Vmc = 0
        '
        'DmsLookup3
        '
        Me.DmsLookup3.AllowCreate = False
        Me.DmsLookup3.Amc = 3
        Me.DmsLookup3.DefaultValue = Nothing
        Me.DmsLookup3.Description = CType(Nothing, String())
        Me.DmsLookup3.DmsRecordName = "AwningSearch"
        Me.DmsLookup3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup3.IsCompany = False
        Me.DmsLookup3.Location = New System.Drawing.Point(136, 80)
        Me.DmsLookup3.LookupAmc = "1"
        Me.DmsLookup3.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup3.LookupItemName = "AWNING.SIZES"
        Me.DmsLookup3.Name = "DmsLookup3"
        Me.DmsLookup3.Size = New System.Drawing.Size(208, 24)
        Me.DmsLookup3.Svmc = 0
        Me.DmsLookup3.TabIndex = 8
        Me.DmsLookup3.Value = Nothing
        Me.DmsLookup3.Vmc = 0
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = False
        Me.DmsLookup2.Amc = 2
        Me.DmsLookup2.DefaultValue = Nothing
        Me.DmsLookup2.Description = New String() {"Ali", "Steel", "Fibre Glass", "Other"}
        Me.DmsLookup2.DmsRecordName = "AwningSearch"
        Me.DmsLookup2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.IsCompany = False
        Me.DmsLookup2.Location = New System.Drawing.Point(136, 48)
        Me.DmsLookup2.LookupAmc = "0"
        Me.DmsLookup2.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup2.LookupItemName = Nothing
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(208, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 7
        Me.DmsLookup2.Value = New String() {"1", "2", "3", "4"}
        Me.DmsLookup2.Vmc = 0
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 1
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = CType(Nothing, String())
        Me.DmsLookup1.DmsRecordName = "AwningSearch"
        Me.DmsLookup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(136, 16)
        Me.DmsLookup1.LookupAmc = "1"
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = "AWNING.COLOURS"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(208, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 6
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Vmc = 0
        '
        'rptAwnings
        '
        Me.rptAwnings.AllowColumnMove = True
        Me.rptAwnings.AllowSort = True
        Me.rptAwnings.AllowUpdate = False
        Me.rptAwnings.AllowUpdateOnBlur = False
        Me.rptAwnings.AlternatingRows = False
        Me.rptAwnings.AutoFilter = True
        Me.rptAwnings.CaptionHeight = 17
        Me.rptAwnings.CollapseColor = System.Drawing.Color.Black
        Me.rptAwnings.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptAwnings.DataMember = ""
        Me.rptAwnings.DataSource = Nothing
        Me.rptAwnings.DataView = Nothing
        Me.rptAwnings.DmsDataControl = Nothing
        Me.rptAwnings.ExpandColor = System.Drawing.Color.Black
        Me.rptAwnings.FetchRowStyles = True
        Me.rptAwnings.FilterBar = False
        Me.rptAwnings.GroupBar = False
        Me.rptAwnings.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptAwnings.GroupSummary = DorleVo.DmsReport.GroupFooterMode.GroupCount
        Me.rptAwnings.Heading = "Report"
        Me.rptAwnings.Location = New System.Drawing.Point(9, 187)
        Me.rptAwnings.MainViewStyle = DorleVo.DmsReport.ViewStyles.LevelView
        Me.rptAwnings.MarqueeStyle = Nothing
        Me.rptAwnings.MultiSelect = False
        Me.rptAwnings.Name = "rptAwnings"
        Me.rptAwnings.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptAwnings.ScrollTrack = False
        Me.rptAwnings.ShowSelectedCell = True
        Me.rptAwnings.Size = New System.Drawing.Size(762, 234)
        Me.rptAwnings.SourceDataView = Nothing
        Me.rptAwnings.TabIndex = 5
        Me.rptAwnings.ToolTipController = Nothing
        Me.rptAwnings.WrapCellPointer = True
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(24, 144)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 13)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "Price To"
        Me.Label6.TextAlign = Nothing
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(24, 112)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Price From"
        Me.Label5.TextAlign = Nothing
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(24, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(19, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Size"
        Me.Label4.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(24, 48)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Frame"
        Me.Label3.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(24, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Colour"
        Me.Label2.TextAlign = Nothing
        '
        'frmSearchPart
        '
        Me.AcceptButton = Me.btnSearch
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(806, 474)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmSearchPart"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Part Search"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabPart.ResumeLayout(False)
        Me.tabPart.PerformLayout()
        Me.tabAwning.ResumeLayout(False)
        Me.tabAwning.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
