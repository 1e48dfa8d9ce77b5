<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFormDesigner
    Inherits frmDmsBase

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
    Friend WithEvents DmsReport1 As DorleVo.DmsReport
    Friend WithEvents DmsReport2 As DorleVo.DmsReport
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents btnChangeBranch As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnClose As DevExpress.XtraBars.BarButtonItem
    Protected WithEvents imgIcons2 As System.Windows.Forms.ImageList
    Friend WithEvents btnDelete As DorleVo.DmsButton
    Friend WithEvents btnCopyToBranch As DorleVo.DmsButton
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFormDesigner))
        Me.DmsReport2 = New DorleVo.DmsReport()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnChangeBranch = New DevExpress.XtraBars.BarButtonItem()
        Me.btnClose = New DevExpress.XtraBars.BarButtonItem()
        Me.components = New System.ComponentModel.Container()
        Me.imgIcons2 = New System.Windows.Forms.ImageList(Me.components)
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.btnDelete = New DorleVo.DmsButton()
        Me.btnCopyToBranch = New DorleVo.DmsButton()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 635)
        Me.StatusBar1.Size = New System.Drawing.Size(594, 0)
        '
        'DmsReport2
        '
        Me.DmsReport2.AllowColumnMove = False
        Me.DmsReport2.AllowSort = False
        Me.DmsReport2.AllowUpdate = False
        Me.DmsReport2.AllowUpdateOnBlur = False
        Me.DmsReport2.AlternatingRows = False
        Me.DmsReport2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsReport2.AutoFilter = True
        Me.DmsReport2.CaptionHeight = 17
        Me.DmsReport2.CollapseColor = System.Drawing.Color.Black
        Me.DmsReport2.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport2.DataMember = Nothing
        Me.DmsReport2.DataSource = Nothing
        Me.DmsReport2.DataView = Nothing
        Me.DmsReport2.DmsDataControl = Nothing
        Me.DmsReport2.ExpandColor = System.Drawing.Color.Black
        Me.DmsReport2.FetchRowStyles = True
        Me.DmsReport2.FilterBar = False
        Me.DmsReport2.GroupBar = False
        Me.DmsReport2.GroupByCaption = "Drag a column header here to group by that column"
        Me.DmsReport2.GroupSummary = DorleVo.DmsReport.GroupFooterMode.IfExpanded
        Me.DmsReport2.Heading = "Report"
        Me.DmsReport2.Location = New System.Drawing.Point(9, 102)
        Me.DmsReport2.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.DmsReport2.MarqueeStyle = Nothing
        Me.DmsReport2.MultiSelect = False
        Me.DmsReport2.Name = "DmsReport2"
        Me.DmsReport2.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport2.ScrollTrack = False
        Me.DmsReport2.ShowSelectedCell = True
        Me.DmsReport2.Size = New System.Drawing.Size(446, 521)
        Me.DmsReport2.SourceDataView = Nothing
        Me.DmsReport2.TabIndex = 1
        Me.DmsReport2.ToolTipController = Nothing
        Me.DmsReport2.WrapCellPointer = True
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.btnChangeBranch, Me.btnClose})
        Me.RibbonControl1.LargeImages = Me.imgIcons2
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 2
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.ShowPageHeadersMode = DevExpress.XtraBars.Ribbon.ShowPageHeadersMode.Hide
        Me.RibbonControl1.Size = New System.Drawing.Size(594, 95)
        Me.RibbonControl1.ToolbarLocation = DevExpress.XtraBars.Ribbon.RibbonQuickAccessToolbarLocation.Hidden
        '
        'btnChangeBranch
        '
        Me.btnChangeBranch.Caption = "Change Branch"
        Me.btnChangeBranch.CausesValidation = True
        Me.btnChangeBranch.Id = 0
        Me.btnChangeBranch.ImageOptions.Image = CType(resources.GetObject("btnChangeBranch.ImageOptions.Image"), System.Drawing.Image)
        Me.btnChangeBranch.ImageOptions.LargeImage = CType(resources.GetObject("btnChangeBranch.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnChangeBranch.ImageOptions.LargeImageIndex = 11
        Me.btnChangeBranch.Name = "btnChangeBranch"
        '
        'btnClose
        '
        Me.btnClose.Caption = "Close"
        Me.btnClose.CausesValidation = True
        Me.btnClose.Id = 1
        Me.btnClose.ImageOptions.Image = CType(resources.GetObject("btnClose.ImageOptions.Image"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImage = CType(resources.GetObject("btnClose.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.btnClose.ImageOptions.LargeImageIndex = 0
        Me.btnClose.Name = "btnClose"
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
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "RibbonPage1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnChangeBranch)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.btnClose)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.DefaultButton = False
        Me.btnDelete.Enabled = False
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Location = New System.Drawing.Point(490, 528)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 2
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'btnCopyToBranch
        '
        Me.btnCopyToBranch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCopyToBranch.DefaultButton = False
        Me.btnCopyToBranch.Enabled = False
        Me.btnCopyToBranch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCopyToBranch.Location = New System.Drawing.Point(490, 576)
        Me.btnCopyToBranch.Name = "btnCopyToBranch"
        Me.btnCopyToBranch.Size = New System.Drawing.Size(75, 23)
        Me.btnCopyToBranch.TabIndex = 3
        Me.btnCopyToBranch.Text = "Copy"
        Me.btnCopyToBranch.UseVisualStyleBackColor = False
        '
        'frmFormDesigner
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(594, 635)
        Me.Controls.Add(Me.btnCopyToBranch)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.DmsReport2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmFormDesigner"
        Me.Text = "EvlaTo Designer"
        Me.Controls.SetChildIndex(Me.DmsReport2, 0)
        Me.Controls.SetChildIndex(Me.RibbonControl1, 0)
        Me.Controls.SetChildIndex(Me.btnDelete, 0)
        Me.Controls.SetChildIndex(Me.btnCopyToBranch, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
