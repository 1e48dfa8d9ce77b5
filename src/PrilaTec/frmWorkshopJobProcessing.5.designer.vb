Partial Class frmWorkshopJobProcessing
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWorkshopJobProcessing))
        Dim DmsData60 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsData61 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnCustomerSatisfactionNote)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BarButtonItem4)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "View"
        Me.RibbonPageGroup6.ItemLinks.Add(Me.btnDocArchive)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "Document Archive"
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup7})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "Communication"
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem5)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem7)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem9)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem10)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BarButtonItem11)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.Text = "Contact"
        CType(Me.JangoMail1, System.Web.Services.Protocols.WebClientProtocol).Credentials = Nothing
        Me.JangoMail1.Url = "http://api.jangomail.com/api.asmx"
        Me.JangoMail1.UseDefaultCredentials = False
        Me.JangoMail2.Credentials = Nothing
        Me.JangoMail2.Url = "http://api.jangomail.com/api.asmx"
        Me.JangoMail2.UseDefaultCredentials = False
        Me.tabCommunication.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.tabCommunication.Appearance.PageClient.Options.UseBackColor = True
        Me.tabCommunication.Controls.Add(Me.myAutoCompaniongc)
        Me.tabCommunication.Controls.Add(Me.gridworkShopComHistory)
        Me.tabCommunication.Name = "tabCommunication"
        Me.tabCommunication.Size = New System.Drawing.Size(1445, 425)
        Me.tabCommunication.Text = "Communication"
        Me.myAutoCompaniongc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.myAutoCompaniongc.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.myAutoCompaniongc.Appearance.Options.UseBackColor = True
        Me.myAutoCompaniongc.Controls.Add(Me.DmsButton1)
        Me.myAutoCompaniongc.Controls.Add(Me.myautoMessage)
        Me.myAutoCompaniongc.Controls.Add(Me.myautoRpt)
        Me.myAutoCompaniongc.Controls.Add(Me.DmsLookup2)
        Me.myAutoCompaniongc.Controls.Add(Me.myautocompanionLb)
        Me.myAutoCompaniongc.Location = New System.Drawing.Point(1067, 4)
        Me.myAutoCompaniongc.Name = "myAutoCompaniongc"
        Me.myAutoCompaniongc.Padding = New System.Windows.Forms.Padding(2)
        Me.myAutoCompaniongc.Size = New System.Drawing.Size(375, 418)
        Me.myAutoCompaniongc.TabIndex = 60
        Me.myAutoCompaniongc.Text = "My Auto Companion"
        Me.myAutoCompaniongc.Visible = False
        '
        'DmsButton1
        '
        Me.DmsButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.ImageOptions.Image = CType(resources.GetObject("DmsButton1.ImageOptions.Image"), System.Drawing.Image)
        Me.DmsButton1.Location = New System.Drawing.Point(330, 387)
        Me.DmsButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(35, 26)
        Me.DmsButton1.TabIndex = 61
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'myautoMessage
        '
        Me.myautoMessage.AIPrompt = ""
        Me.myautoMessage.Amc = 1
        Me.myautoMessage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.myautoMessage.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.myautoMessage.DmsDataControl = Nothing
        Me.myautoMessage.HintText = ""
        Me.myautoMessage.IsModified = False
        Me.myautoMessage.IsSage = False
        Me.myautoMessage.Location = New System.Drawing.Point(5, 387)
        Me.myautoMessage.MultiLine = False
        Me.myautoMessage.MultiLineSeperator = "ü"
        Me.myautoMessage.Name = "myautoMessage"
        Me.myautoMessage.Padding = New System.Windows.Forms.Padding(1)
        Me.myautoMessage.Password = False
        Me.myautoMessage.ReadOnly = False
        Me.myautoMessage.RecordName = "contact"
        Me.myautoMessage.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.myautoMessage.SelectionStart = 0
        Me.myautoMessage.Size = New System.Drawing.Size(323, 26)
        Me.myautoMessage.Svmc = 0
        Me.myautoMessage.TabIndex = 62
        Me.myautoMessage.Type = DorleVo.DmsTextBox.DataType.Normal
        Me.myautoMessage.Vmc = 0
        Me.myautoMessage.WordWrap = False
        '
        'myautoRpt
        '
        Me.myautoRpt.AllowColumnMove = True
        Me.myautoRpt.AllowSort = True
        Me.myautoRpt.AllowUpdate = False
        Me.myautoRpt.AllowUpdateOnBlur = False
        Me.myautoRpt.AlternatingRows = False
        Me.myautoRpt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.myautoRpt.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.myautoRpt.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.myautoRpt.Appearance.Options.UseBorderColor = True
        Me.myautoRpt.Appearance.Options.UseFont = True
        Me.myautoRpt.AutoFilter = True
        Me.myautoRpt.CacheResults = False
        Me.myautoRpt.CaptionHeight = 0
        Me.myautoRpt.CollapseColor = System.Drawing.Color.Empty
        Me.myautoRpt.ComboBoxSource = Nothing
        Me.myautoRpt.Cursor = System.Windows.Forms.Cursors.Default
        Me.myautoRpt.DataMember = ""
        Me.myautoRpt.DataSource = Nothing
        Me.myautoRpt.DataView = Nothing
        Me.myautoRpt.DisableDefaultRightClick = False
        DmsData60.NoEvents = False
        DmsData60.OperatingSilent = False
        DmsData60.SessionId = Nothing
        Me.myautoRpt.DmsDataControl = DmsData60
        Me.myautoRpt.ExpandColor = System.Drawing.Color.Empty
        Me.myautoRpt.ExportInProgress = False
        Me.myautoRpt.FetchRowStyles = False
        Me.myautoRpt.FilterBar = False
        Me.myautoRpt.GroupBar = False
        Me.myautoRpt.GroupByCaption = Nothing
        Me.myautoRpt.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Display
        Me.myautoRpt.Heading = Nothing
        Me.myautoRpt.Location = New System.Drawing.Point(5, 70)
        Me.myautoRpt.LookupDataSource = Nothing
        Me.myautoRpt.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.myautoRpt.MarqueeStyle = Nothing
        Me.myautoRpt.MultiSelect = False
        Me.myautoRpt.Name = "myautoRpt"
        Me.myautoRpt.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.myautoRpt.ScrollTrack = False
        Me.myautoRpt.ShowSelectedCell = True
        Me.myautoRpt.Size = New System.Drawing.Size(360, 311)
        Me.myautoRpt.SourceDataView = Nothing
        Me.myautoRpt.TabIndex = 61
        Me.myautoRpt.TimeAwareColouring = False
        Me.myautoRpt.ToolTipController = Nothing
        Me.myautoRpt.WrapCellPointer = False
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = False
        Me.DmsLookup2.Amc = 236
        Me.DmsLookup2.Appearance.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Appearance.Options.UseFont = True
        Me.DmsLookup2.CacheResults = True
        Me.DmsLookup2.DefaultValue = Nothing
        Me.DmsLookup2.Description = Nothing
        Me.DmsLookup2.DmsDataControl = Nothing
        Me.DmsLookup2.DmsRecordName = "jobcard"
        Me.DmsLookup2.IsCompany = False
        Me.DmsLookup2.Location = New System.Drawing.Point(115, 40)
        Me.DmsLookup2.LookupAmc = "1"
        Me.DmsLookup2.LookupData = ""
        Me.DmsLookup2.LookupFileName = "DMS.TEXT"
        Me.DmsLookup2.LookupItemName = "MYAUTOCOMPANION.STATUS"
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(250, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 1
        Me.DmsLookup2.Value = Nothing
        Me.DmsLookup2.Vmc = 1
        '
        'myautocompanionLb
        '
        Me.myautocompanionLb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.myautocompanionLb.ImageAlign = Nothing
        Me.myautocompanionLb.Location = New System.Drawing.Point(9, 40)
        Me.myautocompanionLb.Name = "myautocompanionLb"
        Me.myautocompanionLb.Size = New System.Drawing.Size(100, 13)
        Me.myautocompanionLb.TabIndex = 0
        Me.myautocompanionLb.Text = "My Auto Companion:"
        Me.myautocompanionLb.TextAlign = Nothing
        '
        'gridworkShopComHistory
        '
        Me.gridworkShopComHistory.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridworkShopComHistory.EmbeddedNavigator.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.None
        Me.gridworkShopComHistory.Location = New System.Drawing.Point(5, 4)
        Me.gridworkShopComHistory.MainView = Me.LayoutView1
        Me.gridworkShopComHistory.Name = "gridworkShopComHistory"
        Me.gridworkShopComHistory.Size = New System.Drawing.Size(1441, 418)
        Me.gridworkShopComHistory.TabIndex = 59
        Me.gridworkShopComHistory.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.LayoutView1, Me.CardView2, Me.GridView1})
        '
        'LayoutView1
        '
        Me.LayoutView1.ActiveFilterEnabled = False
        Me.LayoutView1.CardMinSize = New System.Drawing.Size(124, 161)
        Me.LayoutView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.LayoutViewColumn() {Me.sort, Me.id, Me.method, Me.activitydate, Me.followupDate, Me.nextAction, Me.type, Me.presentation, Me.demo, Me.px, Me.offer, Me.financeOffer, Me.order, Me.financeSold, Me.delivery, Me.lost, Me.details, Me.by, Me.sentTo})
        Me.LayoutView1.GridControl = Me.gridworkShopComHistory
        Me.LayoutView1.HiddenItems.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.layoutViewField_presentation, Me.layoutViewField_px, Me.layoutViewField_offer, Me.layoutViewField_financeOffer, Me.layoutViewField_order, Me.layoutViewField_financeSold, Me.layoutViewField_delivery, Me.layoutViewField_lost, Me.layoutViewField_demo, Me.layoutViewField_nextAction, Me.layoutViewField_id, Me.layoutViewField_LayoutViewColumn1})
        Me.LayoutView1.Name = "LayoutView1"
        Me.LayoutView1.OptionsBehavior.AllowExpandCollapse = False
        Me.LayoutView1.OptionsBehavior.Editable = False
        Me.LayoutView1.OptionsCarouselMode.StretchCardToViewWidth = True
        Me.LayoutView1.OptionsCustomization.AllowFilter = False
        Me.LayoutView1.OptionsCustomization.ShowGroupFields = False
        Me.LayoutView1.OptionsCustomization.ShowGroupHiddenItems = False
        Me.LayoutView1.OptionsFilter.AllowColumnMRUFilterList = False
        Me.LayoutView1.OptionsFilter.AllowFilterEditor = False
        Me.LayoutView1.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.LayoutView1.OptionsFilter.AllowMRUFilterList = False
        Me.LayoutView1.OptionsFilter.AllowMultiSelectInCheckedFilterPopup = False
        Me.LayoutView1.OptionsItemText.TextToControlDistance = 4
        Me.LayoutView1.OptionsView.CardArrangeRule = DevExpress.XtraGrid.Views.Layout.LayoutCardArrangeRule.AllowPartialCards
        Me.LayoutView1.OptionsView.CardsAlignment = DevExpress.XtraGrid.Views.Layout.CardsAlignment.Near
        Me.LayoutView1.OptionsView.ShowCardCaption = False
        Me.LayoutView1.OptionsView.ShowCardExpandButton = False
        Me.LayoutView1.OptionsView.ShowCardLines = False
        Me.LayoutView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.LayoutView1.OptionsView.ShowHeaderPanel = False
        Me.LayoutView1.OptionsView.ViewMode = DevExpress.XtraGrid.Views.Layout.LayoutViewMode.Column
        Me.LayoutView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.method, DevExpress.Data.ColumnSortOrder.Descending)})
        Me.LayoutView1.TemplateCard = Me.LayoutViewCard1
        '
        'sort
        '
        Me.sort.Caption = "sort"
        Me.sort.FieldName = "sort"
        Me.sort.LayoutViewField = Me.layoutViewField_LayoutViewColumn1
        Me.sort.Name = "sort"
        Me.sort.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        '
        'layoutViewField_LayoutViewColumn1
        '
        Me.layoutViewField_LayoutViewColumn1.EditorPreferredWidth = 20
        Me.layoutViewField_LayoutViewColumn1.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_LayoutViewColumn1.Name = "layoutViewField_LayoutViewColumn1"
        Me.layoutViewField_LayoutViewColumn1.Size = New System.Drawing.Size(624, 141)
        Me.layoutViewField_LayoutViewColumn1.TextSize = New System.Drawing.Size(50, 20)
        '
        'id
        '
        Me.id.Caption = "id"
        Me.id.FieldName = "id"
        Me.id.LayoutViewField = Me.layoutViewField_id
        Me.id.Name = "id"
        Me.id.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        '
        'layoutViewField_id
        '
        Me.layoutViewField_id.EditorPreferredWidth = 20
        Me.layoutViewField_id.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_id.Name = "layoutViewField_id"
        Me.layoutViewField_id.Size = New System.Drawing.Size(624, 141)
        Me.layoutViewField_id.TextVisible = False
        '
        'method
        '
        Me.method.AppearanceCell.BackColor = System.Drawing.Color.SlateGray
        Me.method.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 10.25!)
        Me.method.AppearanceCell.ForeColor = System.Drawing.Color.White
        Me.method.AppearanceCell.Options.UseBackColor = True
        Me.method.AppearanceCell.Options.UseFont = True
        Me.method.AppearanceCell.Options.UseForeColor = True
        Me.method.AppearanceHeader.BackColor = System.Drawing.Color.SlateGray
        Me.method.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 10.25!)
        Me.method.AppearanceHeader.ForeColor = System.Drawing.Color.White
        Me.method.AppearanceHeader.Options.UseBackColor = True
        Me.method.AppearanceHeader.Options.UseFont = True
        Me.method.AppearanceHeader.Options.UseForeColor = True
        Me.method.Caption = "Method"
        Me.method.FieldName = "method"
        Me.method.LayoutViewField = Me.layoutViewField_method
        Me.method.Name = "method"
        '
        'layoutViewField_method
        '
        Me.layoutViewField_method.EditorPreferredWidth = 540
        Me.layoutViewField_method.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_method.Name = "layoutViewField_method"
        Me.layoutViewField_method.Size = New System.Drawing.Size(648, 24)
        Me.layoutViewField_method.TextSize = New System.Drawing.Size(76, 13)
        '
        'activitydate
        '
        Me.activitydate.Caption = "Activity Date"
        Me.activitydate.FieldName = "activitydate"
        Me.activitydate.LayoutViewField = Me.layoutViewField_activitydate
        Me.activitydate.Name = "activitydate"
        '
        'layoutViewField_activitydate
        '
        Me.layoutViewField_activitydate.EditorPreferredWidth = 540
        Me.layoutViewField_activitydate.Location = New System.Drawing.Point(0, 24)
        Me.layoutViewField_activitydate.Name = "layoutViewField_activitydate"
        Me.layoutViewField_activitydate.Size = New System.Drawing.Size(648, 24)
        Me.layoutViewField_activitydate.TextSize = New System.Drawing.Size(76, 13)
        '
        'followupDate
        '
        Me.followupDate.Caption = "Follow Up Date"
        Me.followupDate.FieldName = "followupDate"
        Me.followupDate.LayoutViewField = Me.layoutViewField_followupDate
        Me.followupDate.Name = "followupDate"
        '
        'layoutViewField_followupDate
        '
        Me.layoutViewField_followupDate.EditorPreferredWidth = 540
        Me.layoutViewField_followupDate.Location = New System.Drawing.Point(0, 69)
        Me.layoutViewField_followupDate.Name = "layoutViewField_followupDate"
        Me.layoutViewField_followupDate.Size = New System.Drawing.Size(648, 24)
        Me.layoutViewField_followupDate.TextSize = New System.Drawing.Size(76, 13)
        '
        'nextAction
        '
        Me.nextAction.Caption = "Next Action Date"
        Me.nextAction.FieldName = "nextaction"
        Me.nextAction.LayoutViewField = Me.layoutViewField_nextAction
        Me.nextAction.Name = "nextAction"
        '
        'layoutViewField_nextAction
        '
        Me.layoutViewField_nextAction.EditorPreferredWidth = 20
        Me.layoutViewField_nextAction.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_nextAction.Name = "layoutViewField_nextAction"
        Me.layoutViewField_nextAction.Size = New System.Drawing.Size(624, 141)
        Me.layoutViewField_nextAction.TextSize = New System.Drawing.Size(50, 20)
        '
        'type
        '
        Me.type.Caption = "Type"
        Me.type.FieldName = "type"
        Me.type.LayoutViewField = Me.layoutViewField_type
        Me.type.Name = "type"
        '
        'layoutViewField_type
        '
        Me.layoutViewField_type.EditorPreferredWidth = 540
        Me.layoutViewField_type.Location = New System.Drawing.Point(0, 93)
        Me.layoutViewField_type.Name = "layoutViewField_type"
        Me.layoutViewField_type.Size = New System.Drawing.Size(648, 24)
        Me.layoutViewField_type.TextSize = New System.Drawing.Size(76, 13)
        '
        'presentation
        '
        Me.presentation.Caption = "Presentation"
        Me.presentation.FieldName = "presentation"
        Me.presentation.LayoutViewField = Me.layoutViewField_presentation
        Me.presentation.Name = "presentation"
        '
        'layoutViewField_presentation
        '
        Me.layoutViewField_presentation.EditorPreferredWidth = 20
        Me.layoutViewField_presentation.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_presentation.Name = "layoutViewField_presentation"
        Me.layoutViewField_presentation.Size = New System.Drawing.Size(624, 141)
        Me.layoutViewField_presentation.TextSize = New System.Drawing.Size(50, 20)
        '
        'demo
        '
        Me.demo.Caption = "Demo"
        Me.demo.FieldName = "demo"
        Me.demo.LayoutViewField = Me.layoutViewField_demo
        Me.demo.Name = "demo"
        '
        'layoutViewField_demo
        '
        Me.layoutViewField_demo.EditorPreferredWidth = 20
        Me.layoutViewField_demo.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_demo.Name = "layoutViewField_demo"
        Me.layoutViewField_demo.Size = New System.Drawing.Size(624, 141)
        Me.layoutViewField_demo.TextSize = New System.Drawing.Size(50, 20)
        '
        'px
        '
        Me.px.Caption = "PX"
        Me.px.FieldName = "px"
        Me.px.LayoutViewField = Me.layoutViewField_px
        Me.px.Name = "px"
        '
        'layoutViewField_px
        '
        Me.layoutViewField_px.EditorPreferredWidth = 20
        Me.layoutViewField_px.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_px.Name = "layoutViewField_px"
        Me.layoutViewField_px.Size = New System.Drawing.Size(624, 141)
        Me.layoutViewField_px.TextSize = New System.Drawing.Size(50, 20)
        '
        'offer
        '
        Me.offer.Caption = "Offer"
        Me.offer.FieldName = "offer"
        Me.offer.LayoutViewField = Me.layoutViewField_offer
        Me.offer.Name = "offer"
        '
        'layoutViewField_offer
        '
        Me.layoutViewField_offer.EditorPreferredWidth = 20
        Me.layoutViewField_offer.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_offer.Name = "layoutViewField_offer"
        Me.layoutViewField_offer.Size = New System.Drawing.Size(624, 141)
        Me.layoutViewField_offer.TextSize = New System.Drawing.Size(50, 20)
        '
        'financeOffer
        '
        Me.financeOffer.Caption = "Finance Offer"
        Me.financeOffer.FieldName = "financeOffer"
        Me.financeOffer.LayoutViewField = Me.layoutViewField_financeOffer
        Me.financeOffer.Name = "financeOffer"
        '
        'layoutViewField_financeOffer
        '
        Me.layoutViewField_financeOffer.EditorPreferredWidth = 20
        Me.layoutViewField_financeOffer.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_financeOffer.Name = "layoutViewField_financeOffer"
        Me.layoutViewField_financeOffer.Size = New System.Drawing.Size(624, 141)
        Me.layoutViewField_financeOffer.TextSize = New System.Drawing.Size(50, 20)
        '
        'order
        '
        Me.order.Caption = "Order"
        Me.order.FieldName = "order"
        Me.order.LayoutViewField = Me.layoutViewField_order
        Me.order.Name = "order"
        '
        'layoutViewField_order
        '
        Me.layoutViewField_order.EditorPreferredWidth = 20
        Me.layoutViewField_order.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_order.Name = "layoutViewField_order"
        Me.layoutViewField_order.Size = New System.Drawing.Size(624, 141)
        Me.layoutViewField_order.TextSize = New System.Drawing.Size(50, 20)
        '
        'financeSold
        '
        Me.financeSold.Caption = "Finance Sold"
        Me.financeSold.FieldName = "financesold"
        Me.financeSold.LayoutViewField = Me.layoutViewField_financeSold
        Me.financeSold.Name = "financeSold"
        '
        'layoutViewField_financeSold
        '
        Me.layoutViewField_financeSold.EditorPreferredWidth = 20
        Me.layoutViewField_financeSold.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_financeSold.Name = "layoutViewField_financeSold"
        Me.layoutViewField_financeSold.Size = New System.Drawing.Size(624, 141)
        Me.layoutViewField_financeSold.TextSize = New System.Drawing.Size(50, 20)
        '
        'delivery
        '
        Me.delivery.Caption = "Delivery"
        Me.delivery.FieldName = "delivery"
        Me.delivery.LayoutViewField = Me.layoutViewField_delivery
        Me.delivery.Name = "delivery"
        '
        'layoutViewField_delivery
        '
        Me.layoutViewField_delivery.EditorPreferredWidth = 20
        Me.layoutViewField_delivery.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_delivery.Name = "layoutViewField_delivery"
        Me.layoutViewField_delivery.Size = New System.Drawing.Size(624, 141)
        Me.layoutViewField_delivery.TextSize = New System.Drawing.Size(50, 20)
        '
        'lost
        '
        Me.lost.Caption = "Lost"
        Me.lost.FieldName = "lost"
        Me.lost.LayoutViewField = Me.layoutViewField_lost
        Me.lost.Name = "lost"
        '
        'layoutViewField_lost
        '
        Me.layoutViewField_lost.EditorPreferredWidth = 20
        Me.layoutViewField_lost.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_lost.Name = "layoutViewField_lost"
        Me.layoutViewField_lost.Size = New System.Drawing.Size(624, 141)
        Me.layoutViewField_lost.TextVisible = False
        '
        'details
        '
        Me.details.Caption = "Detail"
        Me.details.ColumnEdit = Me.RepositoryItemHypertextLabel1
        Me.details.FieldName = "details"
        Me.details.LayoutViewField = Me.layoutViewField_details
        Me.details.Name = "details"
        Me.details.OptionsColumn.AllowEdit = False
        '
        'layoutViewField_details
        '
        Me.layoutViewField_details.EditorPreferredWidth = 540
        Me.layoutViewField_details.Location = New System.Drawing.Point(0, 48)
        Me.layoutViewField_details.Name = "layoutViewField_details"
        Me.layoutViewField_details.Size = New System.Drawing.Size(648, 21)
        Me.layoutViewField_details.StartNewLine = True
        Me.layoutViewField_details.TextSize = New System.Drawing.Size(76, 13)
        '
        'by
        '
        Me.by.Caption = "By"
        Me.by.FieldName = "by"
        Me.by.LayoutViewField = Me.layoutViewField_LayoutViewColumn1_1
        Me.by.Name = "by"
        '
        'layoutViewField_LayoutViewColumn1_1
        '
        Me.layoutViewField_LayoutViewColumn1_1.EditorPreferredWidth = 10
        Me.layoutViewField_LayoutViewColumn1_1.Location = New System.Drawing.Point(0, 117)
        Me.layoutViewField_LayoutViewColumn1_1.Name = "layoutViewField_LayoutViewColumn1_1"
        Me.layoutViewField_LayoutViewColumn1_1.Size = New System.Drawing.Size(648, 69)
        Me.layoutViewField_LayoutViewColumn1_1.TextSize = New System.Drawing.Size(76, 13)
        '
        'sentTo
        '
        Me.sentTo.Caption = "Sent To"
        Me.sentTo.FieldName = "sentTo"
        Me.sentTo.LayoutViewField = Me.layoutViewField_sentTo
        Me.sentTo.Name = "sentTo"
        '
        'layoutViewField_sentTo
        '
        Me.layoutViewField_sentTo.EditorPreferredWidth = 10
        Me.layoutViewField_sentTo.Location = New System.Drawing.Point(0, 141)
        Me.layoutViewField_sentTo.Name = "layoutViewField_sentTo"
        Me.layoutViewField_sentTo.Size = New System.Drawing.Size(648, 24)
        Me.layoutViewField_sentTo.TextSize = New System.Drawing.Size(76, 13)
        '
        'LayoutViewCard1
        '
        Me.LayoutViewCard1.AppearanceItemCaption.BackColor = System.Drawing.Color.MidnightBlue
        Me.LayoutViewCard1.AppearanceItemCaption.Options.UseBackColor = True
        Me.LayoutViewCard1.CustomizationFormText = "TemplateCard"
        Me.LayoutViewCard1.GroupBordersVisible = False
        Me.LayoutViewCard1.HeaderButtonsLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.LayoutViewCard1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.layoutViewField_method, Me.layoutViewField_type, Me.layoutViewField_details, Me.layoutViewField_followupDate, Me.layoutViewField_activitydate, Me.layoutViewField_LayoutViewColumn1_1, Me.layoutViewField_sentTo})
        Me.LayoutViewCard1.Name = "layoutViewTemplateCard"
        Me.LayoutViewCard1.OptionsItemText.TextToControlDistance = 4
        Me.LayoutViewCard1.Text = "TemplateCard"
        '
        'CardView2
        '
        Me.CardView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.html})
        Me.CardView2.GridControl = Me.gridworkShopComHistory
        Me.CardView2.Name = "CardView2"
        '
        'html
        '
        Me.html.FieldName = "htmldetail"
        Me.html.Name = "html"
        Me.html.Visible = True
        Me.html.VisibleIndex = 0
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.gridworkShopComHistory
        Me.GridView1.Name = "GridView1"
        '
        'myAutoCompanionSendbtn
        '
        Me.myAutoCompanionSendbtn.DefaultButton = False
        Me.myAutoCompanionSendbtn.DmsDataControl = Nothing
        Me.myAutoCompanionSendbtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.myAutoCompanionSendbtn.Location = New System.Drawing.Point(0, 0)
        Me.myAutoCompanionSendbtn.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.myAutoCompanionSendbtn.Name = "myAutoCompanionSendbtn"
        Me.myAutoCompanionSendbtn.Size = New System.Drawing.Size(75, 23)
        Me.myAutoCompanionSendbtn.TabIndex = 0
        Me.myAutoCompanionSendbtn.UseVisualStyleBackColor = False
        '
        'myAutoCompanionTxt
        '
        Me.myAutoCompanionTxt.AIPrompt = ""
        Me.myAutoCompanionTxt.Amc = 0
        Me.myAutoCompanionTxt.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.myAutoCompanionTxt.DmsDataControl = Nothing
        Me.myAutoCompanionTxt.HintText = ""
        Me.myAutoCompanionTxt.IsModified = False
        Me.myAutoCompanionTxt.IsSage = False
        Me.myAutoCompanionTxt.Location = New System.Drawing.Point(0, 0)
        Me.myAutoCompanionTxt.MultiLine = False
        Me.myAutoCompanionTxt.MultiLineSeperator = "ü"
        Me.myAutoCompanionTxt.Name = "myAutoCompanionTxt"
        Me.myAutoCompanionTxt.Padding = New System.Windows.Forms.Padding(1)
        Me.myAutoCompanionTxt.Password = False
        Me.myAutoCompanionTxt.ReadOnly = False
        Me.myAutoCompanionTxt.RecordName = Nothing
        Me.myAutoCompanionTxt.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.myAutoCompanionTxt.SelectionStart = 0
        Me.myAutoCompanionTxt.Size = New System.Drawing.Size(310, 26)
        Me.myAutoCompanionTxt.Svmc = 0
        Me.myAutoCompanionTxt.TabIndex = 0
        Me.myAutoCompanionTxt.Type = DorleVo.DmsTextBox.DataType.Normal
        Me.myAutoCompanionTxt.Vmc = 0
        Me.myAutoCompanionTxt.WordWrap = False
        '
        'myAutoCompanionRpt
        '
        Me.myAutoCompanionRpt.AllowColumnMove = True
        Me.myAutoCompanionRpt.AllowSort = True
        Me.myAutoCompanionRpt.AllowUpdate = False
        Me.myAutoCompanionRpt.AllowUpdateOnBlur = False
        Me.myAutoCompanionRpt.AlternatingRows = False
        Me.myAutoCompanionRpt.AutoFilter = True
        Me.myAutoCompanionRpt.CacheResults = False
        Me.myAutoCompanionRpt.CaptionHeight = 0
        Me.myAutoCompanionRpt.CollapseColor = System.Drawing.Color.Empty
        Me.myAutoCompanionRpt.ComboBoxSource = Nothing
        Me.myAutoCompanionRpt.Cursor = System.Windows.Forms.Cursors.Default
        Me.myAutoCompanionRpt.DataMember = ""
        Me.myAutoCompanionRpt.DataSource = Nothing
        Me.myAutoCompanionRpt.DataView = Nothing
        Me.myAutoCompanionRpt.DisableDefaultRightClick = False
        DmsData61.NoEvents = False
        DmsData61.OperatingSilent = False
        DmsData61.SessionId = Nothing
        Me.myAutoCompanionRpt.DmsDataControl = DmsData61
        Me.myAutoCompanionRpt.ExpandColor = System.Drawing.Color.Empty
        Me.myAutoCompanionRpt.ExportInProgress = False
        Me.myAutoCompanionRpt.FetchRowStyles = False
        Me.myAutoCompanionRpt.FilterBar = False
        Me.myAutoCompanionRpt.GroupBar = False
        Me.myAutoCompanionRpt.GroupByCaption = Nothing
        Me.myAutoCompanionRpt.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Display
        Me.myAutoCompanionRpt.Heading = Nothing
        Me.myAutoCompanionRpt.Location = New System.Drawing.Point(0, 0)
        Me.myAutoCompanionRpt.LookupDataSource = Nothing
        Me.myAutoCompanionRpt.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.myAutoCompanionRpt.MarqueeStyle = Nothing
        Me.myAutoCompanionRpt.MultiSelect = False
        Me.myAutoCompanionRpt.Name = "myAutoCompanionRpt"
        Me.myAutoCompanionRpt.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.myAutoCompanionRpt.ScrollTrack = False
        Me.myAutoCompanionRpt.ShowSelectedCell = True
        Me.myAutoCompanionRpt.Size = New System.Drawing.Size(400, 200)
        Me.myAutoCompanionRpt.SourceDataView = Nothing
        Me.myAutoCompanionRpt.TabIndex = 0
        Me.myAutoCompanionRpt.TimeAwareColouring = False
        Me.myAutoCompanionRpt.ToolTipController = Nothing
        Me.myAutoCompanionRpt.WrapCellPointer = False
        '
        'myAutoCompanionLookup
        '
        Me.myAutoCompanionLookup.AllowCreate = True
        Me.myAutoCompanionLookup.Amc = 0
        Me.myAutoCompanionLookup.CacheResults = False
        Me.myAutoCompanionLookup.DefaultValue = Nothing
        Me.myAutoCompanionLookup.Description = Nothing
        Me.myAutoCompanionLookup.DmsDataControl = Nothing
        Me.myAutoCompanionLookup.DmsRecordName = Nothing
        Me.myAutoCompanionLookup.IsCompany = False
        Me.myAutoCompanionLookup.Location = New System.Drawing.Point(0, 0)
        Me.myAutoCompanionLookup.LookupAmc = "0"
        Me.myAutoCompanionLookup.LookupData = ""
        Me.myAutoCompanionLookup.LookupFileName = "PROFILE.TABLES"
        Me.myAutoCompanionLookup.LookupItemName = Nothing
        Me.myAutoCompanionLookup.Name = "myAutoCompanionLookup"
        Me.myAutoCompanionLookup.Size = New System.Drawing.Size(456, 24)
        Me.myAutoCompanionLookup.Svmc = 0
        Me.myAutoCompanionLookup.TabIndex = 0
        Me.myAutoCompanionLookup.Value = Nothing
        Me.myAutoCompanionLookup.Vmc = 0
        '
        'myAutoCompanionStausLb
        '
        Me.myAutoCompanionStausLb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.myAutoCompanionStausLb.ImageAlign = Nothing
        Me.myAutoCompanionStausLb.Location = New System.Drawing.Point(0, 0)
        Me.myAutoCompanionStausLb.Name = "myAutoCompanionStausLb"
        Me.myAutoCompanionStausLb.Size = New System.Drawing.Size(75, 14)
        Me.myAutoCompanionStausLb.TabIndex = 0
        Me.myAutoCompanionStausLb.TextAlign = Nothing
        '
        'TbpVhc
        '
        Me.TbpVhc.Appearance.PageClient.BackColor = System.Drawing.Color.White
        Me.TbpVhc.Appearance.PageClient.Options.UseBackColor = True
        Me.TbpVhc.Controls.Add(Me.chkKlarnaAllow)
        Me.TbpVhc.Controls.Add(Me.TxtTotal)
        Me.TbpVhc.Controls.Add(Me.lblTotal)
        Me.TbpVhc.Controls.Add(Me.btnRefreshVhc)
        Me.TbpVhc.Controls.Add(Me.btnAuthoVhc)
        Me.TbpVhc.Controls.Add(Me.btnAuthoriseAllVhc)
        Me.TbpVhc.Controls.Add(Me.btnVhcAddParts)
        Me.TbpVhc.Controls.Add(Me.btnSendVhcEmail)
        Me.TbpVhc.Controls.Add(Me.btnSendVhcSms)
        Me.TbpVhc.Controls.Add(Me.BtnVhcAddLabour)
        Me.TbpVhc.Controls.Add(Me.RptVhc)
        Me.TbpVhc.Name = "TbpVhc"
        Me.TbpVhc.PageEnabled = False
        Me.TbpVhc.Size = New System.Drawing.Size(1445, 425)
        Me.TbpVhc.Text = "VHC"
        '
        'chkKlarnaAllow
        '
        Me.chkKlarnaAllow.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkKlarnaAllow.Location = New System.Drawing.Point(1260, 236)
        Me.chkKlarnaAllow.Name = "chkKlarnaAllow"
        Me.chkKlarnaAllow.Properties.Caption = "Allow Klarna"
        Me.chkKlarnaAllow.Size = New System.Drawing.Size(140, 19)
        Me.chkKlarnaAllow.TabIndex = 20
        Me.chkKlarnaAllow.Visible = False
        '
        'TxtTotal
        '
        Me.TxtTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtTotal.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.TxtTotal.Appearance.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotal.Appearance.Options.UseBackColor = True
        Me.TxtTotal.Appearance.Options.UseFont = True
        Me.TxtTotal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TxtTotal.ImageAlign = Nothing
        Me.TxtTotal.Location = New System.Drawing.Point(1295, 198)
        Me.TxtTotal.Name = "TxtTotal"
        Me.TxtTotal.Size = New System.Drawing.Size(54, 25)
        Me.TxtTotal.TabIndex = 19
        Me.TxtTotal.Text = "Total"
        Me.TxtTotal.TextAlign = "MiddleRight"
        '
        'lblTotal
        '
        Me.lblTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotal.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.Appearance.Options.UseFont = True
        Me.lblTotal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTotal.ImageAlign = Nothing
        Me.lblTotal.Location = New System.Drawing.Point(1309, 173)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(40, 20)
        Me.lblTotal.TabIndex = 18
        Me.lblTotal.Text = "Total"
        Me.lblTotal.TextAlign = "MiddleRight"
        '
        'btnRefreshVhc
        '
        Me.btnRefreshVhc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefreshVhc.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnRefreshVhc.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRefreshVhc.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnRefreshVhc.Appearance.Options.UseBackColor = True
        Me.btnRefreshVhc.Appearance.Options.UseFont = True
        Me.btnRefreshVhc.Appearance.Options.UseForeColor = True
        Me.btnRefreshVhc.DefaultButton = False
        Me.btnRefreshVhc.DmsDataControl = Nothing
        Me.btnRefreshVhc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRefreshVhc.Location = New System.Drawing.Point(1260, 103)
        Me.btnRefreshVhc.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnRefreshVhc.Name = "btnRefreshVhc"
        Me.btnRefreshVhc.Size = New System.Drawing.Size(140, 31)
        Me.btnRefreshVhc.TabIndex = 17
        Me.btnRefreshVhc.Text = "Refresh"
        Me.btnRefreshVhc.UseVisualStyleBackColor = False
        '
        'btnAuthoVhc
        '
        Me.btnAuthoVhc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAuthoVhc.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAuthoVhc.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAuthoVhc.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAuthoVhc.Appearance.Options.UseBackColor = True
        Me.btnAuthoVhc.Appearance.Options.UseFont = True
        Me.btnAuthoVhc.Appearance.Options.UseForeColor = True
        Me.btnAuthoVhc.DefaultButton = False
        Me.btnAuthoVhc.DmsDataControl = Nothing
        Me.btnAuthoVhc.Enabled = False
        Me.btnAuthoVhc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAuthoVhc.Location = New System.Drawing.Point(1260, 267)
        Me.btnAuthoVhc.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAuthoVhc.Name = "btnAuthoVhc"
        Me.btnAuthoVhc.Size = New System.Drawing.Size(140, 31)
        Me.btnAuthoVhc.TabIndex = 16
        Me.btnAuthoVhc.Text = "Authorise Selected"
        Me.btnAuthoVhc.UseVisualStyleBackColor = False
        '
        'btnAuthoriseAllVhc
        '
        Me.btnAuthoriseAllVhc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAuthoriseAllVhc.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAuthoriseAllVhc.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAuthoriseAllVhc.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAuthoriseAllVhc.Appearance.Options.UseBackColor = True
        Me.btnAuthoriseAllVhc.Appearance.Options.UseFont = True
        Me.btnAuthoriseAllVhc.Appearance.Options.UseForeColor = True
        Me.btnAuthoriseAllVhc.DefaultButton = False
        Me.btnAuthoriseAllVhc.DmsDataControl = Nothing
        Me.btnAuthoriseAllVhc.Enabled = False
        Me.btnAuthoriseAllVhc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAuthoriseAllVhc.Location = New System.Drawing.Point(1260, 304)
        Me.btnAuthoriseAllVhc.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAuthoriseAllVhc.Name = "btnAuthoriseAllVhc"
        Me.btnAuthoriseAllVhc.Size = New System.Drawing.Size(140, 31)
        Me.btnAuthoriseAllVhc.TabIndex = 15
        Me.btnAuthoriseAllVhc.Text = "Authorise All VHC Lines"
        Me.btnAuthoriseAllVhc.UseVisualStyleBackColor = False
        '
        'btnVhcAddParts
        '
        Me.btnVhcAddParts.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnVhcAddParts.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnVhcAddParts.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVhcAddParts.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnVhcAddParts.Appearance.Options.UseBackColor = True
        Me.btnVhcAddParts.Appearance.Options.UseFont = True
        Me.btnVhcAddParts.Appearance.Options.UseForeColor = True
        Me.btnVhcAddParts.DefaultButton = False
        Me.btnVhcAddParts.DmsDataControl = Nothing
        Me.btnVhcAddParts.Enabled = False
        Me.btnVhcAddParts.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVhcAddParts.Location = New System.Drawing.Point(1260, 66)
        Me.btnVhcAddParts.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnVhcAddParts.Name = "btnVhcAddParts"
        Me.btnVhcAddParts.Size = New System.Drawing.Size(140, 31)
        Me.btnVhcAddParts.TabIndex = 14
        Me.btnVhcAddParts.Text = "Manage Parts"
        Me.btnVhcAddParts.UseVisualStyleBackColor = False
        '
        'btnSendVhcEmail
        '
        Me.btnSendVhcEmail.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSendVhcEmail.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSendVhcEmail.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSendVhcEmail.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSendVhcEmail.Appearance.Options.UseBackColor = True
        Me.btnSendVhcEmail.Appearance.Options.UseFont = True
        Me.btnSendVhcEmail.Appearance.Options.UseForeColor = True
        Me.btnSendVhcEmail.DefaultButton = False
        Me.btnSendVhcEmail.DmsDataControl = Nothing
        Me.btnSendVhcEmail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSendVhcEmail.Location = New System.Drawing.Point(1260, 341)
        Me.btnSendVhcEmail.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSendVhcEmail.Name = "btnSendVhcEmail"
        Me.btnSendVhcEmail.Size = New System.Drawing.Size(140, 31)
        Me.btnSendVhcEmail.TabIndex = 13
        Me.btnSendVhcEmail.Text = "Email Authorisation"
        Me.btnSendVhcEmail.UseVisualStyleBackColor = False
        '
        'btnSendVhcSms
        '
        Me.btnSendVhcSms.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSendVhcSms.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSendVhcSms.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSendVhcSms.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSendVhcSms.Appearance.Options.UseBackColor = True
        Me.btnSendVhcSms.Appearance.Options.UseFont = True
        Me.btnSendVhcSms.Appearance.Options.UseForeColor = True
    End Sub

End Class
