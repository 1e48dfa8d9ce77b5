Partial Public Class FrmPartsSales
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPartsSales))
        Dim SuperToolTip31 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem31 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem31 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip32 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem32 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem32 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.BtnViewOrders.ImageOptions.Image = CType(resources.GetObject("BtnViewOrders.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnViewOrders.ImageOptions.LargeImage = CType(resources.GetObject("BtnViewOrders.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnViewOrders.ImageOptions.LargeImageIndex = 20
        Me.BtnViewOrders.Name = "BtnViewOrders"
        ToolTipTitleItem31.Text = "View Orders"
        ToolTipItem31.LeftIndent = 6
        ToolTipItem31.Text = "Views outstanding orders for this part."
        SuperToolTip31.Items.Add(ToolTipTitleItem31)
        SuperToolTip31.Items.Add(ToolTipItem31)
        Me.BtnViewOrders.SuperTip = SuperToolTip31
        '
        'BtnChangeBranch
        '
        Me.BtnChangeBranch.Caption = "Change Branch"
        Me.BtnChangeBranch.CausesValidation = True
        Me.BtnChangeBranch.Id = 31
        Me.BtnChangeBranch.ImageOptions.Image = CType(resources.GetObject("BtnChangeBranch.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnChangeBranch.ImageOptions.LargeImage = CType(resources.GetObject("BtnChangeBranch.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnChangeBranch.ImageOptions.LargeImageIndex = 12
        Me.BtnChangeBranch.Name = "BtnChangeBranch"
        '
        'BtnCreateQuotation
        '
        Me.BtnCreateQuotation.Caption = "Create Quotation"
        Me.BtnCreateQuotation.CausesValidation = True
        Me.BtnCreateQuotation.Id = 32
        Me.BtnCreateQuotation.ImageOptions.Image = CType(resources.GetObject("BtnCreateQuotation.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnCreateQuotation.ImageOptions.LargeImage = CType(resources.GetObject("BtnCreateQuotation.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnCreateQuotation.ImageOptions.LargeImageIndex = 1
        Me.BtnCreateQuotation.Name = "BtnCreateQuotation"
        ToolTipTitleItem32.Text = "Create Quotation"
        ToolTipItem32.LeftIndent = 6
        ToolTipItem32.Text = "Creates Quotation"
        SuperToolTip32.Items.Add(ToolTipTitleItem32)
        SuperToolTip32.Items.Add(ToolTipItem32)
        Me.BtnCreateQuotation.SuperTip = SuperToolTip32
        '
        'BntQuoteCustomer
        '
        Me.BntQuoteCustomer.Caption = "Customer"
        Me.BntQuoteCustomer.CausesValidation = True
        Me.BntQuoteCustomer.Id = 33
        Me.BntQuoteCustomer.ImageOptions.Image = CType(resources.GetObject("BntQuoteCustomer.ImageOptions.Image"), System.Drawing.Image)
        Me.BntQuoteCustomer.ImageOptions.LargeImage = CType(resources.GetObject("BntQuoteCustomer.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BntQuoteCustomer.ImageOptions.LargeImageIndex = 5
        Me.BntQuoteCustomer.Name = "BntQuoteCustomer"
        '
        'BtnQuoteJob
        '
        Me.BtnQuoteJob.Caption = "Job"
        Me.BtnQuoteJob.CausesValidation = True
        Me.BtnQuoteJob.Id = 34
        Me.BtnQuoteJob.ImageOptions.Image = CType(resources.GetObject("BtnQuoteJob.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnQuoteJob.ImageOptions.LargeImage = CType(resources.GetObject("BtnQuoteJob.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnQuoteJob.ImageOptions.LargeImageIndex = 12
        Me.BtnQuoteJob.Name = "BtnQuoteJob"
        '
        'BtnQuotationRetrieve
        '
        Me.BtnQuotationRetrieve.Caption = "Retrieve"
        Me.BtnQuotationRetrieve.CausesValidation = True
        Me.BtnQuotationRetrieve.Id = 35
        Me.BtnQuotationRetrieve.ImageOptions.Image = CType(resources.GetObject("BtnQuotationRetrieve.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnQuotationRetrieve.ImageOptions.LargeImage = CType(resources.GetObject("BtnQuotationRetrieve.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.BtnQuotationRetrieve.ImageOptions.LargeImageIndex = 16
        Me.BtnQuotationRetrieve.Name = "BtnQuotationRetrieve"
        '
        'RetWSQ
        '
        Me.RetWSQ.Caption = "Retrive Workshop Quotation"
        Me.RetWSQ.Id = 36
        Me.RetWSQ.ImageOptions.Image = CType(resources.GetObject("RetWSQ.ImageOptions.Image"), System.Drawing.Image)
        Me.RetWSQ.ImageOptions.LargeImage = CType(resources.GetObject("RetWSQ.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.RetWSQ.Name = "RetWSQ"
        Me.RetWSQ.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'CompliteWS
        '
        Me.CompliteWS.Caption = "Workshop"
        Me.CompliteWS.Id = 37
        Me.CompliteWS.ImageOptions.Image = CType(resources.GetObject("CompliteWS.ImageOptions.Image"), System.Drawing.Image)
        Me.CompliteWS.ImageOptions.LargeImage = CType(resources.GetObject("CompliteWS.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.CompliteWS.Name = "CompliteWS"
        Me.CompliteWS.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BtnSaveAndClose
        '
        Me.BtnSaveAndClose.Caption = "Save && Close"
        Me.BtnSaveAndClose.Id = 38
        Me.BtnSaveAndClose.ImageOptions.Image = My.Resources.Resources.saveandclose_16x16
        Me.BtnSaveAndClose.ImageOptions.LargeImage = My.Resources.Resources.saveandclose_32x32
        Me.BtnSaveAndClose.Name = "BtnSaveAndClose"
        '
        'BtnCancel
        '
        Me.BtnCancel.Caption = "Cancel"
        Me.BtnCancel.Id = 39
        Me.BtnCancel.ImageOptions.Image = My.Resources.Resources.cancel_16x16
        Me.BtnCancel.ImageOptions.LargeImage = My.Resources.Resources.cancel_32x32
        Me.BtnCancel.Name = "BtnCancel"
        '
        'BtnSelectVhcJob
        '
        Me.BtnSelectVhcJob.Caption = "Vhc Item"
        Me.BtnSelectVhcJob.Id = 40
        Me.BtnSelectVhcJob.ImageOptions.Image = My.Resources.Resources.showtestreport_16x16
        Me.BtnSelectVhcJob.ImageOptions.LargeImage = My.Resources.Resources.showtestreport_32x32
        Me.BtnSelectVhcJob.Name = "BtnSelectVhcJob"
        Me.BtnSelectVhcJob.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BtnCompleteVhcJob
        '
        Me.BtnCompleteVhcJob.Caption = "Vhc"
        Me.BtnCompleteVhcJob.Id = 41
        Me.BtnCompleteVhcJob.ImageOptions.Image = My.Resources.Resources.showtestreport_16x161
        Me.BtnCompleteVhcJob.ImageOptions.LargeImage = My.Resources.Resources.showtestreport_32x321
        Me.BtnCompleteVhcJob.Name = "BtnCompleteVhcJob"
        Me.BtnCompleteVhcJob.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup2, Me.RibbonPageGroup6, Me.RibbonPageGroup1, Me.RibbonPageGroup4, Me.RibbonPageGroup7, Me.RibbonPageGroup5})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Standard Epos"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BtnCompleteCustomer2)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BtnWorkshop2)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BarButtonItem1)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BtnCompleteTransfer2)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BtnCompleteReceipt2)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BtnMailOrder)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.BtnCompleteVhcJob)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Complete Sale"
        '
        'RibbonPageGroup6
        '
        Me.RibbonPageGroup6.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BtnBottomLinePrice2)
        Me.RibbonPageGroup6.ItemLinks.Add(Me.BtnCarriageCharge)
        Me.RibbonPageGroup6.Name = "RibbonPageGroup6"
        Me.RibbonPageGroup6.Text = "Pricing"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BtnSpecialOrder)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BtnOrders)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Orders"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BtnCreditExchange)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BarButtonItem2)
        Me.RibbonPageGroup4.ItemLinks.Add(Me.BtnPxAwning)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.Text = "Credits"
        '
        'RibbonPageGroup7
        '
        Me.RibbonPageGroup7.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BtnSelectCustomer2)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BtnSelectJob2)
        Me.RibbonPageGroup7.ItemLinks.Add(Me.BtnSelectVhcJob)
        Me.RibbonPageGroup7.Name = "RibbonPageGroup7"
        Me.RibbonPageGroup7.Text = "Select"
        '
        'RibbonPageGroup5
        '
        Me.RibbonPageGroup5.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BtnCancelSale)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BtnLogout)
        Me.RibbonPageGroup5.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup5.Name = "RibbonPageGroup5"
        Me.RibbonPageGroup5.Text = "Cancel && Exit"
        '
        'RibbonPage2
        '
        Me.RibbonPage2.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup3, Me.RibbonPageGroup12, Me.RibbonPageGroup8, Me.RibbonPageGroup9, Me.RibbonPageGroup10, Me.RibbonPageGroup13, Me.RibbonPageGroup11})
        Me.RibbonPage2.Name = "RibbonPage2"
        Me.RibbonPage2.Text = "Reports and Utilities"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BtnVanDelivery)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.BtnPrePickReport)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Reports"
        '
        'RibbonPageGroup12
        '
        Me.RibbonPageGroup12.ItemLinks.Add(Me.BtnMailOrderProcessing)
        Me.RibbonPageGroup12.Name = "RibbonPageGroup12"
        Me.RibbonPageGroup12.Text = "Mail Order"
        '
        'RibbonPageGroup8
        '
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BtnQty2)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BtnPrice)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BtnSearch2)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BtnAddPart2)
        Me.RibbonPageGroup8.ItemLinks.Add(Me.BtnViewOrders)
        Me.RibbonPageGroup8.Name = "RibbonPageGroup8"
        Me.RibbonPageGroup8.Text = "Item"
        '
        'RibbonPageGroup9
        '
        Me.RibbonPageGroup9.ItemLinks.Add(Me.BtnVrmLookup2)
        Me.RibbonPageGroup9.Name = "RibbonPageGroup9"
        Me.RibbonPageGroup9.Text = "VRM"
        '
        'RibbonPageGroup10
        '
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BtnPrintBarCode)
        Me.RibbonPageGroup10.ItemLinks.Add(Me.BtnCheckGroupStock)
        Me.RibbonPageGroup10.Name = "RibbonPageGroup10"
        Me.RibbonPageGroup10.Text = "Products"
        '
        'RibbonPageGroup13
        '
        Me.RibbonPageGroup13.ItemLinks.Add(Me.BtnChangeBranch)
        Me.RibbonPageGroup13.Name = "RibbonPageGroup13"
        Me.RibbonPageGroup13.Text = "Change Branch"
        '
        'RibbonPageGroup11
        '
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BtnCancelSale)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BtnLogout)
        Me.RibbonPageGroup11.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup11.Name = "RibbonPageGroup11"
        Me.RibbonPageGroup11.Text = "Cancel && Exit"
        '
        'RibbonPage3
        '
        Me.RibbonPage3.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup14, Me.RibbonPageGroup15, Me.RibbonPageGroup17, Me.RibbonPageGroup16, Me.RibbonPageGroup18})
        Me.RibbonPage3.Name = "RibbonPage3"
        Me.RibbonPage3.Text = "Quotation"
        '
        'RibbonPageGroup14
        '
        Me.RibbonPageGroup14.ItemLinks.Add(Me.BtnCreateQuotation)
        Me.RibbonPageGroup14.Name = "RibbonPageGroup14"
        Me.RibbonPageGroup14.Text = "Create"
        '
        'RibbonPageGroup15
        '
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BntQuoteCustomer)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.BtnQuoteJob)
        Me.RibbonPageGroup15.ItemLinks.Add(Me.CompliteWS)
        Me.RibbonPageGroup15.Name = "RibbonPageGroup15"
        Me.RibbonPageGroup15.Text = "Complete Quote"
        '
        'RibbonPageGroup17
        '
        Me.RibbonPageGroup17.ItemLinks.Add(Me.BtnQuotationRetrieve)
        Me.RibbonPageGroup17.ItemLinks.Add(Me.RetWSQ)
        Me.RibbonPageGroup17.Name = "RibbonPageGroup17"
        Me.RibbonPageGroup17.Text = "Retrieve"
        '
        'RibbonPageGroup16
        '
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BtnCancelSale)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BtnLogout)
        Me.RibbonPageGroup16.ItemLinks.Add(Me.BarButtonItem3)
        Me.RibbonPageGroup16.Name = "RibbonPageGroup16"
        Me.RibbonPageGroup16.Text = "Cancel && Exit"
        '
        'RibbonPageGroup18
        '
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BtnSaveAndClose)
        Me.RibbonPageGroup18.ItemLinks.Add(Me.BtnCancel)
        Me.RibbonPageGroup18.Name = "RibbonPageGroup18"
        Me.RibbonPageGroup18.Visible = False
        '
        'TxtUPT
        '
        Me.TxtUPT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtUPT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TxtUPT.ImageAlign = Nothing
        Me.TxtUPT.Location = New System.Drawing.Point(1295, 675)
        Me.TxtUPT.Name = "TxtUPT"
        Me.TxtUPT.Size = New System.Drawing.Size(0, 13)
        Me.TxtUPT.TabIndex = 18
        Me.TxtUPT.TextAlign = "TopRight"
        Me.TxtUPT.Visible = False
        '
        'LblUpt
        '
        Me.LblUpt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblUpt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblUpt.ImageAlign = Nothing
        Me.LblUpt.Location = New System.Drawing.Point(1237, 663)
        Me.LblUpt.Name = "LblUpt"
        Me.LblUpt.Size = New System.Drawing.Size(31, 13)
        Me.LblUpt.TabIndex = 19
        Me.LblUpt.Text = "U.P.T."
        Me.LblUpt.TextAlign = Nothing
        Me.LblUpt.Visible = False
        '
        'LblATV
        '
        Me.LblATV.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblATV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblATV.ImageAlign = Nothing
        Me.LblATV.Location = New System.Drawing.Point(1129, 663)
        Me.LblATV.Name = "LblATV"
        Me.LblATV.Size = New System.Drawing.Size(31, 13)
        Me.LblATV.TabIndex = 21
        Me.LblATV.Text = "A.T.V."
        Me.LblATV.TextAlign = Nothing
        Me.LblATV.Visible = False
        '
        'TxtATV
        '
        Me.TxtATV.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtATV.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TxtATV.ImageAlign = Nothing
        Me.TxtATV.Location = New System.Drawing.Point(1190, 675)
        Me.TxtATV.Name = "TxtATV"
        Me.TxtATV.Size = New System.Drawing.Size(0, 13)
        Me.TxtATV.TabIndex = 20
        Me.TxtATV.TextAlign = "TopRight"
        Me.TxtATV.Visible = False
        '
        'LblNoTransactions
        '
        Me.LblNoTransactions.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblNoTransactions.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblNoTransactions.ImageAlign = Nothing
        Me.LblNoTransactions.Location = New System.Drawing.Point(1009, 663)
        Me.LblNoTransactions.Name = "LblNoTransactions"
        Me.LblNoTransactions.Size = New System.Drawing.Size(51, 13)
        Me.LblNoTransactions.TabIndex = 23
        Me.LblNoTransactions.Text = "No. Trans."
        Me.LblNoTransactions.TextAlign = Nothing
        Me.LblNoTransactions.Visible = False
        '
        'TxtNoTrans
        '
        Me.TxtNoTrans.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TxtNoTrans.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TxtNoTrans.ImageAlign = Nothing
        Me.TxtNoTrans.Location = New System.Drawing.Point(1095, 675)
        Me.TxtNoTrans.Name = "TxtNoTrans"
        Me.TxtNoTrans.Size = New System.Drawing.Size(0, 13)
        Me.TxtNoTrans.TabIndex = 22
        Me.TxtNoTrans.TextAlign = "TopRight"
        Me.TxtNoTrans.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 15000.0R
        Me.Timer1.SynchronizingObject = Me
        '
        'LblNoOfLines
        '
        Me.LblNoOfLines.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblNoOfLines.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblNoOfLines.ImageAlign = Nothing
        Me.LblNoOfLines.Location = New System.Drawing.Point(886, 558)
        Me.LblNoOfLines.Name = "LblNoOfLines"
        Me.LblNoOfLines.Size = New System.Drawing.Size(0, 13)
        Me.LblNoOfLines.TabIndex = 27
        Me.LblNoOfLines.TextAlign = "TopRight"
        '
        'LblCountOfBasketItems
        '
        Me.LblCountOfBasketItems.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblCountOfBasketItems.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblCountOfBasketItems.ImageAlign = Nothing
        Me.LblCountOfBasketItems.Location = New System.Drawing.Point(1009, 558)
        Me.LblCountOfBasketItems.Name = "LblCountOfBasketItems"
        Me.LblCountOfBasketItems.Size = New System.Drawing.Size(205, 13)
        Me.LblCountOfBasketItems.TabIndex = 29
        Me.LblCountOfBasketItems.Text = "There are currently 0 pick-list items waiting"
        Me.LblCountOfBasketItems.TextAlign = "MiddleRight"
        '
        'TmrPickListItems
        '
        Me.TmrPickListItems.Interval = 300000
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.GroupBox2.Appearance.Options.UseBackColor = True
        Me.GroupBox2.Controls.Add(Me.TxtTotal)
        Me.GroupBox2.Controls.Add(Me.TxtVat)
        Me.GroupBox2.Controls.Add(Me.TxtGoods)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Location = New System.Drawing.Point(453, 580)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(880, 83)
        Me.GroupBox2.TabIndex = 33
        '
        'LblTotVhcToBePriced
        '
        Me.LblTotVhcToBePriced.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LblTotVhcToBePriced.Appearance.ForeColor = System.Drawing.Color.Firebrick
        Me.LblTotVhcToBePriced.Appearance.Options.UseForeColor = True
        Me.LblTotVhcToBePriced.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LblTotVhcToBePriced.ImageAlign = Nothing
        Me.LblTotVhcToBePriced.Location = New System.Drawing.Point(452, 558)
        Me.LblTotVhcToBePriced.Name = "LblTotVhcToBePriced"
        Me.LblTotVhcToBePriced.Size = New System.Drawing.Size(250, 13)
        Me.LblTotVhcToBePriced.TabIndex = 35
        Me.LblTotVhcToBePriced.Text = "There are currently 0 vhc jobs awaiting parts pricing"
        Me.LblTotVhcToBePriced.TextAlign = "MiddleRight"
        Me.LblTotVhcToBePriced.Visible = False
        '
        'DmsGroupControl1
        '
        Me.DmsGroupControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsGroupControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsGroupControl1.Appearance.Options.UseBackColor = True
        Me.DmsGroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DmsGroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.White
        Me.DmsGroupControl1.AppearanceCaption.Options.UseFont = True
        Me.DmsGroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.DmsGroupControl1.Controls.Add(Me.TabControl1)
        Me.DmsGroupControl1.Location = New System.Drawing.Point(453, 132)
        Me.DmsGroupControl1.Name = "DmsGroupControl1"
        Me.DmsGroupControl1.Padding = New System.Windows.Forms.Padding(2)
        Me.DmsGroupControl1.Size = New System.Drawing.Size(880, 420)
        Me.DmsGroupControl1.TabIndex = 37
        Me.DmsGroupControl1.Text = "Details"
        '
        'FrmPartsSales
        '
        Me.AcceptButton = Me.BtnAddPart
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 701)
        Me.Controls.Add(Me.DmsGroupControl1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.LblTotVhcToBePriced)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.LblNoOfLines)
        Me.Controls.Add(Me.LblCountOfBasketItems)
        Me.Controls.Add(Me.LblNoTransactions)
        Me.Controls.Add(Me.TxtNoTrans)
        Me.Controls.Add(Me.LblATV)
        Me.Controls.Add(Me.TxtATV)
        Me.Controls.Add(Me.LblUpt)
        Me.Controls.Add(Me.TxtUPT)
        Me.Controls.Add(Me.RibbonControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("FrmPartsSales.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("FrmPartsSales.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.KeyPreview = True
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "FrmPartsSales"
        Me.Text = "E.P.O.S [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        Me.Controls.SetChildIndex(Me.TxtUPT, 0)
        Me.Controls.SetChildIndex(Me.LblUpt, 0)
        Me.Controls.SetChildIndex(Me.TxtATV, 0)
        Me.Controls.SetChildIndex(Me.LblATV, 0)
        Me.Controls.SetChildIndex(Me.TxtNoTrans, 0)
        Me.Controls.SetChildIndex(Me.LblNoTransactions, 0)
        Me.Controls.SetChildIndex(Me.LblCountOfBasketItems, 0)
        Me.Controls.SetChildIndex(Me.LblNoOfLines, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.Controls.SetChildIndex(Me.LblTotVhcToBePriced, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsGroupControl1, 0)
        CType(Me.GroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabInvoice.ResumeLayout(False)
        Me.TabPartsOnJob.ResumeLayout(False)
        Me.TabJobcard.ResumeLayout(False)
        Me.TabJobcard.PerformLayout()
        Me.TabVRM.ResumeLayout(False)
        Me.TabVRM.PerformLayout()
        Me.TabPickList.ResumeLayout(False)
        Me.TpVhcDetails.ResumeLayout(False)
        Me.TpVhcs.ResumeLayout(False)
        Me.TabServiceHistory.ResumeLayout(False)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.DmsGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DmsGroupControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
