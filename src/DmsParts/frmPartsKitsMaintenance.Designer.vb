<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPartsKitsMaintenance
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabSearch As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabEdit As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rptParts As DorleVo.DmsReport
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rptModels As DorleVo.DmsReport
    Friend WithEvents btnAddPart As DorleVo.DmsButton
    Friend WithEvents btnAddModel As DorleVo.DmsButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents rptJobCodes As DorleVo.DmsReport
    Friend WithEvents btnAddJob As DorleVo.DmsButton
    Friend WithEvents btnDuplicate As DorleVo.DmsButton
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents rptSubKits As DorleVo.DmsReport
    Friend WithEvents btnAddSubKit As DorleVo.DmsButton
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents btnPrintKit As DorleVo.DmsButton
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents btnViewProduct As DorleVo.DmsButton
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPartsKitsMaintenance))
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabSearch = New DevExpress.XtraTab.XtraTabPage()
        Me.tabEdit = New DevExpress.XtraTab.XtraTabPage()
        Me.btnViewProduct = New DorleVo.DmsButton()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.btnPrintKit = New DorleVo.DmsButton()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.btnAddSubKit = New DorleVo.DmsButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.rptSubKits = New DorleVo.DmsReport()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.btnDuplicate = New DorleVo.DmsButton()
        Me.btnAddJob = New DorleVo.DmsButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.rptJobCodes = New DorleVo.DmsReport()
        Me.btnAddModel = New DorleVo.DmsButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rptModels = New DorleVo.DmsReport()
        Me.btnAddPart = New DorleVo.DmsButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rptParts = New DorleVo.DmsReport()
        Me.btnSave = New DorleVo.DmsButton()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label1 = New DorleVo.DmsLabel()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabEdit.SuspendLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 710)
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
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabSearch
        Me.TabControl1.Size = New System.Drawing.Size(1000, 696)
        Me.TabControl1.TabIndex = 1
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabSearch, Me.tabEdit})
        '
        'tabSearch
        '
        Me.tabSearch.Name = "tabSearch"
        Me.tabSearch.Size = New System.Drawing.Size(994, 668)
        Me.tabSearch.Text = "Search"
        '
        'tabEdit
        '
        Me.tabEdit.Controls.Add(Me.btnViewProduct)
        Me.tabEdit.Controls.Add(Me.DmsTextBox6)
        Me.tabEdit.Controls.Add(Me.Label6)
        Me.tabEdit.Controls.Add(Me.btnPrintKit)
        Me.tabEdit.Controls.Add(Me.DmsCheckBox1)
        Me.tabEdit.Controls.Add(Me.btnAddSubKit)
        Me.tabEdit.Controls.Add(Me.GroupBox4)
        Me.tabEdit.Controls.Add(Me.DmsTextBox5)
        Me.tabEdit.Controls.Add(Me.Label5)
        Me.tabEdit.Controls.Add(Me.DmsTextBox4)
        Me.tabEdit.Controls.Add(Me.Label4)
        Me.tabEdit.Controls.Add(Me.btnDuplicate)
        Me.tabEdit.Controls.Add(Me.btnAddJob)
        Me.tabEdit.Controls.Add(Me.GroupBox3)
        Me.tabEdit.Controls.Add(Me.btnAddModel)
        Me.tabEdit.Controls.Add(Me.GroupBox2)
        Me.tabEdit.Controls.Add(Me.btnAddPart)
        Me.tabEdit.Controls.Add(Me.GroupBox1)
        Me.tabEdit.Controls.Add(Me.btnSave)
        Me.tabEdit.Controls.Add(Me.DmsTextBox3)
        Me.tabEdit.Controls.Add(Me.Label3)
        Me.tabEdit.Controls.Add(Me.DmsTextBox2)
        Me.tabEdit.Controls.Add(Me.Label2)
        Me.tabEdit.Controls.Add(Me.DmsTextBox1)
        Me.tabEdit.Controls.Add(Me.Label1)
        Me.tabEdit.Name = "tabEdit"
        Me.tabEdit.Size = New System.Drawing.Size(994, 668)
        Me.tabEdit.Text = "Update"
        '
        'btnViewProduct
        '
        Me.btnViewProduct.DefaultButton = False
        Me.btnViewProduct.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnViewProduct.Location = New System.Drawing.Point(768, 40)
        Me.btnViewProduct.Name = "btnViewProduct"
        Me.btnViewProduct.Size = New System.Drawing.Size(75, 23)
        Me.btnViewProduct.TabIndex = 24
        Me.btnViewProduct.Text = "View"
        Me.btnViewProduct.UseVisualStyleBackColor = False
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 26
        Me.DmsTextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(680, 40)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "Kit"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(80, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 23
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Normal
        Me.DmsTextBox6.Vmc = 0
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(576, 40)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(161, 13)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Product Code that Represents Kit"
        Me.Label6.TextAlign = Nothing
        '
        'btnPrintKit
        '
        Me.btnPrintKit.DefaultButton = False
        Me.btnPrintKit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPrintKit.Location = New System.Drawing.Point(888, 40)
        Me.btnPrintKit.Name = "btnPrintKit"
        Me.btnPrintKit.Size = New System.Drawing.Size(75, 23)
        Me.btnPrintKit.TabIndex = 21
        Me.btnPrintKit.Text = "Print"
        Me.btnPrintKit.UseVisualStyleBackColor = False
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 25
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.[Near]
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = Nothing
        Me.DmsCheckBox1.Location = New System.Drawing.Point(424, 40)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Caption = "Kit Obsolete?"
        Me.DmsCheckBox1.RecordName = "Kit"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(144, 19)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 20
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = 0
        '
        'btnAddSubKit
        '
        Me.btnAddSubKit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddSubKit.DefaultButton = False
        Me.btnAddSubKit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddSubKit.Location = New System.Drawing.Point(890, 478)
        Me.btnAddSubKit.Name = "btnAddSubKit"
        Me.btnAddSubKit.Size = New System.Drawing.Size(75, 23)
        Me.btnAddSubKit.TabIndex = 19
        Me.btnAddSubKit.Text = "Add"
        Me.btnAddSubKit.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.rptSubKits)
        Me.GroupBox4.Location = New System.Drawing.Point(658, 192)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(320, 270)
        Me.GroupBox4.TabIndex = 18
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Sub Kits to Include on this Kit"
        '
        'rptSubKits
        '
        Me.rptSubKits.AllowColumnMove = True
        Me.rptSubKits.AllowSort = True
        Me.rptSubKits.AllowUpdate = False
        Me.rptSubKits.AllowUpdateOnBlur = False
        Me.rptSubKits.AlternatingRows = False
        Me.rptSubKits.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptSubKits.AutoFilter = False
        Me.rptSubKits.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptSubKits.CaptionHeight = 17
        Me.rptSubKits.CollapseColor = System.Drawing.Color.Black
        Me.rptSubKits.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptSubKits.DataMember = ""
        Me.rptSubKits.DataSource = Nothing
        Me.rptSubKits.DataView = Nothing
        Me.rptSubKits.DmsDataControl = Nothing
        Me.rptSubKits.ExpandColor = System.Drawing.Color.Black
        Me.rptSubKits.FetchRowStyles = True
        Me.rptSubKits.FilterBar = False
        Me.rptSubKits.GroupBar = False
        Me.rptSubKits.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptSubKits.GroupSummary = DorleVo.DmsReport.GroupFooterMode.UseWildCards
        Me.rptSubKits.Heading = "Report"
        Me.rptSubKits.Location = New System.Drawing.Point(8, 16)
        Me.rptSubKits.MarqueeStyle = Nothing
        Me.rptSubKits.MultiSelect = False
        Me.rptSubKits.Name = "rptSubKits"
        Me.rptSubKits.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptSubKits.ScrollTrack = False
        Me.rptSubKits.ShowSelectedCell = True
        Me.rptSubKits.Size = New System.Drawing.Size(304, 246)
        Me.rptSubKits.SourceDataView = Nothing
        Me.rptSubKits.TabIndex = 0
        Me.rptSubKits.WrapCellPointer = True
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 21
        Me.DmsTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(312, 40)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "Kit"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(40, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 17
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Normal
        Me.DmsTextBox5.Vmc = 0
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(232, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 13)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Revision"
        Me.Label5.TextAlign = Nothing
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 20
        Me.DmsTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(96, 40)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "Kit"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 15
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Normal
        Me.DmsTextBox4.Vmc = 0
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(8, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 13)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Reference"
        Me.Label4.TextAlign = Nothing
        '
        'btnDuplicate
        '
        Me.btnDuplicate.DefaultButton = False
        Me.btnDuplicate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDuplicate.Location = New System.Drawing.Point(208, 8)
        Me.btnDuplicate.Name = "btnDuplicate"
        Me.btnDuplicate.Size = New System.Drawing.Size(75, 23)
        Me.btnDuplicate.TabIndex = 13
        Me.btnDuplicate.Text = "Duplicate"
        Me.btnDuplicate.UseVisualStyleBackColor = False
        '
        'btnAddJob
        '
        Me.btnAddJob.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddJob.DefaultButton = False
        Me.btnAddJob.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddJob.Location = New System.Drawing.Point(818, 638)
        Me.btnAddJob.Name = "btnAddJob"
        Me.btnAddJob.Size = New System.Drawing.Size(75, 23)
        Me.btnAddJob.TabIndex = 12
        Me.btnAddJob.Text = "Add"
        Me.btnAddJob.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.rptJobCodes)
        Me.GroupBox3.Location = New System.Drawing.Point(368, 502)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(610, 128)
        Me.GroupBox3.TabIndex = 11
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Job Codes"
        '
        'rptJobCodes
        '
        Me.rptJobCodes.AllowColumnMove = True
        Me.rptJobCodes.AllowSort = True
        Me.rptJobCodes.AllowUpdate = False
        Me.rptJobCodes.AllowUpdateOnBlur = False
        Me.rptJobCodes.AlternatingRows = False
        Me.rptJobCodes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptJobCodes.AutoFilter = False
        Me.rptJobCodes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptJobCodes.CaptionHeight = 17
        Me.rptJobCodes.CollapseColor = System.Drawing.Color.Black
        Me.rptJobCodes.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptJobCodes.DataMember = ""
        Me.rptJobCodes.DataSource = Nothing
        Me.rptJobCodes.DataView = Nothing
        Me.rptJobCodes.DmsDataControl = Nothing
        Me.rptJobCodes.ExpandColor = System.Drawing.Color.Black
        Me.rptJobCodes.FetchRowStyles = True
        Me.rptJobCodes.FilterBar = False
        Me.rptJobCodes.GroupBar = False
        Me.rptJobCodes.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptJobCodes.GroupSummary = DorleVo.DmsReport.GroupFooterMode.UseWildCards
        Me.rptJobCodes.Heading = "Report"
        Me.rptJobCodes.Location = New System.Drawing.Point(8, 16)
        Me.rptJobCodes.MarqueeStyle = Nothing
        Me.rptJobCodes.MultiSelect = False
        Me.rptJobCodes.Name = "rptJobCodes"
        Me.rptJobCodes.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptJobCodes.ScrollTrack = False
        Me.rptJobCodes.ShowSelectedCell = True
        Me.rptJobCodes.Size = New System.Drawing.Size(594, 104)
        Me.rptJobCodes.SourceDataView = Nothing
        Me.rptJobCodes.TabIndex = 0
        Me.rptJobCodes.WrapCellPointer = True
        '
        'btnAddModel
        '
        Me.btnAddModel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAddModel.DefaultButton = False
        Me.btnAddModel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddModel.Location = New System.Drawing.Point(272, 638)
        Me.btnAddModel.Name = "btnAddModel"
        Me.btnAddModel.Size = New System.Drawing.Size(75, 23)
        Me.btnAddModel.TabIndex = 10
        Me.btnAddModel.Text = "Add"
        Me.btnAddModel.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.rptModels)
        Me.GroupBox2.Location = New System.Drawing.Point(8, 502)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(344, 128)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Models"
        '
        'rptModels
        '
        Me.rptModels.AllowColumnMove = True
        Me.rptModels.AllowSort = True
        Me.rptModels.AllowUpdate = False
        Me.rptModels.AllowUpdateOnBlur = False
        Me.rptModels.AlternatingRows = False
        Me.rptModels.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptModels.AutoFilter = False
        Me.rptModels.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptModels.CaptionHeight = 17
        Me.rptModels.CollapseColor = System.Drawing.Color.Black
        Me.rptModels.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptModels.DataMember = ""
        Me.rptModels.DataSource = Nothing
        Me.rptModels.DataView = Nothing
        Me.rptModels.DmsDataControl = Nothing
        Me.rptModels.ExpandColor = System.Drawing.Color.Black
        Me.rptModels.FetchRowStyles = True
        Me.rptModels.FilterBar = False
        Me.rptModels.GroupBar = False
        Me.rptModels.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptModels.GroupSummary = DorleVo.DmsReport.GroupFooterMode.UseWildCards
        Me.rptModels.Heading = "Report"
        Me.rptModels.Location = New System.Drawing.Point(8, 16)
        Me.rptModels.MarqueeStyle = Nothing
        Me.rptModels.MultiSelect = False
        Me.rptModels.Name = "rptModels"
        Me.rptModels.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptModels.ScrollTrack = False
        Me.rptModels.ShowSelectedCell = True
        Me.rptModels.Size = New System.Drawing.Size(328, 104)
        Me.rptModels.SourceDataView = Nothing
        Me.rptModels.TabIndex = 0
        Me.rptModels.WrapCellPointer = True
        '
        'btnAddPart
        '
        Me.btnAddPart.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAddPart.DefaultButton = False
        Me.btnAddPart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddPart.Location = New System.Drawing.Point(554, 470)
        Me.btnAddPart.Name = "btnAddPart"
        Me.btnAddPart.Size = New System.Drawing.Size(75, 23)
        Me.btnAddPart.TabIndex = 8
        Me.btnAddPart.Text = "Add"
        Me.btnAddPart.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.rptParts)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 192)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(634, 270)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Parts"
        '
        'rptParts
        '
        Me.rptParts.AllowColumnMove = True
        Me.rptParts.AllowSort = True
        Me.rptParts.AllowUpdate = False
        Me.rptParts.AllowUpdateOnBlur = False
        Me.rptParts.AlternatingRows = False
        Me.rptParts.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptParts.AutoFilter = False
        Me.rptParts.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptParts.CaptionHeight = 17
        Me.rptParts.CollapseColor = System.Drawing.Color.Black
        Me.rptParts.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptParts.DataMember = ""
        Me.rptParts.DataSource = Nothing
        Me.rptParts.DataView = Nothing
        Me.rptParts.DmsDataControl = Nothing
        Me.rptParts.ExpandColor = System.Drawing.Color.Black
        Me.rptParts.FetchRowStyles = True
        Me.rptParts.FilterBar = False
        Me.rptParts.GroupBar = False
        Me.rptParts.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptParts.GroupSummary = DorleVo.DmsReport.GroupFooterMode.UseWildCards
        Me.rptParts.Heading = "Report"
        Me.rptParts.Location = New System.Drawing.Point(8, 16)
        Me.rptParts.MarqueeStyle = Nothing
        Me.rptParts.MultiSelect = False
        Me.rptParts.Name = "rptParts"
        Me.rptParts.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptParts.ScrollTrack = False
        Me.rptParts.ShowSelectedCell = True
        Me.rptParts.Size = New System.Drawing.Size(618, 246)
        Me.rptParts.SourceDataView = Nothing
        Me.rptParts.TabIndex = 0
        Me.rptParts.WrapCellPointer = True
        '
        'btnSave
        '
        Me.btnSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSave.DefaultButton = True
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(906, 638)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 6
        Me.btnSave.Text = "Close"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 10
        Me.DmsTextBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(96, 120)
        Me.DmsTextBox3.MultiLine = True
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Kit"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(874, 64)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 5
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Normal
        Me.DmsTextBox3.Vmc = 0
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(8, 112)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Comments"
        Me.Label3.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 9
        Me.DmsTextBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(96, 88)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Kit"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(874, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 3
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Normal
        Me.DmsTextBox2.Vmc = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(8, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Description"
        Me.Label2.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(96, 8)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Kit"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Normal
        Me.DmsTextBox1.Vmc = 0
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(28, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Kit No"
        Me.Label1.TextAlign = Nothing
        '
        'frmPartsKitsMaintenance
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "frmPartsKitsMaintenance"
        Me.Text = "Parts Kits Maintenance"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabEdit.ResumeLayout(False)
        Me.tabEdit.PerformLayout()
        CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
