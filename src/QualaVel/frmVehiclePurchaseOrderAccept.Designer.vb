<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVehiclePurchaseOrderAccept
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents rptPurchaseOrders As DorleVo.DmsReport

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVehiclePurchaseOrderAccept))
        Me.rptPurchaseOrders = New DorleVo.DmsReport
        Me.btnRefresh = New DorleVo.DmsButton
        Me.btnPost = New DorleVo.DmsButton
        Me.btnView = New DorleVo.DmsButton
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 585)
        Me.StatusBar1.Size = New System.Drawing.Size(1048, 24)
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
        'rptPurchaseOrders
        '
        Me.rptPurchaseOrders.AllowColumnMove = True
        Me.rptPurchaseOrders.AllowSort = True
        Me.rptPurchaseOrders.AllowUpdate = False
        Me.rptPurchaseOrders.AllowUpdateOnBlur = False
        Me.rptPurchaseOrders.AlternatingRows = False
        Me.rptPurchaseOrders.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rptPurchaseOrders.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptPurchaseOrders.Appearance.Options.UseFont = True
        Me.rptPurchaseOrders.AutoFilter = True
        Me.rptPurchaseOrders.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptPurchaseOrders.CaptionHeight = 17
        Me.rptPurchaseOrders.CollapseColor = System.Drawing.Color.Black
        Me.rptPurchaseOrders.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptPurchaseOrders.DataMember = ""
        Me.rptPurchaseOrders.DataSource = Nothing
        Me.rptPurchaseOrders.DataView = Nothing
        Me.rptPurchaseOrders.DmsDataControl = Nothing
        Me.rptPurchaseOrders.ExpandColor = System.Drawing.Color.Black
        Me.rptPurchaseOrders.FetchRowStyles = True
        Me.rptPurchaseOrders.FilterBar = False
        Me.rptPurchaseOrders.GroupBar = False
        Me.rptPurchaseOrders.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptPurchaseOrders.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Summary
        Me.rptPurchaseOrders.Heading = "Report"
        Me.rptPurchaseOrders.Location = New System.Drawing.Point(0, 0)
        Me.rptPurchaseOrders.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptPurchaseOrders.MarqueeStyle = Nothing
        Me.rptPurchaseOrders.MultiSelect = False
        Me.rptPurchaseOrders.Name = "rptPurchaseOrders"
        Me.rptPurchaseOrders.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptPurchaseOrders.ScrollTrack = False
        Me.rptPurchaseOrders.ShowSelectedCell = True
        Me.rptPurchaseOrders.Size = New System.Drawing.Size(936, 584)
        Me.rptPurchaseOrders.SourceDataView = Nothing
        Me.rptPurchaseOrders.TabIndex = 3
        Me.rptPurchaseOrders.ToolTipController = Nothing
        Me.rptPurchaseOrders.WrapCellPointer = True
        '
        'btnRefresh
        '
        Me.btnRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnRefresh.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRefresh.Appearance.Options.UseFont = True
        Me.btnRefresh.DefaultButton = False
        Me.btnRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRefresh.Location = New System.Drawing.Point(960, 16)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(75, 23)
        Me.btnRefresh.TabIndex = 1
        Me.btnRefresh.Text = "Refresh"
        Me.btnRefresh.UseVisualStyleBackColor = False
        '
        'btnPost
        '
        Me.btnPost.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPost.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPost.Appearance.Options.UseFont = True
        Me.btnPost.DefaultButton = False
        Me.btnPost.Enabled = False
        Me.btnPost.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPost.Location = New System.Drawing.Point(960, 552)
        Me.btnPost.Name = "btnPost"
        Me.btnPost.Size = New System.Drawing.Size(75, 23)
        Me.btnPost.TabIndex = 4
        Me.btnPost.Text = "Post"
        Me.btnPost.UseVisualStyleBackColor = False
        '
        'btnView
        '
        Me.btnView.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnView.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnView.Appearance.Options.UseFont = True
        Me.btnView.DefaultButton = False
        Me.btnView.Enabled = False
        Me.btnView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnView.Location = New System.Drawing.Point(960, 512)
        Me.btnView.Name = "btnView"
        Me.btnView.Size = New System.Drawing.Size(75, 23)
        Me.btnView.TabIndex = 2
        Me.btnView.Text = "View"
        Me.btnView.UseVisualStyleBackColor = False
        '
        'frmVehiclePurchaseOrderAccept
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1048, 609)
        Me.Controls.Add(Me.btnView)
        Me.Controls.Add(Me.btnPost)
        Me.Controls.Add(Me.btnRefresh)
        Me.Controls.Add(Me.rptPurchaseOrders)
        Me.Name = "frmVehiclePurchaseOrderAccept"
        Me.Text = "Outstanding Purchase Orders"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.rptPurchaseOrders, 0)
        Me.Controls.SetChildIndex(Me.btnRefresh, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.btnPost, 0)
        Me.Controls.SetChildIndex(Me.btnView, 0)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnRefresh As DorleVo.DmsButton
    Friend WithEvents btnPost As DorleVo.DmsButton
    Friend WithEvents btnView As DorleVo.DmsButton
End Class
