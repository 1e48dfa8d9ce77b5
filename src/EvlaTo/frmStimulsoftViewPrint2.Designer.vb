Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.Utils

Partial Class frmStimulsoftViewPrint2
    Inherits frmDmsBase

    'Form overrides dispose To clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Print As System.Windows.Forms.ToolBarButton
    Friend WithEvents Email As System.Windows.Forms.ToolBarButton
    Friend WithEvents Fax As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ZoomIn As System.Windows.Forms.ToolBarButton
    Friend WithEvents ZoomOut As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents frmClose As System.Windows.Forms.ToolBarButton
    Friend WithEvents NextPage As System.Windows.Forms.ToolBarButton
    Friend WithEvents PrevPage As System.Windows.Forms.ToolBarButton
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnClose As BarButtonItem
    Friend WithEvents btnPrint As BarButtonItem
    Friend WithEvents btnEmail As BarButtonItem
    Friend WithEvents btnNextPage As BarButtonItem
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnPrevPage As BarButtonItem
    Friend WithEvents btnZoomIn As BarButtonItem
    Friend WithEvents btnZoomOut As BarButtonItem
    Friend WithEvents RepositoryItemPopupContainerEdit1 As RepositoryItemPopupContainerEdit
    Friend WithEvents PopupMenu1 As PopupMenu
    Friend WithEvents btnPrintToReport As BarButtonItem
    Friend WithEvents btnPrintInvoice As BarButtonItem
    Friend WithEvents btnPrintWithDialog As BarButtonItem
    Friend WithEvents btnSave As BarButtonItem
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents StiPreviewControl1 As Stimulsoft.Report.Viewer.StiViewerControl
    Protected WithEvents imgIcons2 As System.Windows.Forms.ImageList
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmStimulsoftViewPrint2))
        Dim toolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim toolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Me.Email = New System.Windows.Forms.ToolBarButton()
        Me.Fax = New System.Windows.Forms.ToolBarButton()
        Me.frmClose = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton()
        Me.ZoomIn = New System.Windows.Forms.ToolBarButton()
        Me.ZoomOut = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton()
        Me.PrevPage = New System.Windows.Forms.ToolBarButton()
        Me.NextPage = New System.Windows.Forms.ToolBarButton()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.ImageList2 = New System.Windows.Forms.ImageList()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu()
        Me.btnPrintInvoice = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintToReport = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrintWithDialog = New DevExpress.XtraBars.BarButtonItem()
        Me.btnEmail = New DevExpress.XtraBars.BarButtonItem()
        Me.btnNextPage = New DevExpress.XtraBars.BarButtonItem()
        Me.btnPrevPage = New DevExpress.XtraBars.BarButtonItem()
        Me.btnZoomIn = New DevExpress.XtraBars.BarButtonItem()
        Me.btnZoomOut = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSave = New DevExpress.XtraBars.BarButtonItem()
        Me.imgIcons2 = New System.Windows.Forms.ImageList()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemPopupContainerEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        Me.StiPreviewControl1 = New Stimulsoft.Report.Viewer.StiViewerControl()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPopupContainerEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Email
        '
        Me.Email.ImageIndex = 1
        Me.Email.Name = "Email"
        Me.Email.Tag = "1"
        Me.Email.Text = "Email"
        Me.Email.ToolTipText = "Email"
        '
        'Fax
        '
        Me.Fax.ImageIndex = 2
        Me.Fax.Name = "Fax"
        Me.Fax.Tag = "2"
        Me.Fax.Text = "Fax"
        Me.Fax.ToolTipText = "Fax"
        '
        'frmClose
        '
        Me.frmClose.ImageIndex = 3
        Me.frmClose.Name = "frmClose"
        Me.frmClose.Tag = "3"
        Me.frmClose.Text = "Close"
        Me.frmClose.ToolTipText = "Close"
        '
        'ToolBarButton1
        '
        Me.ToolBarButton1.Name = "ToolBarButton1"
        Me.ToolBarButton1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.ToolBarButton1.Tag = "4"
        '
        'ZoomIn
        '
        Me.ZoomIn.Name = "ZoomIn"
        Me.ZoomIn.Tag = "5"
        Me.ZoomIn.Text = "Zoom +"
        Me.ZoomIn.ToolTipText = "Zoom In"
        '
        'ZoomOut
        '
        Me.ZoomOut.Name = "ZoomOut"
        Me.ZoomOut.Tag = "6"
        Me.ZoomOut.Text = "Zoom -"
        Me.ZoomOut.ToolTipText = "Zoom -"
        '
        'ToolBarButton2
        '
        Me.ToolBarButton2.Name = "ToolBarButton2"
        Me.ToolBarButton2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.ToolBarButton2.Tag = "7"
        '
        'PrevPage
        '
        Me.PrevPage.Name = "PrevPage"
        Me.PrevPage.Tag = "8"
        Me.PrevPage.Text = "Previous Page"
        '
        'NextPage
        '
        Me.NextPage.Name = "NextPage"
        Me.NextPage.Tag = "9"
        Me.NextPage.Text = "Next Page"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Images = Me.ImageList2
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnClose, Me.btnPrint, Me.btnEmail, Me.btnNextPage, Me.btnPrevPage, Me.btnZoomIn, Me.btnZoomOut, Me.btnPrintToReport, Me.btnPrintInvoice, Me.btnPrintWithDialog, Me.btnSave})
        Me.RibbonControl1.LargeImages = Me.imgIcons2
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 14
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPopupContainerEdit1})
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Hide
        Me.RibbonControl1.Size = New System.Drawing.Size(800, 116)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "")
        Me.ImageList2.Images.SetKeyName(1, "")
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.CausesValidation = True
        Me.btnClose.Id = 0
        Me.btnClose.ImageOptions.LargeImageIndex = 0
        Me.btnClose.Name = "btnClose"
        '
        'btnPrint
        '
        Me.btnPrint.ActAsDropDown = True
        Me.btnPrint.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.btnPrint.Caption = "Print"
        Me.btnPrint.CausesValidation = True
        Me.btnPrint.DropDownControl = Me.PopupMenu1
        Me.btnPrint.Id = 1
        Me.btnPrint.ImageOptions.LargeImageIndex = 15
        Me.btnPrint.Name = "btnPrint"
        '
        'PopupMenu1
        '
        Me.PopupMenu1.ItemLinks.Add(Me.btnPrintInvoice)
        Me.PopupMenu1.ItemLinks.Add(Me.btnPrintToReport)
        Me.PopupMenu1.ItemLinks.Add(Me.btnPrintWithDialog)
        Me.PopupMenu1.Name = "PopupMenu1"
        Me.PopupMenu1.Ribbon = Me.RibbonControl1
        '
        'btnPrintInvoice
        '
        Me.btnPrintInvoice.Caption = "Print to Invoice Printer"
        Me.btnPrintInvoice.Id = 9
        Me.btnPrintInvoice.ImageOptions.ImageIndex = 0
        Me.btnPrintInvoice.Name = "btnPrintInvoice"
        '
        'btnPrintToReport
        '
        Me.btnPrintToReport.Caption = "Print to Report Printer"
        Me.btnPrintToReport.Id = 8
        Me.btnPrintToReport.ImageOptions.ImageIndex = 0
        Me.btnPrintToReport.ImageOptions.LargeImageIndex = 20
        Me.btnPrintToReport.Name = "btnPrintToReport"
        '
        'btnPrintWithDialog
        '
        Me.btnPrintWithDialog.Caption = "Print to another Printer (or select page range)"
        Me.btnPrintWithDialog.Id = 12
        Me.btnPrintWithDialog.ImageOptions.ImageIndex = 0
        Me.btnPrintWithDialog.Name = "btnPrintWithDialog"
        '
        'btnEmail
        '
        Me.btnEmail.Caption = "Email"
        Me.btnEmail.CausesValidation = True
        Me.btnEmail.Id = 2
        Me.btnEmail.ImageOptions.LargeImageIndex = 13
        Me.btnEmail.Name = "btnEmail"
        '
        'btnNextPage
        '
        Me.btnNextPage.Caption = "Next Page"
        Me.btnNextPage.CausesValidation = True
        Me.btnNextPage.Id = 3
        Me.btnNextPage.ImageOptions.LargeImageIndex = 23
        Me.btnNextPage.Name = "btnNextPage"
        '
        'btnPrevPage
        '
        Me.btnPrevPage.Caption = "Previous Page"
        Me.btnPrevPage.CausesValidation = True
        Me.btnPrevPage.Id = 4
        Me.btnPrevPage.ImageOptions.LargeImageIndex = 24
        Me.btnPrevPage.Name = "btnPrevPage"
        '
        'btnZoomIn
        '
        Me.btnZoomIn.Caption = "Zoom In"
        Me.btnZoomIn.CausesValidation = True
        Me.btnZoomIn.Id = 5
        Me.btnZoomIn.ImageOptions.LargeImageIndex = 25
        Me.btnZoomIn.Name = "btnZoomIn"
        '
        'btnZoomOut
        '
        Me.btnZoomOut.Caption = "Zoom Out"
        Me.btnZoomOut.CausesValidation = True
        Me.btnZoomOut.Id = 6
        Me.btnZoomOut.ImageOptions.LargeImageIndex = 26
        Me.btnZoomOut.Name = "btnZoomOut"
        '
        'btnSave
        '
        Me.btnSave.Caption = "Save"
        Me.btnSave.CausesValidation = True
        Me.btnSave.Id = 13
        Me.btnSave.ImageOptions.LargeImageIndex = 6
        Me.btnSave.Name = "btnSave"
        toolTipTitleItem1.Text = "Save"
        toolTipItem2.LeftIndent = 6
        toolTipItem2.Text = "Save a copy of this document in pdf format"
        superToolTip2.Items.Add(toolTipTitleItem1)
        superToolTip2.Items.Add(toolTipItem2)
        Me.btnSave.SuperTip = superToolTip2
        '
        'imgIcons2
        '
        Me.imgIcons2.ImageStream = CType(resources.GetObject("imgIcons2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgIcons2.TransparentColor = System.Drawing.Color.Transparent
        Me.imgIcons2.Images.SetKeyName(0, "")
        Me.imgIcons2.Images.SetKeyName(1, "")
        Me.imgIcons2.Images.SetKeyName(2, "")
        Me.imgIcons2.Images.SetKeyName(3, "")
        Me.imgIcons2.Images.SetKeyName(4, "")
        Me.imgIcons2.Images.SetKeyName(5, "")
        Me.imgIcons2.Images.SetKeyName(6, "")
        Me.imgIcons2.Images.SetKeyName(7, "")
        Me.imgIcons2.Images.SetKeyName(8, "")
        Me.imgIcons2.Images.SetKeyName(9, "")
        Me.imgIcons2.Images.SetKeyName(10, "")
        Me.imgIcons2.Images.SetKeyName(11, "")
        Me.imgIcons2.Images.SetKeyName(12, "")
        Me.imgIcons2.Images.SetKeyName(13, "")
        Me.imgIcons2.Images.SetKeyName(14, "")
        Me.imgIcons2.Images.SetKeyName(15, "")
        Me.imgIcons2.Images.SetKeyName(16, "")
        Me.imgIcons2.Images.SetKeyName(17, "")
        Me.imgIcons2.Images.SetKeyName(18, "")
        Me.imgIcons2.Images.SetKeyName(19, "")
        Me.imgIcons2.Images.SetKeyName(20, "")
        Me.imgIcons2.Images.SetKeyName(21, "")
        Me.imgIcons2.Images.SetKeyName(22, "")
        Me.imgIcons2.Images.SetKeyName(23, "")
        Me.imgIcons2.Images.SetKeyName(24, "")
        Me.imgIcons2.Images.SetKeyName(25, "")
        Me.imgIcons2.Images.SetKeyName(26, "")
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.RibbonPageGroup3, Me.RibbonPageGroup2})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnPrint)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnEmail)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnSave)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Print/Mail"
        '
        'RibbonPageGroup3
        '
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnPrevPage)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnZoomIn)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnZoomOut)
        Me.RibbonPageGroup3.ItemLinks.Add(Me.btnNextPage)
        Me.RibbonPageGroup3.Name = "RibbonPageGroup3"
        Me.RibbonPageGroup3.Text = "View"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Close"
        '
        'RepositoryItemPopupContainerEdit1
        '
        Me.RepositoryItemPopupContainerEdit1.AutoHeight = False
        Me.RepositoryItemPopupContainerEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemPopupContainerEdit1.Name = "RepositoryItemPopupContainerEdit1"
        '
        'StiPreviewControl1
        '
        Me.StiPreviewControl1.AllowDrop = True
        Me.StiPreviewControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StiPreviewControl1.Location = New System.Drawing.Point(0, 68)
        Me.StiPreviewControl1.Name = "StiPreviewControl1"
        Me.StiPreviewControl1.Report = Nothing
        Me.StiPreviewControl1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StiPreviewControl1.ShowZoom = True
        Me.StiPreviewControl1.Size = New System.Drawing.Size(800, 502)
        Me.StiPreviewControl1.TabIndex = 2
        '
        'frmStimulsoftViewPrint2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.StiPreviewControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmStimulsoftViewPrint2"
        Me.Text = "Print Viewer"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.StiPreviewControl1, 0)
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPopupContainerEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
