<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAuctionSystem
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCreateAuction As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnListAuctions As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnParameters As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnAuctionHouses As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnStdDescriptions As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnListAll As DevExpress.XtraBars.BarButtonItem

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAuctionSystem))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCreateAuction = New DevExpress.XtraBars.BarButtonItem()
        Me.btnListAuctions = New DevExpress.XtraBars.BarButtonItem()
        Me.btnParameters = New DevExpress.XtraBars.BarButtonItem()
        Me.btnAuctionHouses = New DevExpress.XtraBars.BarButtonItem()
        Me.btnStdDescriptions = New DevExpress.XtraBars.BarButtonItem()
        Me.btnListAll = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnClose, Me.btnCreateAuction, Me.btnListAuctions, Me.btnParameters, Me.btnAuctionHouses, Me.btnStdDescriptions, Me.btnListAll})
        Me.RibbonControl1.LargeImages = Me.imgIcons
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 8
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.ShowOnMultiplePages
        Me.RibbonControl1.Size = New System.Drawing.Size(1016, 116)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.CausesValidation = True
        Me.btnClose.Id = 0
        Me.btnClose.ImageOptions.LargeImageIndex = 0
        Me.btnClose.Name = "btnClose"
        '
        'btnCreateAuction
        '
        Me.btnCreateAuction.Caption = "Create Auction"
        Me.btnCreateAuction.CausesValidation = True
        Me.btnCreateAuction.Id = 2
        Me.btnCreateAuction.ImageOptions.LargeImageIndex = 1
        Me.btnCreateAuction.Name = "btnCreateAuction"
        '
        'btnListAuctions
        '
        Me.btnListAuctions.Caption = "List Auctions"
        Me.btnListAuctions.CausesValidation = True
        Me.btnListAuctions.Id = 3
        Me.btnListAuctions.ImageOptions.LargeImageIndex = 20
        Me.btnListAuctions.Name = "btnListAuctions"
        ToolTipTitleItem1.Text = "List Auctions"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "List Current Auctions"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnListAuctions.SuperTip = SuperToolTip1
        '
        'btnParameters
        '
        Me.btnParameters.Caption = "Parameters"
        Me.btnParameters.Id = 4
        Me.btnParameters.ImageOptions.LargeImageIndex = 12
        Me.btnParameters.Name = "btnParameters"
        '
        'btnAuctionHouses
        '
        Me.btnAuctionHouses.Caption = "Auction Houses"
        Me.btnAuctionHouses.CausesValidation = True
        Me.btnAuctionHouses.Id = 5
        Me.btnAuctionHouses.ImageOptions.LargeImageIndex = 11
        Me.btnAuctionHouses.Name = "btnAuctionHouses"
        '
        'btnStdDescriptions
        '
        Me.btnStdDescriptions.Caption = "Standard Descriptions"
        Me.btnStdDescriptions.CausesValidation = True
        Me.btnStdDescriptions.Id = 6
        Me.btnStdDescriptions.ImageOptions.LargeImageIndex = 12
        Me.btnStdDescriptions.Name = "btnStdDescriptions"
        '
        'btnListAll
        '
        Me.btnListAll.Caption = "All Auction Vehicles"
        Me.btnListAll.CausesValidation = True
        Me.btnListAll.Id = 7
        Me.btnListAll.ImageOptions.LargeImageIndex = 22
        Me.btnListAll.Name = "btnListAll"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup2, Me.RibbonPageGroup3})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnCreateAuction)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnListAuctions)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnListAll)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Auctions"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnAuctionHouses)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnStdDescriptions)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Parameters"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "Close"
        '
        'frmAuctionSystem
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "frmAuctionSystem"
        Me.Text = "Auction System"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
