<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCarpataParts
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCarpataParts))
        Dim RptSearch_DmsDataControl As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim RptOffers_DmsDataControl As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim RptReady_DmsDataControl As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.LblSearch = New DorleVo.DmsLabel()
        Me.TxtSearch = New DorleVo.DmsTextBox()
        Me.BtnSearch = New DorleVo.DmsButton()
        Me.RptSearch = New DorleVo.DmsReport()
        Me.BtnGetPrices = New DorleVo.DmsButton()
        Me.RptOffers = New DorleVo.DmsReport()
        Me.LblQty = New DorleVo.DmsLabel()
        Me.TxtQty = New DorleVo.DmsTextBox()
        Me.LblVat = New DorleVo.DmsLabel()
        Me.TxtVat = New DorleVo.DmsTextBox()
        Me.BtnAddOffer = New DorleVo.DmsButton()
        Me.LblChosen = New DorleVo.DmsLabel()
        Me.LblReady = New DorleVo.DmsLabel()
        Me.RptReady = New DorleVo.DmsReport()
        Me.BtnRemove = New DorleVo.DmsButton()
        Me.BtnDone = New DorleVo.DmsButton()
        Me.BtnCancel = New DorleVo.DmsButton()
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
        'LblSearch
        '
        Me.LblSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblSearch.ImageAlign = Nothing
        Me.LblSearch.Location = New System.Drawing.Point(12, 16)
        Me.LblSearch.Name = "LblSearch"
        Me.LblSearch.Size = New System.Drawing.Size(50, 13)
        Me.LblSearch.TabIndex = 0
        Me.LblSearch.Text = "Search for"
        Me.LblSearch.TextAlign = Nothing
        '
        'TxtSearch
        '
        Me.TxtSearch.AIPrompt = ""
        Me.TxtSearch.Amc = 1
        Me.TxtSearch.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TxtSearch.DmsDataControl = Nothing
        Me.TxtSearch.HintText = ""
        Me.TxtSearch.IsModified = False
        Me.TxtSearch.IsSage = False
        Me.TxtSearch.Location = New System.Drawing.Point(88, 12)
        Me.TxtSearch.MultiLine = False
        Me.TxtSearch.MultiLineSeperator = "�"
        Me.TxtSearch.Name = "TxtSearch"
        Me.TxtSearch.Padding = New System.Windows.Forms.Padding(1)
        Me.TxtSearch.Password = False
        Me.TxtSearch.ReadOnly = False
        Me.TxtSearch.RecordName = "Search"
        Me.TxtSearch.SelectionStart = CType(0, Object)
        Me.TxtSearch.Size = New System.Drawing.Size(420, 24)
        Me.TxtSearch.Svmc = 0
        Me.TxtSearch.TabIndex = 1
        Me.TxtSearch.Type = DorleVo.DmsTextBox.DataType.Text
        Me.TxtSearch.Vmc = 0
        Me.TxtSearch.WordWrap = False
        '
        'BtnSearch
        '
        Me.BtnSearch.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnSearch.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnSearch.Appearance.Options.UseBackColor = True
        Me.BtnSearch.Appearance.Options.UseForeColor = True
        Me.BtnSearch.DefaultButton = False
        Me.BtnSearch.DmsDataControl = Nothing
        Me.BtnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSearch.Location = New System.Drawing.Point(520, 12)
        Me.BtnSearch.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnSearch.Name = "BtnSearch"
        Me.BtnSearch.Size = New System.Drawing.Size(100, 26)
        Me.BtnSearch.TabIndex = 2
        Me.BtnSearch.Text = "Search"
        Me.BtnSearch.UseVisualStyleBackColor = False
        '
        'RptSearch
        '
        Me.RptSearch.AllowColumnMove = True
        Me.RptSearch.AllowSort = True
        Me.RptSearch.AllowUpdate = False
        Me.RptSearch.AllowUpdateOnBlur = False
        Me.RptSearch.AlternatingRows = False
        Me.RptSearch.AutoFilter = True
        Me.RptSearch.CacheResults = False
        Me.RptSearch.CaptionHeight = 0
        Me.RptSearch.CollapseColor = System.Drawing.Color.Empty
        Me.RptSearch.ComboBoxSource = Nothing
        Me.RptSearch.Cursor = System.Windows.Forms.Cursors.Default
        Me.RptSearch.DataMember = ""
        Me.RptSearch.DataSource = Nothing
        Me.RptSearch.DataView = Nothing
        Me.RptSearch.DisableDefaultRightClick = False
        RptSearch_DmsDataControl.NoEvents = False
        RptSearch_DmsDataControl.OperatingSilent = False
        RptSearch_DmsDataControl.SessionId = Nothing
        Me.RptSearch.DmsDataControl = RptSearch_DmsDataControl
        Me.RptSearch.ExpandColor = System.Drawing.Color.Empty
        Me.RptSearch.ExportInProgress = False
        Me.RptSearch.FetchRowStyles = False
        Me.RptSearch.FilterBar = False
        Me.RptSearch.GroupBar = False
        Me.RptSearch.GroupByCaption = Nothing
        Me.RptSearch.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Auto
        Me.RptSearch.Heading = Nothing
        Me.RptSearch.Location = New System.Drawing.Point(12, 48)
        Me.RptSearch.LookupDataSource = Nothing
        Me.RptSearch.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.RptSearch.MarqueeStyle = Nothing
        Me.RptSearch.MultiSelect = False
        Me.RptSearch.Name = "RptSearch"
        Me.RptSearch.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.RptSearch.ScrollTrack = False
        Me.RptSearch.ShowSelectedCell = False
        Me.RptSearch.Size = New System.Drawing.Size(1076, 200)
        Me.RptSearch.SourceDataView = Nothing
        Me.RptSearch.TabIndex = 3
        Me.RptSearch.TimeAwareColouring = False
        Me.RptSearch.ToolTipController = Nothing
        Me.RptSearch.WrapCellPointer = False
        '
        'BtnGetPrices
        '
        Me.BtnGetPrices.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnGetPrices.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnGetPrices.Appearance.Options.UseBackColor = True
        Me.BtnGetPrices.Appearance.Options.UseForeColor = True
        Me.BtnGetPrices.DefaultButton = False
        Me.BtnGetPrices.DmsDataControl = Nothing
        Me.BtnGetPrices.Enabled = False
        Me.BtnGetPrices.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnGetPrices.Location = New System.Drawing.Point(12, 256)
        Me.BtnGetPrices.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnGetPrices.Name = "BtnGetPrices"
        Me.BtnGetPrices.Size = New System.Drawing.Size(160, 26)
        Me.BtnGetPrices.TabIndex = 4
        Me.BtnGetPrices.Text = "Get Prices"
        Me.BtnGetPrices.UseVisualStyleBackColor = False
        '
        'RptOffers
        '
        Me.RptOffers.AllowColumnMove = True
        Me.RptOffers.AllowSort = True
        Me.RptOffers.AllowUpdate = False
        Me.RptOffers.AllowUpdateOnBlur = False
        Me.RptOffers.AlternatingRows = False
        Me.RptOffers.AutoFilter = True
        Me.RptOffers.CacheResults = False
        Me.RptOffers.CaptionHeight = 0
        Me.RptOffers.CollapseColor = System.Drawing.Color.Empty
        Me.RptOffers.ComboBoxSource = Nothing
        Me.RptOffers.Cursor = System.Windows.Forms.Cursors.Default
        Me.RptOffers.DataMember = ""
        Me.RptOffers.DataSource = Nothing
        Me.RptOffers.DataView = Nothing
        Me.RptOffers.DisableDefaultRightClick = False
        RptOffers_DmsDataControl.NoEvents = False
        RptOffers_DmsDataControl.OperatingSilent = False
        RptOffers_DmsDataControl.SessionId = Nothing
        Me.RptOffers.DmsDataControl = RptOffers_DmsDataControl
        Me.RptOffers.ExpandColor = System.Drawing.Color.Empty
        Me.RptOffers.ExportInProgress = False
        Me.RptOffers.FetchRowStyles = False
        Me.RptOffers.FilterBar = False
        Me.RptOffers.GroupBar = False
        Me.RptOffers.GroupByCaption = Nothing
        Me.RptOffers.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Auto
        Me.RptOffers.Heading = Nothing
        Me.RptOffers.Location = New System.Drawing.Point(12, 290)
        Me.RptOffers.LookupDataSource = Nothing
        Me.RptOffers.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.RptOffers.MarqueeStyle = Nothing
        Me.RptOffers.MultiSelect = False
        Me.RptOffers.Name = "RptOffers"
        Me.RptOffers.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.RptOffers.ScrollTrack = False
        Me.RptOffers.ShowSelectedCell = False
        Me.RptOffers.Size = New System.Drawing.Size(1076, 230)
        Me.RptOffers.SourceDataView = Nothing
        Me.RptOffers.TabIndex = 5
        Me.RptOffers.TimeAwareColouring = False
        Me.RptOffers.ToolTipController = Nothing
        Me.RptOffers.WrapCellPointer = False
        '
        'LblQty
        '
        Me.LblQty.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblQty.ImageAlign = Nothing
        Me.LblQty.Location = New System.Drawing.Point(12, 536)
        Me.LblQty.Name = "LblQty"
        Me.LblQty.Size = New System.Drawing.Size(18, 13)
        Me.LblQty.TabIndex = 6
        Me.LblQty.Text = "Qty"
        Me.LblQty.TextAlign = Nothing
        '
        'TxtQty
        '
        Me.TxtQty.AIPrompt = ""
        Me.TxtQty.Amc = 2
        Me.TxtQty.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TxtQty.DmsDataControl = Nothing
        Me.TxtQty.HintText = ""
        Me.TxtQty.IsModified = False
        Me.TxtQty.IsSage = False
        Me.TxtQty.Location = New System.Drawing.Point(48, 532)
        Me.TxtQty.MultiLine = False
        Me.TxtQty.MultiLineSeperator = "�"
        Me.TxtQty.Name = "TxtQty"
        Me.TxtQty.Padding = New System.Windows.Forms.Padding(1)
        Me.TxtQty.Password = False
        Me.TxtQty.ReadOnly = False
        Me.TxtQty.RecordName = "Search"
        Me.TxtQty.SelectionStart = CType(0, Object)
        Me.TxtQty.Size = New System.Drawing.Size(60, 24)
        Me.TxtQty.Svmc = 0
        Me.TxtQty.TabIndex = 7
        Me.TxtQty.Type = DorleVo.DmsTextBox.DataType.Text
        Me.TxtQty.Vmc = 0
        Me.TxtQty.WordWrap = False
        '
        'LblVat
        '
        Me.LblVat.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblVat.ImageAlign = Nothing
        Me.LblVat.Location = New System.Drawing.Point(126, 536)
        Me.LblVat.Name = "LblVat"
        Me.LblVat.Size = New System.Drawing.Size(33, 13)
        Me.LblVat.TabIndex = 8
        Me.LblVat.Text = "VAT %"
        Me.LblVat.TextAlign = Nothing
        '
        'TxtVat
        '
        Me.TxtVat.AIPrompt = ""
        Me.TxtVat.Amc = 3
        Me.TxtVat.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TxtVat.DmsDataControl = Nothing
        Me.TxtVat.HintText = ""
        Me.TxtVat.IsModified = False
        Me.TxtVat.IsSage = False
        Me.TxtVat.Location = New System.Drawing.Point(176, 532)
        Me.TxtVat.MultiLine = False
        Me.TxtVat.MultiLineSeperator = "�"
        Me.TxtVat.Name = "TxtVat"
        Me.TxtVat.Padding = New System.Windows.Forms.Padding(1)
        Me.TxtVat.Password = False
        Me.TxtVat.ReadOnly = False
        Me.TxtVat.RecordName = "Search"
        Me.TxtVat.SelectionStart = CType(0, Object)
        Me.TxtVat.Size = New System.Drawing.Size(60, 24)
        Me.TxtVat.Svmc = 0
        Me.TxtVat.TabIndex = 9
        Me.TxtVat.Type = DorleVo.DmsTextBox.DataType.Text
        Me.TxtVat.Vmc = 0
        Me.TxtVat.WordWrap = False
        '
        'BtnAddOffer
        '
        Me.BtnAddOffer.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnAddOffer.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnAddOffer.Appearance.Options.UseBackColor = True
        Me.BtnAddOffer.Appearance.Options.UseForeColor = True
        Me.BtnAddOffer.DefaultButton = False
        Me.BtnAddOffer.DmsDataControl = Nothing
        Me.BtnAddOffer.Enabled = False
        Me.BtnAddOffer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnAddOffer.Location = New System.Drawing.Point(252, 531)
        Me.BtnAddOffer.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnAddOffer.Name = "BtnAddOffer"
        Me.BtnAddOffer.Size = New System.Drawing.Size(160, 26)
        Me.BtnAddOffer.TabIndex = 10
        Me.BtnAddOffer.Text = "Add Selected Part"
        Me.BtnAddOffer.UseVisualStyleBackColor = False
        '
        'LblChosen
        '
        Me.LblChosen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblChosen.ImageAlign = Nothing
        Me.LblChosen.Location = New System.Drawing.Point(428, 536)
        Me.LblChosen.Name = "LblChosen"
        Me.LblChosen.Size = New System.Drawing.Size(93, 13)
        Me.LblChosen.TabIndex = 11
        Me.LblChosen.Text = "No parts added yet"
        Me.LblChosen.TextAlign = Nothing
        '
        'LblReady
        '
        Me.LblReady.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblReady.ImageAlign = Nothing
        Me.LblReady.Location = New System.Drawing.Point(12, 570)
        Me.LblReady.Name = "LblReady"
        Me.LblReady.Size = New System.Drawing.Size(70, 13)
        Me.LblReady.TabIndex = 12
        Me.LblReady.Text = "Parts ready"
        Me.LblReady.TextAlign = Nothing
        '
        'RptReady
        '
        Me.RptReady.AllowColumnMove = True
        Me.RptReady.AllowSort = True
        Me.RptReady.AllowUpdate = False
        Me.RptReady.AllowUpdateOnBlur = False
        Me.RptReady.AlternatingRows = False
        Me.RptReady.AutoFilter = True
        Me.RptReady.CacheResults = False
        Me.RptReady.CaptionHeight = 0
        Me.RptReady.CollapseColor = System.Drawing.Color.Empty
        Me.RptReady.ComboBoxSource = Nothing
        Me.RptReady.Cursor = System.Windows.Forms.Cursors.Default
        Me.RptReady.DataMember = ""
        Me.RptReady.DataSource = Nothing
        Me.RptReady.DataView = Nothing
        Me.RptReady.DisableDefaultRightClick = False
        RptReady_DmsDataControl.NoEvents = False
        RptReady_DmsDataControl.OperatingSilent = False
        RptReady_DmsDataControl.SessionId = Nothing
        Me.RptReady.DmsDataControl = RptReady_DmsDataControl
        Me.RptReady.ExpandColor = System.Drawing.Color.Empty
        Me.RptReady.ExportInProgress = False
        Me.RptReady.FetchRowStyles = False
        Me.RptReady.FilterBar = False
        Me.RptReady.GroupBar = False
        Me.RptReady.GroupByCaption = Nothing
        Me.RptReady.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Auto
        Me.RptReady.Heading = Nothing
        Me.RptReady.Location = New System.Drawing.Point(12, 586)
        Me.RptReady.LookupDataSource = Nothing
        Me.RptReady.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.RptReady.MarqueeStyle = Nothing
        Me.RptReady.MultiSelect = False
        Me.RptReady.Name = "RptReady"
        Me.RptReady.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.RptReady.ScrollTrack = False
        Me.RptReady.ShowSelectedCell = False
        Me.RptReady.Size = New System.Drawing.Size(1076, 130)
        Me.RptReady.SourceDataView = Nothing
        Me.RptReady.TabIndex = 13
        Me.RptReady.TimeAwareColouring = False
        Me.RptReady.ToolTipController = Nothing
        Me.RptReady.WrapCellPointer = False
        '
        'BtnRemove
        '
        Me.BtnRemove.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnRemove.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnRemove.Appearance.Options.UseBackColor = True
        Me.BtnRemove.Appearance.Options.UseForeColor = True
        Me.BtnRemove.DefaultButton = False
        Me.BtnRemove.DmsDataControl = Nothing
        Me.BtnRemove.Enabled = False
        Me.BtnRemove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnRemove.Location = New System.Drawing.Point(12, 724)
        Me.BtnRemove.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnRemove.Name = "BtnRemove"
        Me.BtnRemove.Size = New System.Drawing.Size(160, 26)
        Me.BtnRemove.TabIndex = 14
        Me.BtnRemove.Text = "Remove Selected"
        Me.BtnRemove.UseVisualStyleBackColor = False
        '
        'BtnDone
        '
        Me.BtnDone.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnDone.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnDone.Appearance.Options.UseBackColor = True
        Me.BtnDone.Appearance.Options.UseForeColor = True
        Me.BtnDone.DefaultButton = False
        Me.BtnDone.DmsDataControl = Nothing
        Me.BtnDone.Enabled = False
        Me.BtnDone.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnDone.Location = New System.Drawing.Point(892, 724)
        Me.BtnDone.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnDone.Name = "BtnDone"
        Me.BtnDone.Size = New System.Drawing.Size(90, 26)
        Me.BtnDone.TabIndex = 15
        Me.BtnDone.Text = "Add To VHC"
        Me.BtnDone.UseVisualStyleBackColor = False
        '
        'BtnCancel
        '
        Me.BtnCancel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnCancel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnCancel.Appearance.Options.UseBackColor = True
        Me.BtnCancel.Appearance.Options.UseForeColor = True
        Me.BtnCancel.DefaultButton = False
        Me.BtnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnCancel.DmsDataControl = Nothing
        Me.BtnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCancel.Location = New System.Drawing.Point(998, 724)
        Me.BtnCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(90, 26)
        Me.BtnCancel.TabIndex = 16
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = False
        '
        'FrmCarpataParts
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.CancelButton = Me.BtnCancel
        Me.ClientSize = New System.Drawing.Size(1100, 762)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnDone)
        Me.Controls.Add(Me.BtnRemove)
        Me.Controls.Add(Me.RptReady)
        Me.Controls.Add(Me.LblReady)
        Me.Controls.Add(Me.LblChosen)
        Me.Controls.Add(Me.BtnAddOffer)
        Me.Controls.Add(Me.TxtVat)
        Me.Controls.Add(Me.LblVat)
        Me.Controls.Add(Me.TxtQty)
        Me.Controls.Add(Me.LblQty)
        Me.Controls.Add(Me.RptOffers)
        Me.Controls.Add(Me.BtnGetPrices)
        Me.Controls.Add(Me.RptSearch)
        Me.Controls.Add(Me.BtnSearch)
        Me.Controls.Add(Me.TxtSearch)
        Me.Controls.Add(Me.LblSearch)
        Me.IconOptions.Icon = CType(resources.GetObject("FrmCarpataParts.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("FrmCarpataParts.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MinimizeBox = False
        Me.Name = "FrmCarpataParts"
        Me.Text = "Carpata Parts [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.LblSearch, 0)
        Me.Controls.SetChildIndex(Me.TxtSearch, 0)
        Me.Controls.SetChildIndex(Me.BtnSearch, 0)
        Me.Controls.SetChildIndex(Me.RptSearch, 0)
        Me.Controls.SetChildIndex(Me.BtnGetPrices, 0)
        Me.Controls.SetChildIndex(Me.RptOffers, 0)
        Me.Controls.SetChildIndex(Me.LblQty, 0)
        Me.Controls.SetChildIndex(Me.TxtQty, 0)
        Me.Controls.SetChildIndex(Me.LblVat, 0)
        Me.Controls.SetChildIndex(Me.TxtVat, 0)
        Me.Controls.SetChildIndex(Me.BtnAddOffer, 0)
        Me.Controls.SetChildIndex(Me.LblChosen, 0)
        Me.Controls.SetChildIndex(Me.LblReady, 0)
        Me.Controls.SetChildIndex(Me.RptReady, 0)
        Me.Controls.SetChildIndex(Me.BtnRemove, 0)
        Me.Controls.SetChildIndex(Me.BtnDone, 0)
        Me.Controls.SetChildIndex(Me.BtnCancel, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblSearch As DorleVo.DmsLabel
    Friend WithEvents TxtSearch As DorleVo.DmsTextBox
    Friend WithEvents BtnSearch As DorleVo.DmsButton
    Friend WithEvents RptSearch As DorleVo.DmsReport
    Friend WithEvents BtnGetPrices As DorleVo.DmsButton
    Friend WithEvents RptOffers As DorleVo.DmsReport
    Friend WithEvents LblQty As DorleVo.DmsLabel
    Friend WithEvents TxtQty As DorleVo.DmsTextBox
    Friend WithEvents LblVat As DorleVo.DmsLabel
    Friend WithEvents TxtVat As DorleVo.DmsTextBox
    Friend WithEvents BtnAddOffer As DorleVo.DmsButton
    Friend WithEvents LblChosen As DorleVo.DmsLabel
    Friend WithEvents LblReady As DorleVo.DmsLabel
    Friend WithEvents RptReady As DorleVo.DmsReport
    Friend WithEvents BtnRemove As DorleVo.DmsButton
    Friend WithEvents BtnDone As DorleVo.DmsButton
    Friend WithEvents BtnCancel As DorleVo.DmsButton

End Class
