Imports DorleVo

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFordGWEUtilities
    Inherits TalvoTia.frmDmsBase

    Friend WithEvents ProcessDateLabel As DorleVo.DmsLabel
    Friend WithEvents ProcessDateTextBox As DorleVo.DmsTextBox
    Friend WithEvents PartsMarkup61TextBox As DorleVo.DmsTextBox
    Friend WithEvents PartsMarkup31TextBox As DorleVo.DmsTextBox
    Friend WithEvents PartsMarkup61Label As DorleVo.DmsLabel
    Friend WithEvents PartsMarkup31Label As DorleVo.DmsLabel
    Friend WithEvents PartsMarkup23Label As DorleVo.DmsLabel
    Friend WithEvents PartsMarkup22Label As DorleVo.DmsLabel
    Friend WithEvents PartsMarkup21Label As DorleVo.DmsLabel
    Friend WithEvents PartsMarkup14Label As DorleVo.DmsLabel
    Friend WithEvents PartsMarkup23TextBox As DorleVo.DmsTextBox
    Friend WithEvents PartsMarkup22TextBox As DorleVo.DmsTextBox
    Friend WithEvents PartsMarkup21TextBox As DorleVo.DmsTextBox
    Friend WithEvents PartsMarkup14TextBox As DorleVo.DmsTextBox
    Friend WithEvents tabRecReport As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsReport1 As DorleVo.DmsReport
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Dim userLoaded As Boolean = False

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
    Friend WithEvents tabWarrClaims As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DmsReport2 As DorleVo.DmsReport
    Friend WithEvents DmsReport3 As DorleVo.DmsReport
    Friend WithEvents DmsReport4 As DorleVo.DmsReport
    Friend WithEvents DmsReport5 As DorleVo.DmsReport
    Friend WithEvents btnExport As DorleVo.DmsButton
    Friend WithEvents tabWarrDocs As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabUserMaint As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabRequestRegister As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnRequestRegister As DorleVo.DmsButton
    Friend WithEvents UserTextBox As DorleVo.DmsTextBox
    Friend WithEvents DealerLookup As DorleVo.DmsLookup
    Friend WithEvents SubDealerLookup As DorleVo.DmsLookup
    Friend WithEvents DealerLabel As DorleVo.DmsLabel
    Friend WithEvents RegisterNumberLabel As DorleVo.DmsLabel
    Friend WithEvents SubDealerLabel As DorleVo.DmsLabel
    Friend WithEvents RegisterNumberTextBox As DorleVo.DmsTextBox
    Friend WithEvents tabMiscMaint As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents UpdateButton As DorleVo.DmsButton
    Friend WithEvents PartsMarkup13Box As DorleVo.DmsTextBox
    Friend WithEvents PartsMarkup13Label As DorleVo.DmsLabel
    Friend WithEvents PartsMarkupWarrLabel As DorleVo.DmsLabel
    Friend WithEvents PartsMarkupWarrTextBox As DorleVo.DmsTextBox
    Friend WithEvents TechnicianLabel As DorleVo.DmsLabel
    Friend WithEvents ReceptionLabel As DorleVo.DmsLabel
    Friend WithEvents UserNameLabel As DorleVo.DmsLabel
    Friend WithEvents UserLabel As DorleVo.DmsLabel
    Friend WithEvents UserLookup As DorleVo.DmsLookup
    Friend WithEvents TechnicianCheckBox As DorleVo.DmsCheckBox
    Friend WithEvents ReceptionCheckBox As DorleVo.DmsCheckBox
    Friend WithEvents SaveUserButton As DorleVo.DmsButton
    Friend WithEvents DeleteUserButton As DorleVo.DmsButton
    Friend WithEvents AddUserButton As DorleVo.DmsButton
    Friend WithEvents UserCodeTextBox As DorleVo.DmsTextBox
    Friend WithEvents ClearUserButton As DorleVo.DmsButton
    Friend WithEvents UserCodeLabel As DorleVo.DmsLabel

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabWarrClaims = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsReport2 = New DorleVo.DmsReport()
        Me.tabRecReport = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.DmsReport1 = New DorleVo.DmsReport()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.tabWarrDocs = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsReport3 = New DorleVo.DmsReport()
        Me.tabUserMaint = New DevExpress.XtraTab.XtraTabPage()
        Me.ClearUserButton = New DorleVo.DmsButton()
        Me.UserCodeLabel = New DorleVo.DmsLabel()
        Me.UserCodeTextBox = New DorleVo.DmsTextBox()
        Me.DeleteUserButton = New DorleVo.DmsButton()
        Me.AddUserButton = New DorleVo.DmsButton()
        Me.SaveUserButton = New DorleVo.DmsButton()
        Me.TechnicianCheckBox = New DorleVo.DmsCheckBox()
        Me.ReceptionCheckBox = New DorleVo.DmsCheckBox()
        Me.TechnicianLabel = New DorleVo.DmsLabel()
        Me.ReceptionLabel = New DorleVo.DmsLabel()
        Me.UserNameLabel = New DorleVo.DmsLabel()
        Me.UserLabel = New DorleVo.DmsLabel()
        Me.UserLookup = New DorleVo.DmsLookup()
        Me.UserTextBox = New DorleVo.DmsTextBox()
        Me.DmsReport4 = New DorleVo.DmsReport()
        Me.tabMiscMaint = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.PartsMarkup61TextBox = New DorleVo.DmsTextBox()
        Me.PartsMarkup31TextBox = New DorleVo.DmsTextBox()
        Me.PartsMarkup61Label = New DorleVo.DmsLabel()
        Me.PartsMarkup31Label = New DorleVo.DmsLabel()
        Me.PartsMarkup23Label = New DorleVo.DmsLabel()
        Me.PartsMarkup22Label = New DorleVo.DmsLabel()
        Me.PartsMarkup21Label = New DorleVo.DmsLabel()
        Me.PartsMarkup14Label = New DorleVo.DmsLabel()
        Me.PartsMarkup23TextBox = New DorleVo.DmsTextBox()
        Me.PartsMarkup22TextBox = New DorleVo.DmsTextBox()
        Me.PartsMarkup21TextBox = New DorleVo.DmsTextBox()
        Me.PartsMarkup14TextBox = New DorleVo.DmsTextBox()
        Me.UpdateButton = New DorleVo.DmsButton()
        Me.PartsMarkup13Box = New DorleVo.DmsTextBox()
        Me.PartsMarkup13Label = New DorleVo.DmsLabel()
        Me.PartsMarkupWarrLabel = New DorleVo.DmsLabel()
        Me.PartsMarkupWarrTextBox = New DorleVo.DmsTextBox()
        Me.tabRequestRegister = New DevExpress.XtraTab.XtraTabPage()
        Me.ProcessDateTextBox = New DorleVo.DmsTextBox()
        Me.ProcessDateLabel = New DorleVo.DmsLabel()
        Me.RegisterNumberTextBox = New DorleVo.DmsTextBox()
        Me.RegisterNumberLabel = New DorleVo.DmsLabel()
        Me.SubDealerLabel = New DorleVo.DmsLabel()
        Me.DealerLabel = New DorleVo.DmsLabel()
        Me.SubDealerLookup = New DorleVo.DmsLookup()
        Me.DealerLookup = New DorleVo.DmsLookup()
        Me.btnRequestRegister = New DorleVo.DmsButton()
        Me.DmsReport5 = New DorleVo.DmsReport()
        Me.btnExport = New DorleVo.DmsButton()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabWarrClaims.SuspendLayout()
        Me.tabRecReport.SuspendLayout()
        Me.tabWarrDocs.SuspendLayout()
        Me.tabUserMaint.SuspendLayout()
        CType(Me.TechnicianCheckBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReceptionCheckBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMiscMaint.SuspendLayout()
        Me.tabRequestRegister.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 544)
        Me.StatusBar1.Size = New System.Drawing.Size(902, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imgIcons.ImageSize = New System.Drawing.Size(32, 32)
        Me.imgIcons.ImageStream = Nothing
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(16, 16)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabWarrClaims
        Me.TabControl1.Size = New System.Drawing.Size(857, 442)
        Me.TabControl1.TabIndex = 2
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabWarrClaims, Me.tabRecReport, Me.tabWarrDocs, Me.tabUserMaint, Me.tabMiscMaint, Me.tabRequestRegister})
        '
        'tabWarrClaims
        '
        Me.tabWarrClaims.Controls.Add(Me.DmsReport2)
        Me.tabWarrClaims.Name = "tabWarrClaims"
        Me.tabWarrClaims.Size = New System.Drawing.Size(851, 414)
        Me.tabWarrClaims.Text = "Warranty Claims Report"
        '
        'DmsReport2
        '
        Me.DmsReport2.AllowColumnMove = False
        Me.DmsReport2.AllowSort = True
        Me.DmsReport2.AllowUpdate = False
        Me.DmsReport2.AllowUpdateOnBlur = False
        Me.DmsReport2.AlternatingRows = False
        Me.DmsReport2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsReport2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsReport2.Appearance.Options.UseFont = True
        Me.DmsReport2.AutoFilter = True
        Me.DmsReport2.AutoScroll = True
        Me.DmsReport2.AutoSize = True
        Me.DmsReport2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DmsReport2.CaptionHeight = 17
        Me.DmsReport2.CollapseColor = System.Drawing.Color.Black
        Me.DmsReport2.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport2.DataMember = ""
        Me.DmsReport2.DataSource = Nothing
        Me.DmsReport2.DataView = Nothing
        Me.DmsReport2.DmsDataControl = Nothing
        Me.DmsReport2.ExpandColor = System.Drawing.Color.Black
        Me.DmsReport2.FetchRowStyles = True
        Me.DmsReport2.FilterBar = False
        Me.DmsReport2.GroupBar = False
        Me.DmsReport2.GroupByCaption = "Drag a column header here to group by that column"
        Me.DmsReport2.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Bottom
        Me.DmsReport2.Heading = "Report"
        Me.DmsReport2.Location = New System.Drawing.Point(4, 7)
        Me.DmsReport2.MainViewStyle = DorleVo.DmsReport.ViewStyles.PopupEdit
        Me.DmsReport2.MarqueeStyle = Nothing
        Me.DmsReport2.MultiSelect = True
        Me.DmsReport2.Name = "DmsReport2"
        Me.DmsReport2.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport2.ScrollTrack = False
        Me.DmsReport2.ShowSelectedCell = True
        Me.DmsReport2.Size = New System.Drawing.Size(843, 393)
        Me.DmsReport2.SourceDataView = Nothing
        Me.DmsReport2.TabIndex = 2
        Me.DmsReport2.ToolTipController = Nothing
        Me.DmsReport2.WrapCellPointer = True
        '
        'tabRecReport
        '
        Me.tabRecReport.AutoScroll = True
        Me.tabRecReport.Controls.Add(Me.DmsLabel2)
        Me.tabRecReport.Controls.Add(Me.DmsLookup1)
        Me.tabRecReport.Controls.Add(Me.DmsButton2)
        Me.tabRecReport.Controls.Add(Me.DmsReport1)
        Me.tabRecReport.Controls.Add(Me.DmsLabel1)
        Me.tabRecReport.Controls.Add(Me.DmsTextBox1)
        Me.tabRecReport.Name = "tabRecReport"
        Me.tabRecReport.Size = New System.Drawing.Size(851, 414)
        Me.tabRecReport.Text = "Reconciliation Report"
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(262, 29)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(59, 13)
        Me.DmsLabel2.TabIndex = 28
        Me.DmsLabel2.Text = "Dealer Code"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 2
        Me.DmsLookup1.DefaultValue = ""
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsRecordName = "ReconcileRec"
        Me.DmsLookup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(342, 25)
        Me.DmsLookup1.LookupAmc = "2"
        Me.DmsLookup1.LookupFileName = "PARAMETERS"
        Me.DmsLookup1.LookupItemName = "FORD.PARAMETERS"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(157, 23)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 26
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Vmc = 0
        '
        'DmsButton2
        '
        Me.DmsButton2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton2.Appearance.Options.UseFont = True
        Me.DmsButton2.DefaultButton = True
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(728, 24)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(91, 23)
        Me.DmsButton2.TabIndex = 25
        Me.DmsButton2.Text = "Submit"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'DmsReport1
        '
        Me.DmsReport1.AllowColumnMove = False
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
        Me.DmsReport1.AutoScroll = True
        Me.DmsReport1.AutoSize = True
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
        Me.DmsReport1.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Bottom
        Me.DmsReport1.Heading = "Report"
        Me.DmsReport1.Location = New System.Drawing.Point(4, 70)
        Me.DmsReport1.MainViewStyle = DorleVo.DmsReport.ViewStyles.PopupEdit
        Me.DmsReport1.MarqueeStyle = Nothing
        Me.DmsReport1.MultiSelect = True
        Me.DmsReport1.Name = "DmsReport1"
        Me.DmsReport1.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport1.ScrollTrack = True
        Me.DmsReport1.ShowSelectedCell = True
        Me.DmsReport1.Size = New System.Drawing.Size(843, 334)
        Me.DmsReport1.SourceDataView = Nothing
        Me.DmsReport1.TabIndex = 24
        Me.DmsReport1.ToolTipController = Nothing
        Me.DmsReport1.WrapCellPointer = True
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(16, 24)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(68, 13)
        Me.DmsLabel1.TabIndex = 22
        Me.DmsLabel1.Text = "Payment Date"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(101, 24)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "ReconcileRec"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(127, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 3
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox1.Vmc = 0
        '
        'tabWarrDocs
        '
        Me.tabWarrDocs.Controls.Add(Me.DmsReport3)
        Me.tabWarrDocs.Name = "tabWarrDocs"
        Me.tabWarrDocs.Padding = New System.Windows.Forms.Padding(3)
        Me.tabWarrDocs.Size = New System.Drawing.Size(851, 414)
        Me.tabWarrDocs.Text = "Warranty Documents"
        '
        'DmsReport3
        '
        Me.DmsReport3.AllowColumnMove = False
        Me.DmsReport3.AllowSort = True
        Me.DmsReport3.AllowUpdate = False
        Me.DmsReport3.AllowUpdateOnBlur = False
        Me.DmsReport3.AlternatingRows = False
        Me.DmsReport3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsReport3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsReport3.Appearance.Options.UseFont = True
        Me.DmsReport3.AutoFilter = True
        Me.DmsReport3.AutoScroll = True
        Me.DmsReport3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DmsReport3.CaptionHeight = 17
        Me.DmsReport3.CollapseColor = System.Drawing.Color.Black
        Me.DmsReport3.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport3.DataMember = ""
        Me.DmsReport3.DataSource = Nothing
        Me.DmsReport3.DataView = Nothing
        Me.DmsReport3.DmsDataControl = Nothing
        Me.DmsReport3.ExpandColor = System.Drawing.Color.Black
        Me.DmsReport3.FetchRowStyles = True
        Me.DmsReport3.FilterBar = False
        Me.DmsReport3.GroupBar = False
        Me.DmsReport3.GroupByCaption = "Drag a column header here to group by that column"
        Me.DmsReport3.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Bottom
        Me.DmsReport3.Heading = "Report"
        Me.DmsReport3.Location = New System.Drawing.Point(7, 10)
        Me.DmsReport3.MainViewStyle = DorleVo.DmsReport.ViewStyles.PopupEdit
        Me.DmsReport3.MarqueeStyle = Nothing
        Me.DmsReport3.MultiSelect = False
        Me.DmsReport3.Name = "DmsReport3"
        Me.DmsReport3.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport3.ScrollTrack = False
        Me.DmsReport3.ShowSelectedCell = True
        Me.DmsReport3.Size = New System.Drawing.Size(838, 398)
        Me.DmsReport3.SourceDataView = Nothing
        Me.DmsReport3.TabIndex = 3
        Me.DmsReport3.ToolTipController = Nothing
        Me.DmsReport3.WrapCellPointer = True
        '
        'tabUserMaint
        '
        Me.tabUserMaint.Controls.Add(Me.ClearUserButton)
        Me.tabUserMaint.Controls.Add(Me.UserCodeLabel)
        Me.tabUserMaint.Controls.Add(Me.UserCodeTextBox)
        Me.tabUserMaint.Controls.Add(Me.DeleteUserButton)
        Me.tabUserMaint.Controls.Add(Me.AddUserButton)
        Me.tabUserMaint.Controls.Add(Me.SaveUserButton)
        Me.tabUserMaint.Controls.Add(Me.TechnicianCheckBox)
        Me.tabUserMaint.Controls.Add(Me.ReceptionCheckBox)
        Me.tabUserMaint.Controls.Add(Me.TechnicianLabel)
        Me.tabUserMaint.Controls.Add(Me.ReceptionLabel)
        Me.tabUserMaint.Controls.Add(Me.UserNameLabel)
        Me.tabUserMaint.Controls.Add(Me.UserLabel)
        Me.tabUserMaint.Controls.Add(Me.UserLookup)
        Me.tabUserMaint.Controls.Add(Me.UserTextBox)
        Me.tabUserMaint.Controls.Add(Me.DmsReport4)
        Me.tabUserMaint.Name = "tabUserMaint"
        Me.tabUserMaint.Padding = New System.Windows.Forms.Padding(3)
        Me.tabUserMaint.Size = New System.Drawing.Size(851, 414)
        Me.tabUserMaint.Text = "User Maintenance"
        '
        'ClearUserButton
        '
        Me.ClearUserButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClearUserButton.Appearance.Options.UseFont = True
        Me.ClearUserButton.DefaultButton = True
        Me.ClearUserButton.Enabled = False
        Me.ClearUserButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ClearUserButton.Location = New System.Drawing.Point(530, 146)
        Me.ClearUserButton.Name = "ClearUserButton"
        Me.ClearUserButton.Size = New System.Drawing.Size(91, 23)
        Me.ClearUserButton.TabIndex = 9
        Me.ClearUserButton.Text = "Clear User"
        Me.ClearUserButton.UseVisualStyleBackColor = False
        '
        'UserCodeLabel
        '
        Me.UserCodeLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UserCodeLabel.ImageAlign = Nothing
        Me.UserCodeLabel.Location = New System.Drawing.Point(226, 56)
        Me.UserCodeLabel.Name = "UserCodeLabel"
        Me.UserCodeLabel.Size = New System.Drawing.Size(50, 13)
        Me.UserCodeLabel.TabIndex = 36
        Me.UserCodeLabel.Text = "User Code"
        Me.UserCodeLabel.TextAlign = Nothing
        '
        'UserCodeTextBox
        '
        Me.UserCodeTextBox.Amc = 5
        Me.UserCodeTextBox.BackColor = System.Drawing.Color.Transparent
        Me.UserCodeTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserCodeTextBox.IsSage = False
        Me.UserCodeTextBox.Location = New System.Drawing.Point(300, 56)
        Me.UserCodeTextBox.MultiLine = False
        Me.UserCodeTextBox.MultiLineSeperator = "ü"
        Me.UserCodeTextBox.Name = "UserCodeTextBox"
        Me.UserCodeTextBox.Password = False
        Me.UserCodeTextBox.RecordName = "UserRec"
        Me.UserCodeTextBox.SelectionStart = 0
        Me.UserCodeTextBox.Size = New System.Drawing.Size(213, 24)
        Me.UserCodeTextBox.Svmc = 0
        Me.UserCodeTextBox.TabIndex = 2
        Me.UserCodeTextBox.Type = DorleVo.DmsTextBox.DataType.UserInitials
        Me.UserCodeTextBox.Vmc = 0
        '
        'DeleteUserButton
        '
        Me.DeleteUserButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteUserButton.Appearance.Options.UseFont = True
        Me.DeleteUserButton.DefaultButton = True
        Me.DeleteUserButton.Enabled = False
        Me.DeleteUserButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DeleteUserButton.Location = New System.Drawing.Point(530, 117)
        Me.DeleteUserButton.Name = "DeleteUserButton"
        Me.DeleteUserButton.Size = New System.Drawing.Size(91, 23)
        Me.DeleteUserButton.TabIndex = 8
        Me.DeleteUserButton.Text = "Delete User"
        Me.DeleteUserButton.UseVisualStyleBackColor = False
        '
        'AddUserButton
        '
        Me.AddUserButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddUserButton.Appearance.Options.UseFont = True
        Me.AddUserButton.DefaultButton = True
        Me.AddUserButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AddUserButton.Location = New System.Drawing.Point(530, 87)
        Me.AddUserButton.Name = "AddUserButton"
        Me.AddUserButton.Size = New System.Drawing.Size(91, 23)
        Me.AddUserButton.TabIndex = 7
        Me.AddUserButton.Text = "Add User"
        Me.AddUserButton.UseVisualStyleBackColor = False
        '
        'SaveUserButton
        '
        Me.SaveUserButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveUserButton.Appearance.Options.UseFont = True
        Me.SaveUserButton.DefaultButton = True
        Me.SaveUserButton.Enabled = False
        Me.SaveUserButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveUserButton.Location = New System.Drawing.Point(530, 56)
        Me.SaveUserButton.Name = "SaveUserButton"
        Me.SaveUserButton.Size = New System.Drawing.Size(91, 23)
        Me.SaveUserButton.TabIndex = 6
        Me.SaveUserButton.Text = "Save User"
        Me.SaveUserButton.UseVisualStyleBackColor = False
        '
        'TechnicianCheckBox
        '
        Me.TechnicianCheckBox.Amc = 4
        Me.TechnicianCheckBox.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.TechnicianCheckBox.enabled = True
        Me.TechnicianCheckBox.FlatStyle = "Flat"
        Me.TechnicianCheckBox.Location = New System.Drawing.Point(427, 118)
        Me.TechnicianCheckBox.Name = "TechnicianCheckBox"
        Me.TechnicianCheckBox.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TechnicianCheckBox.Properties.Appearance.Options.UseFont = True
        Me.TechnicianCheckBox.RecordName = "UserRec"
        Me.TechnicianCheckBox.Size = New System.Drawing.Size(12, 19)
        Me.TechnicianCheckBox.Svmc = 0
        Me.TechnicianCheckBox.TabIndex = 5
        Me.TechnicianCheckBox.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.TechnicianCheckBox.TextImageRelation = Nothing
        Me.TechnicianCheckBox.UseVisualStyleBackColor = True
        Me.TechnicianCheckBox.Vmc = 0
        '
        'ReceptionCheckBox
        '
        Me.ReceptionCheckBox.Amc = 3
        Me.ReceptionCheckBox.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.ReceptionCheckBox.enabled = True
        Me.ReceptionCheckBox.FlatStyle = "Flat"
        Me.ReceptionCheckBox.Location = New System.Drawing.Point(300, 117)
        Me.ReceptionCheckBox.Name = "ReceptionCheckBox"
        Me.ReceptionCheckBox.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReceptionCheckBox.Properties.Appearance.Options.UseFont = True
        Me.ReceptionCheckBox.RecordName = "UserRec"
        Me.ReceptionCheckBox.Size = New System.Drawing.Size(12, 19)
        Me.ReceptionCheckBox.Svmc = 0
        Me.ReceptionCheckBox.TabIndex = 4
        Me.ReceptionCheckBox.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.ReceptionCheckBox.TextImageRelation = Nothing
        Me.ReceptionCheckBox.UseVisualStyleBackColor = True
        Me.ReceptionCheckBox.Vmc = 0
        '
        'TechnicianLabel
        '
        Me.TechnicianLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TechnicianLabel.ImageAlign = Nothing
        Me.TechnicianLabel.Location = New System.Drawing.Point(340, 116)
        Me.TechnicianLabel.Name = "TechnicianLabel"
        Me.TechnicianLabel.Size = New System.Drawing.Size(50, 13)
        Me.TechnicianLabel.TabIndex = 29
        Me.TechnicianLabel.Text = "Technician"
        Me.TechnicianLabel.TextAlign = Nothing
        '
        'ReceptionLabel
        '
        Me.ReceptionLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ReceptionLabel.ImageAlign = Nothing
        Me.ReceptionLabel.Location = New System.Drawing.Point(226, 117)
        Me.ReceptionLabel.Name = "ReceptionLabel"
        Me.ReceptionLabel.Size = New System.Drawing.Size(59, 13)
        Me.ReceptionLabel.TabIndex = 28
        Me.ReceptionLabel.Text = "Receptionist"
        Me.ReceptionLabel.TextAlign = Nothing
        '
        'UserNameLabel
        '
        Me.UserNameLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UserNameLabel.ImageAlign = Nothing
        Me.UserNameLabel.Location = New System.Drawing.Point(226, 88)
        Me.UserNameLabel.Name = "UserNameLabel"
        Me.UserNameLabel.Size = New System.Drawing.Size(52, 13)
        Me.UserNameLabel.TabIndex = 27
        Me.UserNameLabel.Text = "User Name"
        Me.UserNameLabel.TextAlign = Nothing
        '
        'UserLabel
        '
        Me.UserLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UserLabel.ImageAlign = Nothing
        Me.UserLabel.Location = New System.Drawing.Point(44, 57)
        Me.UserLabel.Name = "UserLabel"
        Me.UserLabel.Size = New System.Drawing.Size(22, 13)
        Me.UserLabel.TabIndex = 21
        Me.UserLabel.Text = "User"
        Me.UserLabel.TextAlign = Nothing
        '
        'UserLookup
        '
        Me.UserLookup.AllowCreate = False
        Me.UserLookup.Amc = 1
        Me.UserLookup.DefaultValue = ""
        Me.UserLookup.Description = Nothing
        Me.UserLookup.DmsRecordName = "UserRec"
        Me.UserLookup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserLookup.IsCompany = False
        Me.UserLookup.Location = New System.Drawing.Point(104, 57)
        Me.UserLookup.LookupAmc = "2"
        Me.UserLookup.LookupFileName = "PARAMETERS"
        Me.UserLookup.LookupItemName = "FORD.OWS.PARAMETERS"
        Me.UserLookup.Name = "UserLookup"
        Me.UserLookup.Size = New System.Drawing.Size(93, 23)
        Me.UserLookup.Svmc = 0
        Me.UserLookup.TabIndex = 1
        Me.UserLookup.Value = Nothing
        Me.UserLookup.Vmc = 0
        '
        'UserTextBox
        '
        Me.UserTextBox.Amc = 2
        Me.UserTextBox.BackColor = System.Drawing.Color.Transparent
        Me.UserTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserTextBox.IsSage = False
        Me.UserTextBox.Location = New System.Drawing.Point(300, 87)
        Me.UserTextBox.MultiLine = False
        Me.UserTextBox.MultiLineSeperator = "ü"
        Me.UserTextBox.Name = "UserTextBox"
        Me.UserTextBox.Password = False
        Me.UserTextBox.RecordName = "UserRec"
        Me.UserTextBox.SelectionStart = 0
        Me.UserTextBox.Size = New System.Drawing.Size(213, 24)
        Me.UserTextBox.Svmc = 0
        Me.UserTextBox.TabIndex = 3
        Me.UserTextBox.Type = DorleVo.DmsTextBox.DataType.UserInitials
        Me.UserTextBox.Vmc = 0
        '
        'DmsReport4
        '
        Me.DmsReport4.AllowColumnMove = False
        Me.DmsReport4.AllowSort = True
        Me.DmsReport4.AllowUpdate = False
        Me.DmsReport4.AllowUpdateOnBlur = False
        Me.DmsReport4.AlternatingRows = False
        Me.DmsReport4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsReport4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsReport4.Appearance.Options.UseFont = True
        Me.DmsReport4.AutoFilter = True
        Me.DmsReport4.AutoScroll = True
        Me.DmsReport4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DmsReport4.CaptionHeight = 17
        Me.DmsReport4.CollapseColor = System.Drawing.Color.Black
        Me.DmsReport4.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport4.DataMember = ""
        Me.DmsReport4.DataSource = Nothing
        Me.DmsReport4.DataView = Nothing
        Me.DmsReport4.DmsDataControl = Nothing
        Me.DmsReport4.ExpandColor = System.Drawing.Color.Black
        Me.DmsReport4.FetchRowStyles = True
        Me.DmsReport4.FilterBar = False
        Me.DmsReport4.GroupBar = False
        Me.DmsReport4.GroupByCaption = "Drag a column header here to group by that column"
        Me.DmsReport4.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Bottom
        Me.DmsReport4.Heading = "Report"
        Me.DmsReport4.Location = New System.Drawing.Point(7, 10)
        Me.DmsReport4.MainViewStyle = DorleVo.DmsReport.ViewStyles.PopupEdit
        Me.DmsReport4.MarqueeStyle = Nothing
        Me.DmsReport4.MultiSelect = False
        Me.DmsReport4.Name = "DmsReport4"
        Me.DmsReport4.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport4.ScrollTrack = False
        Me.DmsReport4.ShowSelectedCell = True
        Me.DmsReport4.Size = New System.Drawing.Size(838, 398)
        Me.DmsReport4.SourceDataView = Nothing
        Me.DmsReport4.TabIndex = 4
        Me.DmsReport4.ToolTipController = Nothing
        Me.DmsReport4.WrapCellPointer = True
        '
        'tabMiscMaint
        '
        Me.tabMiscMaint.Controls.Add(Me.DmsTextBox2)
        Me.tabMiscMaint.Controls.Add(Me.DmsLabel3)
        Me.tabMiscMaint.Controls.Add(Me.PartsMarkup61TextBox)
        Me.tabMiscMaint.Controls.Add(Me.PartsMarkup31TextBox)
        Me.tabMiscMaint.Controls.Add(Me.PartsMarkup61Label)
        Me.tabMiscMaint.Controls.Add(Me.PartsMarkup31Label)
        Me.tabMiscMaint.Controls.Add(Me.PartsMarkup23Label)
        Me.tabMiscMaint.Controls.Add(Me.PartsMarkup22Label)
        Me.tabMiscMaint.Controls.Add(Me.PartsMarkup21Label)
        Me.tabMiscMaint.Controls.Add(Me.PartsMarkup14Label)
        Me.tabMiscMaint.Controls.Add(Me.PartsMarkup23TextBox)
        Me.tabMiscMaint.Controls.Add(Me.PartsMarkup22TextBox)
        Me.tabMiscMaint.Controls.Add(Me.PartsMarkup21TextBox)
        Me.tabMiscMaint.Controls.Add(Me.PartsMarkup14TextBox)
        Me.tabMiscMaint.Controls.Add(Me.UpdateButton)
        Me.tabMiscMaint.Controls.Add(Me.PartsMarkup13Box)
        Me.tabMiscMaint.Controls.Add(Me.PartsMarkup13Label)
        Me.tabMiscMaint.Controls.Add(Me.PartsMarkupWarrLabel)
        Me.tabMiscMaint.Controls.Add(Me.PartsMarkupWarrTextBox)
        Me.tabMiscMaint.Name = "tabMiscMaint"
        Me.tabMiscMaint.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMiscMaint.Size = New System.Drawing.Size(851, 414)
        Me.tabMiscMaint.Text = "Miscellaneous Maintenance"
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 8
        Me.DmsTextBox2.BackColor = System.Drawing.Color.Transparent
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(263, 289)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "GweParams"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(93, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 35
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.UserInitials
        Me.DmsTextBox2.Vmc = 1
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(26, 291)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(116, 13)
        Me.DmsLabel3.TabIndex = 34
        Me.DmsLabel3.Text = "Claim value tolerance %"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'PartsMarkup61TextBox
        '
        Me.PartsMarkup61TextBox.Amc = 14
        Me.PartsMarkup61TextBox.BackColor = System.Drawing.Color.Transparent
        Me.PartsMarkup61TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartsMarkup61TextBox.IsSage = False
        Me.PartsMarkup61TextBox.Location = New System.Drawing.Point(263, 258)
        Me.PartsMarkup61TextBox.MultiLine = False
        Me.PartsMarkup61TextBox.MultiLineSeperator = "ü"
        Me.PartsMarkup61TextBox.Name = "PartsMarkup61TextBox"
        Me.PartsMarkup61TextBox.Password = False
        Me.PartsMarkup61TextBox.RecordName = "GweParams"
        Me.PartsMarkup61TextBox.SelectionStart = 0
        Me.PartsMarkup61TextBox.Size = New System.Drawing.Size(93, 24)
        Me.PartsMarkup61TextBox.Svmc = 0
        Me.PartsMarkup61TextBox.TabIndex = 33
        Me.PartsMarkup61TextBox.Type = DorleVo.DmsTextBox.DataType.UserInitials
        Me.PartsMarkup61TextBox.Vmc = 8
        '
        'PartsMarkup31TextBox
        '
        Me.PartsMarkup31TextBox.Amc = 14
        Me.PartsMarkup31TextBox.BackColor = System.Drawing.Color.Transparent
        Me.PartsMarkup31TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartsMarkup31TextBox.IsSage = False
        Me.PartsMarkup31TextBox.Location = New System.Drawing.Point(263, 225)
        Me.PartsMarkup31TextBox.MultiLine = False
        Me.PartsMarkup31TextBox.MultiLineSeperator = "ü"
        Me.PartsMarkup31TextBox.Name = "PartsMarkup31TextBox"
        Me.PartsMarkup31TextBox.Password = False
        Me.PartsMarkup31TextBox.RecordName = "GweParams"
        Me.PartsMarkup31TextBox.SelectionStart = 0
        Me.PartsMarkup31TextBox.Size = New System.Drawing.Size(93, 24)
        Me.PartsMarkup31TextBox.Svmc = 0
        Me.PartsMarkup31TextBox.TabIndex = 32
        Me.PartsMarkup31TextBox.Type = DorleVo.DmsTextBox.DataType.UserInitials
        Me.PartsMarkup31TextBox.Vmc = 7
        '
        'PartsMarkup61Label
        '
        Me.PartsMarkup61Label.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PartsMarkup61Label.ImageAlign = Nothing
        Me.PartsMarkup61Label.Location = New System.Drawing.Point(26, 258)
        Me.PartsMarkup61Label.Name = "PartsMarkup61Label"
        Me.PartsMarkup61Label.Size = New System.Drawing.Size(127, 13)
        Me.PartsMarkup61Label.TabIndex = 31
        Me.PartsMarkup61Label.Text = "Parts Markup % (61 Fleet)"
        Me.PartsMarkup61Label.TextAlign = Nothing
        '
        'PartsMarkup31Label
        '
        Me.PartsMarkup31Label.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PartsMarkup31Label.ImageAlign = Nothing
        Me.PartsMarkup31Label.Location = New System.Drawing.Point(26, 225)
        Me.PartsMarkup31Label.Name = "PartsMarkup31Label"
        Me.PartsMarkup31Label.Size = New System.Drawing.Size(196, 13)
        Me.PartsMarkup31Label.TabIndex = 30
        Me.PartsMarkup31Label.Text = "Parts Markup % (31 Field Service Action)"
        Me.PartsMarkup31Label.TextAlign = Nothing
        '
        'PartsMarkup23Label
        '
        Me.PartsMarkup23Label.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PartsMarkup23Label.ImageAlign = Nothing
        Me.PartsMarkup23Label.Location = New System.Drawing.Point(26, 192)
        Me.PartsMarkup23Label.Name = "PartsMarkup23Label"
        Me.PartsMarkup23Label.Size = New System.Drawing.Size(159, 13)
        Me.PartsMarkup23Label.TabIndex = 29
        Me.PartsMarkup23Label.Text = "Parts Markup % (23 Accessories)"
        Me.PartsMarkup23Label.TextAlign = Nothing
        '
        'PartsMarkup22Label
        '
        Me.PartsMarkup22Label.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PartsMarkup22Label.ImageAlign = Nothing
        Me.PartsMarkup22Label.Location = New System.Drawing.Point(26, 162)
        Me.PartsMarkup22Label.Name = "PartsMarkup22Label"
        Me.PartsMarkup22Label.Size = New System.Drawing.Size(214, 13)
        Me.PartsMarkup22Label.TabIndex = 28
        Me.PartsMarkup22Label.Text = "Parts Markup % (22 Over the counter parts)"
        Me.PartsMarkup22Label.TextAlign = Nothing
        '
        'PartsMarkup21Label
        '
        Me.PartsMarkup21Label.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PartsMarkup21Label.ImageAlign = Nothing
        Me.PartsMarkup21Label.Location = New System.Drawing.Point(26, 132)
        Me.PartsMarkup21Label.Name = "PartsMarkup21Label"
        Me.PartsMarkup21Label.Size = New System.Drawing.Size(166, 13)
        Me.PartsMarkup21Label.TabIndex = 27
        Me.PartsMarkup21Label.Text = "Parts Markup % (21 Service Parts)"
        Me.PartsMarkup21Label.TextAlign = Nothing
        '
        'PartsMarkup14Label
        '
        Me.PartsMarkup14Label.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PartsMarkup14Label.ImageAlign = Nothing
        Me.PartsMarkup14Label.Location = New System.Drawing.Point(26, 102)
        Me.PartsMarkup14Label.Name = "PartsMarkup14Label"
        Me.PartsMarkup14Label.Size = New System.Drawing.Size(138, 13)
        Me.PartsMarkup14Label.TabIndex = 26
        Me.PartsMarkup14Label.Text = "Parts Markup % (14 Misbuilt)"
        Me.PartsMarkup14Label.TextAlign = Nothing
        '
        'PartsMarkup23TextBox
        '
        Me.PartsMarkup23TextBox.Amc = 14
        Me.PartsMarkup23TextBox.BackColor = System.Drawing.Color.Transparent
        Me.PartsMarkup23TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartsMarkup23TextBox.IsSage = False
        Me.PartsMarkup23TextBox.Location = New System.Drawing.Point(263, 192)
        Me.PartsMarkup23TextBox.MultiLine = False
        Me.PartsMarkup23TextBox.MultiLineSeperator = "ü"
        Me.PartsMarkup23TextBox.Name = "PartsMarkup23TextBox"
        Me.PartsMarkup23TextBox.Password = False
        Me.PartsMarkup23TextBox.RecordName = "GweParams"
        Me.PartsMarkup23TextBox.SelectionStart = 0
        Me.PartsMarkup23TextBox.Size = New System.Drawing.Size(93, 24)
        Me.PartsMarkup23TextBox.Svmc = 0
        Me.PartsMarkup23TextBox.TabIndex = 25
        Me.PartsMarkup23TextBox.Type = DorleVo.DmsTextBox.DataType.UserInitials
        Me.PartsMarkup23TextBox.Vmc = 6
        '
        'PartsMarkup22TextBox
        '
        Me.PartsMarkup22TextBox.Amc = 14
        Me.PartsMarkup22TextBox.BackColor = System.Drawing.Color.Transparent
        Me.PartsMarkup22TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartsMarkup22TextBox.IsSage = False
        Me.PartsMarkup22TextBox.Location = New System.Drawing.Point(263, 162)
        Me.PartsMarkup22TextBox.MultiLine = False
        Me.PartsMarkup22TextBox.MultiLineSeperator = "ü"
        Me.PartsMarkup22TextBox.Name = "PartsMarkup22TextBox"
        Me.PartsMarkup22TextBox.Password = False
        Me.PartsMarkup22TextBox.RecordName = "GweParams"
        Me.PartsMarkup22TextBox.SelectionStart = 0
        Me.PartsMarkup22TextBox.Size = New System.Drawing.Size(93, 24)
        Me.PartsMarkup22TextBox.Svmc = 0
        Me.PartsMarkup22TextBox.TabIndex = 24
        Me.PartsMarkup22TextBox.Type = DorleVo.DmsTextBox.DataType.UserInitials
        Me.PartsMarkup22TextBox.Vmc = 5
        '
        'PartsMarkup21TextBox
        '
        Me.PartsMarkup21TextBox.Amc = 14
        Me.PartsMarkup21TextBox.BackColor = System.Drawing.Color.Transparent
        Me.PartsMarkup21TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartsMarkup21TextBox.IsSage = False
        Me.PartsMarkup21TextBox.Location = New System.Drawing.Point(263, 132)
        Me.PartsMarkup21TextBox.MultiLine = False
        Me.PartsMarkup21TextBox.MultiLineSeperator = "ü"
        Me.PartsMarkup21TextBox.Name = "PartsMarkup21TextBox"
        Me.PartsMarkup21TextBox.Password = False
        Me.PartsMarkup21TextBox.RecordName = "GweParams"
        Me.PartsMarkup21TextBox.SelectionStart = 0
        Me.PartsMarkup21TextBox.Size = New System.Drawing.Size(93, 24)
        Me.PartsMarkup21TextBox.Svmc = 0
        Me.PartsMarkup21TextBox.TabIndex = 23
        Me.PartsMarkup21TextBox.Type = DorleVo.DmsTextBox.DataType.UserInitials
        Me.PartsMarkup21TextBox.Vmc = 4
        '
        'PartsMarkup14TextBox
        '
        Me.PartsMarkup14TextBox.Amc = 14
        Me.PartsMarkup14TextBox.BackColor = System.Drawing.Color.Transparent
        Me.PartsMarkup14TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartsMarkup14TextBox.IsSage = False
        Me.PartsMarkup14TextBox.Location = New System.Drawing.Point(263, 102)
        Me.PartsMarkup14TextBox.MultiLine = False
        Me.PartsMarkup14TextBox.MultiLineSeperator = "ü"
        Me.PartsMarkup14TextBox.Name = "PartsMarkup14TextBox"
        Me.PartsMarkup14TextBox.Password = False
        Me.PartsMarkup14TextBox.RecordName = "GweParams"
        Me.PartsMarkup14TextBox.SelectionStart = 0
        Me.PartsMarkup14TextBox.Size = New System.Drawing.Size(93, 24)
        Me.PartsMarkup14TextBox.Svmc = 0
        Me.PartsMarkup14TextBox.TabIndex = 22
        Me.PartsMarkup14TextBox.Type = DorleVo.DmsTextBox.DataType.UserInitials
        Me.PartsMarkup14TextBox.Vmc = 3
        '
        'UpdateButton
        '
        Me.UpdateButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdateButton.Appearance.Options.UseFont = True
        Me.UpdateButton.DefaultButton = True
        Me.UpdateButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.UpdateButton.Location = New System.Drawing.Point(263, 319)
        Me.UpdateButton.Name = "UpdateButton"
        Me.UpdateButton.Size = New System.Drawing.Size(93, 23)
        Me.UpdateButton.TabIndex = 3
        Me.UpdateButton.Text = "Update"
        Me.UpdateButton.UseVisualStyleBackColor = False
        '
        'PartsMarkup13Box
        '
        Me.PartsMarkup13Box.Amc = 14
        Me.PartsMarkup13Box.BackColor = System.Drawing.Color.Transparent
        Me.PartsMarkup13Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartsMarkup13Box.IsSage = False
        Me.PartsMarkup13Box.Location = New System.Drawing.Point(263, 72)
        Me.PartsMarkup13Box.MultiLine = False
        Me.PartsMarkup13Box.MultiLineSeperator = "ü"
        Me.PartsMarkup13Box.Name = "PartsMarkup13Box"
        Me.PartsMarkup13Box.Password = False
        Me.PartsMarkup13Box.RecordName = "GweParams"
        Me.PartsMarkup13Box.SelectionStart = 0
        Me.PartsMarkup13Box.Size = New System.Drawing.Size(93, 24)
        Me.PartsMarkup13Box.Svmc = 0
        Me.PartsMarkup13Box.TabIndex = 2
        Me.PartsMarkup13Box.Type = DorleVo.DmsTextBox.DataType.UserInitials
        Me.PartsMarkup13Box.Vmc = 2
        '
        'PartsMarkup13Label
        '
        Me.PartsMarkup13Label.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PartsMarkup13Label.ImageAlign = Nothing
        Me.PartsMarkup13Label.Location = New System.Drawing.Point(26, 72)
        Me.PartsMarkup13Label.Name = "PartsMarkup13Label"
        Me.PartsMarkup13Label.Size = New System.Drawing.Size(130, 13)
        Me.PartsMarkup13Label.TabIndex = 21
        Me.PartsMarkup13Label.Text = "Parts Markup % (13 Policy)"
        Me.PartsMarkup13Label.TextAlign = Nothing
        '
        'PartsMarkupWarrLabel
        '
        Me.PartsMarkupWarrLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PartsMarkupWarrLabel.ImageAlign = Nothing
        Me.PartsMarkupWarrLabel.Location = New System.Drawing.Point(26, 42)
        Me.PartsMarkupWarrLabel.Name = "PartsMarkupWarrLabel"
        Me.PartsMarkupWarrLabel.Size = New System.Drawing.Size(149, 13)
        Me.PartsMarkupWarrLabel.TabIndex = 20
        Me.PartsMarkupWarrLabel.Text = "Parts Markup % (11 Warranty)"
        Me.PartsMarkupWarrLabel.TextAlign = Nothing
        '
        'PartsMarkupWarrTextBox
        '
        Me.PartsMarkupWarrTextBox.Amc = 14
        Me.PartsMarkupWarrTextBox.BackColor = System.Drawing.Color.Transparent
        Me.PartsMarkupWarrTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartsMarkupWarrTextBox.IsSage = False
        Me.PartsMarkupWarrTextBox.Location = New System.Drawing.Point(263, 42)
        Me.PartsMarkupWarrTextBox.MultiLine = False
        Me.PartsMarkupWarrTextBox.MultiLineSeperator = "ü"
        Me.PartsMarkupWarrTextBox.Name = "PartsMarkupWarrTextBox"
        Me.PartsMarkupWarrTextBox.Password = False
        Me.PartsMarkupWarrTextBox.RecordName = "GweParams"
        Me.PartsMarkupWarrTextBox.SelectionStart = 0
        Me.PartsMarkupWarrTextBox.Size = New System.Drawing.Size(93, 24)
        Me.PartsMarkupWarrTextBox.Svmc = 0
        Me.PartsMarkupWarrTextBox.TabIndex = 1
        Me.PartsMarkupWarrTextBox.Type = DorleVo.DmsTextBox.DataType.UserInitials
        Me.PartsMarkupWarrTextBox.Vmc = 1
        '
        'tabRequestRegister
        '
        Me.tabRequestRegister.Controls.Add(Me.ProcessDateTextBox)
        Me.tabRequestRegister.Controls.Add(Me.ProcessDateLabel)
        Me.tabRequestRegister.Controls.Add(Me.RegisterNumberTextBox)
        Me.tabRequestRegister.Controls.Add(Me.RegisterNumberLabel)
        Me.tabRequestRegister.Controls.Add(Me.SubDealerLabel)
        Me.tabRequestRegister.Controls.Add(Me.DealerLabel)
        Me.tabRequestRegister.Controls.Add(Me.SubDealerLookup)
        Me.tabRequestRegister.Controls.Add(Me.DealerLookup)
        Me.tabRequestRegister.Controls.Add(Me.btnRequestRegister)
        Me.tabRequestRegister.Controls.Add(Me.DmsReport5)
        Me.tabRequestRegister.Name = "tabRequestRegister"
        Me.tabRequestRegister.Padding = New System.Windows.Forms.Padding(3)
        Me.tabRequestRegister.PageVisible = False
        Me.tabRequestRegister.Size = New System.Drawing.Size(851, 414)
        Me.tabRequestRegister.Text = "Request Register Document"
        '
        'ProcessDateTextBox
        '
        Me.ProcessDateTextBox.Amc = 4
        Me.ProcessDateTextBox.BackColor = System.Drawing.Color.Transparent
        Me.ProcessDateTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProcessDateTextBox.IsSage = False
        Me.ProcessDateTextBox.Location = New System.Drawing.Point(161, 159)
        Me.ProcessDateTextBox.MultiLine = False
        Me.ProcessDateTextBox.MultiLineSeperator = "ü"
        Me.ProcessDateTextBox.Name = "ProcessDateTextBox"
        Me.ProcessDateTextBox.Password = False
        Me.ProcessDateTextBox.RecordName = "RegisterRequest"
        Me.ProcessDateTextBox.SelectionStart = 0
        Me.ProcessDateTextBox.Size = New System.Drawing.Size(93, 24)
        Me.ProcessDateTextBox.Svmc = 0
        Me.ProcessDateTextBox.TabIndex = 4
        Me.ProcessDateTextBox.Type = DorleVo.DmsTextBox.DataType.Date
        Me.ProcessDateTextBox.Vmc = 0
        '
        'ProcessDateLabel
        '
        Me.ProcessDateLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ProcessDateLabel.ImageAlign = Nothing
        Me.ProcessDateLabel.Location = New System.Drawing.Point(40, 159)
        Me.ProcessDateLabel.Name = "ProcessDateLabel"
        Me.ProcessDateLabel.Size = New System.Drawing.Size(63, 13)
        Me.ProcessDateLabel.TabIndex = 17
        Me.ProcessDateLabel.Text = "Process Date"
        Me.ProcessDateLabel.TextAlign = Nothing
        '
        'RegisterNumberTextBox
        '
        Me.RegisterNumberTextBox.Amc = 3
        Me.RegisterNumberTextBox.BackColor = System.Drawing.Color.Transparent
        Me.RegisterNumberTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RegisterNumberTextBox.IsSage = False
        Me.RegisterNumberTextBox.Location = New System.Drawing.Point(161, 122)
        Me.RegisterNumberTextBox.MultiLine = False
        Me.RegisterNumberTextBox.MultiLineSeperator = "ü"
        Me.RegisterNumberTextBox.Name = "RegisterNumberTextBox"
        Me.RegisterNumberTextBox.Password = False
        Me.RegisterNumberTextBox.RecordName = "RegisterRequest"
        Me.RegisterNumberTextBox.SelectionStart = 0
        Me.RegisterNumberTextBox.Size = New System.Drawing.Size(93, 24)
        Me.RegisterNumberTextBox.Svmc = 0
        Me.RegisterNumberTextBox.TabIndex = 3
        Me.RegisterNumberTextBox.Type = DorleVo.DmsTextBox.DataType.UserInitials
        Me.RegisterNumberTextBox.Vmc = 0
        '
        'RegisterNumberLabel
        '
        Me.RegisterNumberLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RegisterNumberLabel.ImageAlign = Nothing
        Me.RegisterNumberLabel.Location = New System.Drawing.Point(40, 122)
        Me.RegisterNumberLabel.Name = "RegisterNumberLabel"
        Me.RegisterNumberLabel.Size = New System.Drawing.Size(80, 13)
        Me.RegisterNumberLabel.TabIndex = 3
        Me.RegisterNumberLabel.Text = "Register Number"
        Me.RegisterNumberLabel.TextAlign = Nothing
        '
        'SubDealerLabel
        '
        Me.SubDealerLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SubDealerLabel.ImageAlign = Nothing
        Me.SubDealerLabel.Location = New System.Drawing.Point(40, 79)
        Me.SubDealerLabel.Name = "SubDealerLabel"
        Me.SubDealerLabel.Size = New System.Drawing.Size(80, 13)
        Me.SubDealerLabel.TabIndex = 16
        Me.SubDealerLabel.Text = "Sub Dealer Code"
        Me.SubDealerLabel.TextAlign = Nothing
        '
        'DealerLabel
        '
        Me.DealerLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DealerLabel.ImageAlign = Nothing
        Me.DealerLabel.Location = New System.Drawing.Point(40, 41)
        Me.DealerLabel.Name = "DealerLabel"
        Me.DealerLabel.Size = New System.Drawing.Size(59, 13)
        Me.DealerLabel.TabIndex = 15
        Me.DealerLabel.Text = "Dealer Code"
        Me.DealerLabel.TextAlign = Nothing
        '
        'SubDealerLookup
        '
        Me.SubDealerLookup.AllowCreate = False
        Me.SubDealerLookup.Amc = 2
        Me.SubDealerLookup.DefaultValue = ""
        Me.SubDealerLookup.Description = Nothing
        Me.SubDealerLookup.DmsRecordName = "RegisterRequest"
        Me.SubDealerLookup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubDealerLookup.IsCompany = False
        Me.SubDealerLookup.Location = New System.Drawing.Point(161, 79)
        Me.SubDealerLookup.LookupAmc = "3"
        Me.SubDealerLookup.LookupFileName = "PARAMETERS"
        Me.SubDealerLookup.LookupItemName = "FORD.PARAMETERS"
        Me.SubDealerLookup.Name = "SubDealerLookup"
        Me.SubDealerLookup.Size = New System.Drawing.Size(93, 23)
        Me.SubDealerLookup.Svmc = 0
        Me.SubDealerLookup.TabIndex = 2
        Me.SubDealerLookup.Value = Nothing
        Me.SubDealerLookup.Vmc = 0
        '
        'DealerLookup
        '
        Me.DealerLookup.AllowCreate = False
        Me.DealerLookup.Amc = 1
        Me.DealerLookup.DefaultValue = ""
        Me.DealerLookup.Description = Nothing
        Me.DealerLookup.DmsRecordName = "RegisterRequest"
        Me.DealerLookup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DealerLookup.IsCompany = False
        Me.DealerLookup.Location = New System.Drawing.Point(161, 41)
        Me.DealerLookup.LookupAmc = "6"
        Me.DealerLookup.LookupFileName = "PARAMETERS"
        Me.DealerLookup.LookupItemName = "FORD.PARAMETERS"
        Me.DealerLookup.Name = "DealerLookup"
        Me.DealerLookup.Size = New System.Drawing.Size(93, 23)
        Me.DealerLookup.Svmc = 0
        Me.DealerLookup.TabIndex = 1
        Me.DealerLookup.Value = Nothing
        Me.DealerLookup.Vmc = 0
        '
        'btnRequestRegister
        '
        Me.btnRequestRegister.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRequestRegister.Appearance.Options.UseFont = True
        Me.btnRequestRegister.DefaultButton = False
        Me.btnRequestRegister.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRequestRegister.Location = New System.Drawing.Point(43, 200)
        Me.btnRequestRegister.Name = "btnRequestRegister"
        Me.btnRequestRegister.Size = New System.Drawing.Size(211, 23)
        Me.btnRequestRegister.TabIndex = 4
        Me.btnRequestRegister.Text = "Request register file from Ford"
        Me.btnRequestRegister.UseVisualStyleBackColor = False
        '
        'DmsReport5
        '
        Me.DmsReport5.AllowColumnMove = False
        Me.DmsReport5.AllowSort = True
        Me.DmsReport5.AllowUpdate = False
        Me.DmsReport5.AllowUpdateOnBlur = False
        Me.DmsReport5.AlternatingRows = False
        Me.DmsReport5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsReport5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsReport5.Appearance.Options.UseFont = True
        Me.DmsReport5.AutoFilter = True
        Me.DmsReport5.AutoScroll = True
        Me.DmsReport5.AutoSize = True
        Me.DmsReport5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DmsReport5.CaptionHeight = 17
        Me.DmsReport5.CollapseColor = System.Drawing.Color.Black
        Me.DmsReport5.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport5.DataMember = ""
        Me.DmsReport5.DataSource = Nothing
        Me.DmsReport5.DataView = Nothing
        Me.DmsReport5.DmsDataControl = Nothing
        Me.DmsReport5.ExpandColor = System.Drawing.Color.Black
        Me.DmsReport5.FetchRowStyles = True
        Me.DmsReport5.FilterBar = False
        Me.DmsReport5.GroupBar = False
        Me.DmsReport5.GroupByCaption = "Drag a column header here to group by that column"
        Me.DmsReport5.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Bottom
        Me.DmsReport5.Heading = "Report"
        Me.DmsReport5.Location = New System.Drawing.Point(6, 6)
        Me.DmsReport5.MainViewStyle = DorleVo.DmsReport.ViewStyles.PopupEdit
        Me.DmsReport5.MarqueeStyle = Nothing
        Me.DmsReport5.MultiSelect = False
        Me.DmsReport5.Name = "DmsReport5"
        Me.DmsReport5.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport5.ScrollTrack = False
        Me.DmsReport5.ShowSelectedCell = True
        Me.DmsReport5.Size = New System.Drawing.Size(838, 398)
        Me.DmsReport5.SourceDataView = Nothing
        Me.DmsReport5.TabIndex = 5
        Me.DmsReport5.ToolTipController = Nothing
        Me.DmsReport5.WrapCellPointer = True
        '
        'btnExport
        '
        Me.btnExport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnExport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExport.Appearance.Options.UseFont = True
        Me.btnExport.DefaultButton = False
        Me.btnExport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExport.Location = New System.Drawing.Point(640, 506)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(75, 23)
        Me.btnExport.TabIndex = 3
        Me.btnExport.Text = "Export"
        Me.btnExport.UseVisualStyleBackColor = False
        '
        'frmFordGWEUtilities
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(902, 568)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "frmFordGWEUtilities"
        Me.Text = "Ford OWS Warranty Utilities"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.btnExport, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabWarrClaims.ResumeLayout(False)
        Me.tabWarrClaims.PerformLayout()
        Me.tabRecReport.ResumeLayout(False)
        Me.tabRecReport.PerformLayout()
        Me.tabWarrDocs.ResumeLayout(False)
        Me.tabUserMaint.ResumeLayout(False)
        Me.tabUserMaint.PerformLayout()
        CType(Me.TechnicianCheckBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReceptionCheckBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMiscMaint.ResumeLayout(False)
        Me.tabMiscMaint.PerformLayout()
        Me.tabRequestRegister.ResumeLayout(False)
        Me.tabRequestRegister.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
