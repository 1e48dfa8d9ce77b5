<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDeDuplication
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDeDuplication))
        Dim DmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim TileItemElement1 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement2 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement3 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement4 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement5 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement6 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement7 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement8 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement9 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement10 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement11 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement12 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement13 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement14 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement15 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement16 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement17 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement18 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement19 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement20 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Me.rptDupeList = New DorleVo.DmsReport()
        Me.grpActionBox = New DorleVo.DmsGroupControl()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.btnQuickMerg = New DorleVo.DmsButton()
        Me.btnDeleteSimilars = New DorleVo.DmsButton()
        Me.btnMergSelected = New DorleVo.DmsButton()
        Me.tcCustTCards = New DevExpress.XtraEditors.TileControl()
        Me.tcgMaster = New DevExpress.XtraEditors.TileGroup()
        Me.itmMasterCard = New DevExpress.XtraEditors.TileItem()
        Me.tcgSimilar = New DevExpress.XtraEditors.TileGroup()
        Me.itmSimilarCard = New DevExpress.XtraEditors.TileItem()
        Me.BtnRefresh = New DorleVo.DmsButton()
        CType(Me.grpActionBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpActionBox.SuspendLayout()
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
        'rptDupeList
        '
        Me.rptDupeList.AllowColumnMove = True
        Me.rptDupeList.AllowSort = True
        Me.rptDupeList.AllowUpdate = False
        Me.rptDupeList.AllowUpdateOnBlur = False
        Me.rptDupeList.AlternatingRows = False
        Me.rptDupeList.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptDupeList.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptDupeList.Appearance.Options.UseBorderColor = True
        Me.rptDupeList.Appearance.Options.UseFont = True
        Me.rptDupeList.AutoFilter = True
        Me.rptDupeList.CacheResults = False
        Me.rptDupeList.CaptionHeight = 0
        Me.rptDupeList.CollapseColor = System.Drawing.Color.Empty
        Me.rptDupeList.ComboBoxSource = Nothing
        Me.rptDupeList.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptDupeList.DataMember = ""
        Me.rptDupeList.DataSource = Nothing
        Me.rptDupeList.DataView = Nothing
        Me.rptDupeList.DisableDefaultRightClick = False
        DmsData1.NoEvents = False
        DmsData1.OperatingSilent = False
        DmsData1.SessionId = Nothing
        Me.rptDupeList.DmsDataControl = DmsData1
        Me.rptDupeList.ExpandColor = System.Drawing.Color.Empty
        Me.rptDupeList.ExportInProgress = False
        Me.rptDupeList.FetchRowStyles = False
        Me.rptDupeList.FilterBar = False
        Me.rptDupeList.GroupBar = False
        Me.rptDupeList.GroupByCaption = Nothing
        Me.rptDupeList.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Detail
        Me.rptDupeList.Heading = Nothing
        Me.rptDupeList.Location = New System.Drawing.Point(21, 12)
        Me.rptDupeList.LookupDataSource = Nothing
        Me.rptDupeList.MainViewStyle = DorleVo.DmsReport.ViewStyles.Default
        Me.rptDupeList.MarqueeStyle = Nothing
        Me.rptDupeList.MultiSelect = False
        Me.rptDupeList.Name = "rptDupeList"
        Me.rptDupeList.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptDupeList.ScrollTrack = False
        Me.rptDupeList.ShowSelectedCell = True
        Me.rptDupeList.Size = New System.Drawing.Size(992, 698)
        Me.rptDupeList.SourceDataView = Nothing
        Me.rptDupeList.TabIndex = 2
        Me.rptDupeList.ToolTipController = Nothing
        Me.rptDupeList.WrapCellPointer = False
        '
        'grpActionBox
        '
        Me.grpActionBox.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(245, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grpActionBox.Appearance.Options.UseBackColor = True
        Me.grpActionBox.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grpActionBox.AppearanceCaption.ForeColor = System.Drawing.Color.White
        Me.grpActionBox.AppearanceCaption.Options.UseFont = True
        Me.grpActionBox.AppearanceCaption.Options.UseForeColor = True
        Me.grpActionBox.Controls.Add(Me.BtnRefresh)
        Me.grpActionBox.Controls.Add(Me.DmsButton1)
        Me.grpActionBox.Controls.Add(Me.btnQuickMerg)
        Me.grpActionBox.Controls.Add(Me.btnDeleteSimilars)
        Me.grpActionBox.Controls.Add(Me.btnMergSelected)
        Me.grpActionBox.Location = New System.Drawing.Point(1019, 571)
        Me.grpActionBox.Name = "grpActionBox"
        Me.grpActionBox.Padding = New System.Windows.Forms.Padding(2)
        Me.grpActionBox.Size = New System.Drawing.Size(351, 139)
        Me.grpActionBox.TabIndex = 3
        Me.grpActionBox.Text = "Actions"
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.DmsButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.DmsButton1.Appearance.ForeColor = System.Drawing.Color.Black
        Me.DmsButton1.Appearance.Options.UseBackColor = True
        Me.DmsButton1.Appearance.Options.UseBorderColor = True
        Me.DmsButton1.Appearance.Options.UseForeColor = True
        Me.DmsButton1.Appearance.Options.UseTextOptions = True
        Me.DmsButton1.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.DmsButton1.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.DmsButton1.AppearanceHovered.Options.UseBackColor = True
        Me.DmsButton1.AppearanceHovered.Options.UseForeColor = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.Location = New System.Drawing.Point(143, 82)
        Me.DmsButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.DmsButton1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(83, 39)
        Me.DmsButton1.TabIndex = 3
        Me.DmsButton1.Text = "Delete Selected" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Similars"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'btnQuickMerg
        '
        Me.btnQuickMerg.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnQuickMerg.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnQuickMerg.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnQuickMerg.Appearance.Options.UseBackColor = True
        Me.btnQuickMerg.Appearance.Options.UseBorderColor = True
        Me.btnQuickMerg.Appearance.Options.UseForeColor = True
        Me.btnQuickMerg.Appearance.Options.UseTextOptions = True
        Me.btnQuickMerg.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnQuickMerg.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnQuickMerg.AppearanceHovered.Options.UseBackColor = True
        Me.btnQuickMerg.AppearanceHovered.Options.UseForeColor = True
        Me.btnQuickMerg.DefaultButton = False
        Me.btnQuickMerg.DmsDataControl = Nothing
        Me.btnQuickMerg.Location = New System.Drawing.Point(143, 37)
        Me.btnQuickMerg.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnQuickMerg.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnQuickMerg.Name = "btnQuickMerg"
        Me.btnQuickMerg.Size = New System.Drawing.Size(83, 39)
        Me.btnQuickMerg.TabIndex = 2
        Me.btnQuickMerg.Text = "Quick Merg"
        Me.btnQuickMerg.UseVisualStyleBackColor = False
        '
        'btnDeleteSimilars
        '
        Me.btnDeleteSimilars.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDeleteSimilars.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnDeleteSimilars.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnDeleteSimilars.Appearance.Options.UseBackColor = True
        Me.btnDeleteSimilars.Appearance.Options.UseBorderColor = True
        Me.btnDeleteSimilars.Appearance.Options.UseForeColor = True
        Me.btnDeleteSimilars.Appearance.Options.UseTextOptions = True
        Me.btnDeleteSimilars.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnDeleteSimilars.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnDeleteSimilars.AppearanceHovered.Options.UseBackColor = True
        Me.btnDeleteSimilars.AppearanceHovered.Options.UseForeColor = True
        Me.btnDeleteSimilars.DefaultButton = False
        Me.btnDeleteSimilars.DmsDataControl = Nothing
        Me.btnDeleteSimilars.Location = New System.Drawing.Point(21, 82)
        Me.btnDeleteSimilars.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnDeleteSimilars.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnDeleteSimilars.Name = "btnDeleteSimilars"
        Me.btnDeleteSimilars.Size = New System.Drawing.Size(84, 39)
        Me.btnDeleteSimilars.TabIndex = 1
        Me.btnDeleteSimilars.Text = "Delete All" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Similars"
        Me.btnDeleteSimilars.UseVisualStyleBackColor = False
        '
        'btnMergSelected
        '
        Me.btnMergSelected.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnMergSelected.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnMergSelected.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnMergSelected.Appearance.Options.UseBackColor = True
        Me.btnMergSelected.Appearance.Options.UseBorderColor = True
        Me.btnMergSelected.Appearance.Options.UseForeColor = True
        Me.btnMergSelected.Appearance.Options.UseTextOptions = True
        Me.btnMergSelected.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnMergSelected.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnMergSelected.AppearanceHovered.Options.UseBackColor = True
        Me.btnMergSelected.AppearanceHovered.Options.UseForeColor = True
        Me.btnMergSelected.DefaultButton = False
        Me.btnMergSelected.DmsDataControl = Nothing
        Me.btnMergSelected.Location = New System.Drawing.Point(21, 37)
        Me.btnMergSelected.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.btnMergSelected.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnMergSelected.Name = "btnMergSelected"
        Me.btnMergSelected.Size = New System.Drawing.Size(84, 39)
        Me.btnMergSelected.TabIndex = 0
        Me.btnMergSelected.Text = "Merg Selected"
        Me.btnMergSelected.UseVisualStyleBackColor = False
        '
        'tcCustTCards
        '
        Me.tcCustTCards.AllowDrag = False
        Me.tcCustTCards.AllowDragTilesBetweenGroups = False
        Me.tcCustTCards.AllowSelectedItem = True
        Me.tcCustTCards.Groups.Add(Me.tcgMaster)
        Me.tcCustTCards.Groups.Add(Me.tcgSimilar)
        Me.tcCustTCards.IndentBetweenGroups = 14
        Me.tcCustTCards.ItemCheckMode = DevExpress.XtraEditors.TileItemCheckMode.Multiple
        Me.tcCustTCards.Location = New System.Drawing.Point(1019, 12)
        Me.tcCustTCards.MaxId = 4
        Me.tcCustTCards.Name = "tcCustTCards"
        Me.tcCustTCards.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.tcCustTCards.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.TouchScrollBar
        Me.tcCustTCards.Size = New System.Drawing.Size(351, 553)
        Me.tcCustTCards.TabIndex = 4
        Me.tcCustTCards.Text = "TileControl1"
        '
        'tcgMaster
        '
        Me.tcgMaster.Items.Add(Me.itmMasterCard)
        Me.tcgMaster.Name = "tcgMaster"
        Me.tcgMaster.Text = "Master"
        '
        'itmMasterCard
        '
        Me.itmMasterCard.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(232, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.itmMasterCard.AppearanceItem.Normal.BorderColor = System.Drawing.Color.FromArgb(CType(CType(46, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(115, Byte), Integer))
        Me.itmMasterCard.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.itmMasterCard.AppearanceItem.Normal.ForeColor = System.Drawing.Color.ForestGreen
        Me.itmMasterCard.AppearanceItem.Normal.Options.UseBackColor = True
        Me.itmMasterCard.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.itmMasterCard.AppearanceItem.Normal.Options.UseFont = True
        Me.itmMasterCard.AppearanceItem.Normal.Options.UseForeColor = True
        Me.itmMasterCard.Checked = True
        TileItemElement1.Text = "MASTER CUSTOMER"
        TileItemElement2.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement2.Appearance.Normal.ForeColor = System.Drawing.Color.Black
        TileItemElement2.Appearance.Normal.Options.UseFont = True
        TileItemElement2.Appearance.Normal.Options.UseForeColor = True
        TileItemElement2.Text = "CustomerName"
        TileItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopLeft
        TileItemElement2.TextLocation = New System.Drawing.Point(0, 35)
        TileItemElement3.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement3.Appearance.Normal.ForeColor = System.Drawing.Color.Black
        TileItemElement3.Appearance.Normal.Options.UseFont = True
        TileItemElement3.Appearance.Normal.Options.UseForeColor = True
        TileItemElement3.Text = "CustomerEmail1"
        TileItemElement3.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopLeft
        TileItemElement3.TextLocation = New System.Drawing.Point(0, 60)
        TileItemElement4.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement4.Appearance.Normal.ForeColor = System.Drawing.Color.Black
        TileItemElement4.Appearance.Normal.Options.UseFont = True
        TileItemElement4.Appearance.Normal.Options.UseForeColor = True
        TileItemElement4.Text = "CustomerEmail2"
        TileItemElement4.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopLeft
        TileItemElement4.TextLocation = New System.Drawing.Point(0, 80)
        TileItemElement5.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement5.Appearance.Normal.ForeColor = System.Drawing.Color.Black
        TileItemElement5.Appearance.Normal.Options.UseFont = True
        TileItemElement5.Appearance.Normal.Options.UseForeColor = True
        TileItemElement5.Text = "CustomerAddressline1"
        TileItemElement5.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopLeft
        TileItemElement5.TextLocation = New System.Drawing.Point(0, 100)
        TileItemElement6.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement6.Appearance.Normal.ForeColor = System.Drawing.Color.Black
        TileItemElement6.Appearance.Normal.Options.UseFont = True
        TileItemElement6.Appearance.Normal.Options.UseForeColor = True
        TileItemElement6.Text = "CustomerAddressline2"
        TileItemElement6.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopLeft
        TileItemElement6.TextLocation = New System.Drawing.Point(0, 120)
        TileItemElement7.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement7.Appearance.Normal.ForeColor = System.Drawing.Color.Black
        TileItemElement7.Appearance.Normal.Options.UseFont = True
        TileItemElement7.Appearance.Normal.Options.UseForeColor = True
        TileItemElement7.Text = "CustomerAddressline3"
        TileItemElement7.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopLeft
        TileItemElement7.TextLocation = New System.Drawing.Point(0, 140)
        TileItemElement8.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement8.Appearance.Normal.ForeColor = System.Drawing.Color.Black
        TileItemElement8.Appearance.Normal.Options.UseFont = True
        TileItemElement8.Appearance.Normal.Options.UseForeColor = True
        TileItemElement8.Text = "CustomerPostcode"
        TileItemElement8.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopLeft
        TileItemElement8.TextLocation = New System.Drawing.Point(0, 160)
        TileItemElement9.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement9.Appearance.Normal.ForeColor = System.Drawing.Color.Black
        TileItemElement9.Appearance.Normal.Options.UseFont = True
        TileItemElement9.Appearance.Normal.Options.UseForeColor = True
        TileItemElement9.Text = "CustomerNumber1"
        TileItemElement9.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopLeft
        TileItemElement9.TextLocation = New System.Drawing.Point(0, 180)
        TileItemElement10.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement10.Appearance.Normal.ForeColor = System.Drawing.Color.Black
        TileItemElement10.Appearance.Normal.Options.UseFont = True
        TileItemElement10.Appearance.Normal.Options.UseForeColor = True
        TileItemElement10.Text = "CustomerNumber2"
        TileItemElement10.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopLeft
        TileItemElement10.TextLocation = New System.Drawing.Point(0, 200)
        Me.itmMasterCard.Elements.Add(TileItemElement1)
        Me.itmMasterCard.Elements.Add(TileItemElement2)
        Me.itmMasterCard.Elements.Add(TileItemElement3)
        Me.itmMasterCard.Elements.Add(TileItemElement4)
        Me.itmMasterCard.Elements.Add(TileItemElement5)
        Me.itmMasterCard.Elements.Add(TileItemElement6)
        Me.itmMasterCard.Elements.Add(TileItemElement7)
        Me.itmMasterCard.Elements.Add(TileItemElement8)
        Me.itmMasterCard.Elements.Add(TileItemElement9)
        Me.itmMasterCard.Elements.Add(TileItemElement10)
        Me.itmMasterCard.Id = 2
        Me.itmMasterCard.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.itmMasterCard.Name = "itmMasterCard"
        '
        'tcgSimilar
        '
        Me.tcgSimilar.Items.Add(Me.itmSimilarCard)
        Me.tcgSimilar.Name = "tcgSimilar"
        Me.tcgSimilar.Text = "Similar"
        '
        'itmSimilarCard
        '
        Me.itmSimilarCard.AppearanceItem.Normal.BackColor = System.Drawing.Color.White
        Me.itmSimilarCard.AppearanceItem.Normal.BorderColor = System.Drawing.Color.FromArgb(CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer), CType(CType(189, Byte), Integer))
        Me.itmSimilarCard.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.itmSimilarCard.AppearanceItem.Normal.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.itmSimilarCard.AppearanceItem.Normal.ForeColor = System.Drawing.Color.Black
        Me.itmSimilarCard.AppearanceItem.Normal.Options.UseBackColor = True
        Me.itmSimilarCard.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.itmSimilarCard.AppearanceItem.Normal.Options.UseFont = True
        Me.itmSimilarCard.AppearanceItem.Normal.Options.UseForeColor = True
        Me.itmSimilarCard.AppearanceItem.Selected.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.itmSimilarCard.AppearanceItem.Selected.BorderColor = System.Drawing.Color.FromArgb(CType(CType(21, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.itmSimilarCard.AppearanceItem.Selected.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.itmSimilarCard.AppearanceItem.Selected.FontStyleDelta = System.Drawing.FontStyle.Bold
        Me.itmSimilarCard.AppearanceItem.Selected.Options.UseBackColor = True
        Me.itmSimilarCard.AppearanceItem.Selected.Options.UseBorderColor = True
        Me.itmSimilarCard.AppearanceItem.Selected.Options.UseFont = True
        TileItemElement11.Text = "SIMILAR CUSTOMER"
        TileItemElement12.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement12.Appearance.Normal.Options.UseFont = True
        TileItemElement12.Text = "CustomerName"
        TileItemElement12.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopLeft
        TileItemElement12.TextLocation = New System.Drawing.Point(0, 35)
        TileItemElement13.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement13.Appearance.Normal.Options.UseFont = True
        TileItemElement13.Text = "CustomerEmail1"
        TileItemElement13.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopLeft
        TileItemElement13.TextLocation = New System.Drawing.Point(0, 60)
        TileItemElement14.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement14.Appearance.Normal.Options.UseFont = True
        TileItemElement14.Text = "CustomerEmail2"
        TileItemElement14.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopLeft
        TileItemElement14.TextLocation = New System.Drawing.Point(0, 80)
        TileItemElement15.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement15.Appearance.Normal.Options.UseFont = True
        TileItemElement15.Text = "CustomerAddressline1"
        TileItemElement15.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopLeft
        TileItemElement15.TextLocation = New System.Drawing.Point(0, 100)
        TileItemElement16.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement16.Appearance.Normal.Options.UseFont = True
        TileItemElement16.Text = "CustomerAddressline2"
        TileItemElement16.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopLeft
        TileItemElement16.TextLocation = New System.Drawing.Point(0, 120)
        TileItemElement17.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement17.Appearance.Normal.Options.UseFont = True
        TileItemElement17.Text = "CustomerAddressline3"
        TileItemElement17.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopLeft
        TileItemElement17.TextLocation = New System.Drawing.Point(0, 140)
        TileItemElement18.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement18.Appearance.Normal.Options.UseFont = True
        TileItemElement18.Text = "CustomerPostcode"
        TileItemElement18.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopLeft
        TileItemElement18.TextLocation = New System.Drawing.Point(0, 160)
        TileItemElement19.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement19.Appearance.Normal.Options.UseFont = True
        TileItemElement19.Text = "CustomerNumber1"
        TileItemElement19.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopLeft
        TileItemElement19.TextLocation = New System.Drawing.Point(0, 180)
        TileItemElement20.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement20.Appearance.Normal.Options.UseFont = True
        TileItemElement20.Text = "CustomerNumber2"
        TileItemElement20.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopLeft
        TileItemElement20.TextLocation = New System.Drawing.Point(0, 200)
        Me.itmSimilarCard.Elements.Add(TileItemElement11)
        Me.itmSimilarCard.Elements.Add(TileItemElement12)
        Me.itmSimilarCard.Elements.Add(TileItemElement13)
        Me.itmSimilarCard.Elements.Add(TileItemElement14)
        Me.itmSimilarCard.Elements.Add(TileItemElement15)
        Me.itmSimilarCard.Elements.Add(TileItemElement16)
        Me.itmSimilarCard.Elements.Add(TileItemElement17)
        Me.itmSimilarCard.Elements.Add(TileItemElement18)
        Me.itmSimilarCard.Elements.Add(TileItemElement19)
        Me.itmSimilarCard.Elements.Add(TileItemElement20)
        Me.itmSimilarCard.Id = 3
        Me.itmSimilarCard.ItemSize = DevExpress.XtraEditors.TileItemSize.Wide
        Me.itmSimilarCard.Name = "itmSimilarCard"
        '
        'BtnRefresh
        '
        Me.BtnRefresh.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnRefresh.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.BtnRefresh.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnRefresh.Appearance.Options.UseBackColor = True
        Me.BtnRefresh.Appearance.Options.UseBorderColor = True
        Me.BtnRefresh.Appearance.Options.UseForeColor = True
        Me.BtnRefresh.Appearance.Options.UseTextOptions = True
        Me.BtnRefresh.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.BtnRefresh.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.BtnRefresh.AppearanceHovered.Options.UseBackColor = True
        Me.BtnRefresh.AppearanceHovered.Options.UseForeColor = True
        Me.BtnRefresh.DefaultButton = False
        Me.BtnRefresh.DmsDataControl = Nothing
        Me.BtnRefresh.Location = New System.Drawing.Point(261, 37)
        Me.BtnRefresh.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.BtnRefresh.LookAndFeel.UseDefaultLookAndFeel = False
        Me.BtnRefresh.Name = "BtnRefresh"
        Me.BtnRefresh.Size = New System.Drawing.Size(83, 39)
        Me.BtnRefresh.TabIndex = 4
        Me.BtnRefresh.Text = "Refresh"
        Me.BtnRefresh.UseVisualStyleBackColor = False
        '
        'frmDeDuplication
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1382, 735)
        Me.Controls.Add(Me.tcCustTCards)
        Me.Controls.Add(Me.grpActionBox)
        Me.Controls.Add(Me.rptDupeList)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmDeDuplication.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmDeDuplication.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmDeDuplication"
        Me.Text = "De - Duplicate Customers Tool [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.rptDupeList, 0)
        Me.Controls.SetChildIndex(Me.grpActionBox, 0)
        Me.Controls.SetChildIndex(Me.tcCustTCards, 0)
        CType(Me.grpActionBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpActionBox.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rptDupeList As DorleVo.DmsReport
    Friend WithEvents grpActionBox As DorleVo.DmsGroupControl
    Friend WithEvents tcCustTCards As DevExpress.XtraEditors.TileControl
    Friend WithEvents tcgMaster As DevExpress.XtraEditors.TileGroup
    Friend WithEvents tcgSimilar As DevExpress.XtraEditors.TileGroup
    Friend WithEvents itmMasterCard As DevExpress.XtraEditors.TileItem
    Friend WithEvents itmSimilarCard As DevExpress.XtraEditors.TileItem
    Friend WithEvents btnMergSelected As DorleVo.DmsButton
    Friend WithEvents btnQuickMerg As DorleVo.DmsButton
    Friend WithEvents btnDeleteSimilars As DorleVo.DmsButton
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents BtnRefresh As DorleVo.DmsButton
End Class
