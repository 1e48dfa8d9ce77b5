<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRecallApprovedQuote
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRecallApprovedQuote))
        Dim SuperToolTip23 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem23 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem23 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip24 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem24 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem24 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip21 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem21 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem21 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip29 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem29 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem29 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip17 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem17 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem17 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip18 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem18 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem18 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip19 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem19 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem19 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnReprint = New DevExpress.XtraBars.BarButtonItem()
        Me.btnRaiseOrder = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDuplicate = New DevExpress.XtraBars.BarButtonItem()
        Me.btnCancel = New DevExpress.XtraBars.BarButtonItem()
        Me.btnViewOnly = New DevExpress.XtraBars.BarButtonItem()
        Me.btnOnScreenPresentation = New DevExpress.XtraBars.BarButtonItem()
        Me.btnInvoice = New DevExpress.XtraBars.BarButtonItem()
        Me.btnDeliver = New DevExpress.XtraBars.BarButtonItem()
        Me.btnProfitReport = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.Label1 = New DorleVo.DmsLabel()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 161)
        Me.StatusBar1.Size = New System.Drawing.Size(670, 24)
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
        Me.RibbonControl1.Images = Me.imgIcons
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnReprint, Me.btnRaiseOrder, Me.btnDuplicate, Me.btnCancel, Me.btnViewOnly, Me.btnOnScreenPresentation, Me.btnInvoice, Me.btnDeliver, Me.btnProfitReport})
        Me.RibbonControl1.LargeImages = Me.imgIcons
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 9
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Hide
        Me.RibbonControl1.Size = New System.Drawing.Size(670, 116)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Below
        '
        'btnReprint
        '
        Me.btnReprint.Caption = "Reprint"
        Me.btnReprint.CausesValidation = True
        Me.btnReprint.Id = 0
        Me.btnReprint.ImageOptions.LargeImageIndex = 15
        Me.btnReprint.Name = "btnReprint"
        ToolTipTitleItem23.Text = "Reprint"
        ToolTipItem23.LeftIndent = 6
        ToolTipItem23.Text = "Reprint Quotation/Offer Sheet"
        SuperToolTip23.Items.Add(ToolTipTitleItem23)
        SuperToolTip23.Items.Add(ToolTipItem23)
        Me.btnReprint.SuperTip = SuperToolTip23
        '
        'btnRaiseOrder
        '
        Me.btnRaiseOrder.Caption = "Raise Order"
        Me.btnRaiseOrder.CausesValidation = True
        Me.btnRaiseOrder.Id = 1
        Me.btnRaiseOrder.ImageOptions.LargeImageIndex = 17
        Me.btnRaiseOrder.Name = "btnRaiseOrder"
        ToolTipTitleItem24.Text = "Raise Order"
        ToolTipItem24.LeftIndent = 6
        ToolTipItem24.Text = "Convert Quotation into Sales Order"
        SuperToolTip24.Items.Add(ToolTipTitleItem24)
        SuperToolTip24.Items.Add(ToolTipItem24)
        Me.btnRaiseOrder.SuperTip = SuperToolTip24
        '
        'btnDuplicate
        '
        Me.btnDuplicate.Caption = "Duplicate"
        Me.btnDuplicate.CausesValidation = True
        Me.btnDuplicate.Id = 2
        Me.btnDuplicate.ImageOptions.LargeImageIndex = 20
        Me.btnDuplicate.Name = "btnDuplicate"
        ToolTipTitleItem21.Text = "Duplicate"
        ToolTipItem21.LeftIndent = 6
        ToolTipItem21.Text = "Duplicate Quotation and update"
        SuperToolTip21.Items.Add(ToolTipTitleItem21)
        SuperToolTip21.Items.Add(ToolTipItem21)
        Me.btnDuplicate.SuperTip = SuperToolTip21
        '
        'btnCancel
        '
        Me.btnCancel.Caption = "Cancel"
        Me.btnCancel.CausesValidation = True
        Me.btnCancel.Id = 3
        Me.btnCancel.ImageOptions.LargeImageIndex = 2
        Me.btnCancel.Name = "btnCancel"
        ToolTipTitleItem29.Text = "Cancel"
        ToolTipItem29.LeftIndent = 6
        ToolTipItem29.Text = "Cancel and Exit"
        SuperToolTip29.Items.Add(ToolTipTitleItem29)
        SuperToolTip29.Items.Add(ToolTipItem29)
        Me.btnCancel.SuperTip = SuperToolTip29
        '
        'btnViewOnly
        '
        Me.btnViewOnly.Caption = "View Quotation"
        Me.btnViewOnly.CausesValidation = True
        Me.btnViewOnly.Id = 4
        Me.btnViewOnly.ImageOptions.LargeImageIndex = 22
        Me.btnViewOnly.Name = "btnViewOnly"
        ToolTipTitleItem17.Text = "View Quotation"
        ToolTipItem17.LeftIndent = 6
        ToolTipItem17.Text = "Allows the quotation to be viewed but any updates are not saved - the quotation w" &
    "ill need to be duplicated to allow updates."
        SuperToolTip17.Items.Add(ToolTipTitleItem17)
        SuperToolTip17.Items.Add(ToolTipItem17)
        Me.btnViewOnly.SuperTip = SuperToolTip17
        '
        'btnOnScreenPresentation
        '
        Me.btnOnScreenPresentation.Caption = "On Screen Presentation"
        Me.btnOnScreenPresentation.CausesValidation = True
        Me.btnOnScreenPresentation.Id = 5
        Me.btnOnScreenPresentation.ImageOptions.LargeImageIndex = 7
        Me.btnOnScreenPresentation.Name = "btnOnScreenPresentation"
        '
        'btnInvoice
        '
        Me.btnInvoice.Caption = "Invoice"
        Me.btnInvoice.CausesValidation = True
        Me.btnInvoice.Enabled = False
        Me.btnInvoice.Id = 6
        Me.btnInvoice.ImageOptions.LargeImageIndex = 17
        Me.btnInvoice.Name = "btnInvoice"
        ToolTipTitleItem18.Text = "Invoice"
        ToolTipItem18.LeftIndent = 6
        ToolTipItem18.Text = "Allows vehicle to be invoiced"
        SuperToolTip18.Items.Add(ToolTipTitleItem18)
        SuperToolTip18.Items.Add(ToolTipItem18)
        Me.btnInvoice.SuperTip = SuperToolTip18
        '
        'btnDeliver
        '
        Me.btnDeliver.Caption = "Deliver"
        Me.btnDeliver.CausesValidation = True
        Me.btnDeliver.Enabled = False
        Me.btnDeliver.Id = 7
        Me.btnDeliver.ImageOptions.LargeImageIndex = 13
        Me.btnDeliver.Name = "btnDeliver"
        ToolTipTitleItem19.Text = "Deliver"
        ToolTipItem19.LeftIndent = 6
        ToolTipItem19.Text = "Delivers the vehicle to the customer"
        SuperToolTip19.Items.Add(ToolTipTitleItem19)
        SuperToolTip19.Items.Add(ToolTipItem19)
        Me.btnDeliver.SuperTip = SuperToolTip19
        '
        'btnProfitReport
        '
        Me.btnProfitReport.Caption = "Profit Analysis"
        Me.btnProfitReport.CausesValidation = True
        Me.btnProfitReport.Enabled = False
        Me.btnProfitReport.Id = 8
        Me.btnProfitReport.ImageOptions.LargeImageIndex = 8
        Me.btnProfitReport.Name = "btnProfitReport"
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnReprint)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnRaiseOrder)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnOnScreenPresentation)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnViewOnly)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnDuplicate)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnInvoice)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnDeliver)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnProfitReport)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnCancel)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.ShowCaptionButton = False
        '
        'Label1
        '
        Me.Label1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Appearance.Options.UseFont = True
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 133)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(639, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Quotation has been approved - choose one of the above options to continue"
        Me.Label1.TextAlign = "MiddleCenter"
        '
        'frmRecallApprovedQuote
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(670, 185)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmRecallApprovedQuote"
        Me.Text = "Recall Approved Quotation"
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnReprint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnRaiseOrder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDuplicate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents btnViewOnly As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOnScreenPresentation As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnInvoice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnDeliver As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnProfitReport As DevExpress.XtraBars.BarButtonItem
End Class
