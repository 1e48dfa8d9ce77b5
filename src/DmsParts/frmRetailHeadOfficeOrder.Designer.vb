Partial Class frmRetailHeadOfficeOrder
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabOrders As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rptOrderList As DorleVo.DmsReport
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRetailHeadOfficeOrder))
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabOrders = New DevExpress.XtraTab.XtraTabPage()
        Me.rptOrderList = New DorleVo.DmsReport()
        Me.TabControl1.SuspendLayout()
        Me.tabOrders.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 840)
        Me.StatusBar1.Size = New System.Drawing.Size(1128, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.TabPages.Add(Me.tabOrders)
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(1000, 720)
        Me.TabControl1.TabIndex = 2
        '
        'tabOrders
        '
        Me.tabOrders.Controls.Add(Me.rptOrderList)
        Me.tabOrders.Location = New System.Drawing.Point(23, 4)
        Me.tabOrders.Name = "tabOrders"
        Me.tabOrders.Size = New System.Drawing.Size(973, 712)
        Me.tabOrders.TabIndex = 0
        Me.tabOrders.Text = "Orders"
        '
        'rptOrderList
        '
        Me.rptOrderList.AllowColumnMove = False
        Me.rptOrderList.AllowSort = True
        Me.rptOrderList.AllowUpdate = False
        Me.rptOrderList.AllowUpdateOnBlur = False
        Me.rptOrderList.AlternatingRows = False
        Me.rptOrderList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rptOrderList.AutoFilter = True
        Me.rptOrderList.CaptionHeight = 17
        Me.rptOrderList.CollapseColor = System.Drawing.Color.Black
        Me.rptOrderList.DataMember = ""
        Me.rptOrderList.DataSource = Nothing
        Me.rptOrderList.DataView = Nothing
        Me.rptOrderList.DmsDataControl = Nothing
        Me.rptOrderList.ExpandColor = System.Drawing.Color.Black
        Me.rptOrderList.FetchRowStyles = True
        Me.rptOrderList.FilterBar = False
        Me.rptOrderList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptOrderList.GroupBar = False
        Me.rptOrderList.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptOrderList.GroupSummary = DorleVo.DmsReport.GroupFooterMode.On
        Me.rptOrderList.Heading = "Report"
        Me.rptOrderList.Location = New System.Drawing.Point(3, 4)
        Me.rptOrderList.MarqueeStyle = Nothing
        Me.rptOrderList.MultiSelect = False
        Me.rptOrderList.Name = "rptOrderList"
        Me.rptOrderList.ScrollTrack = False
        Me.rptOrderList.ShowSelectedCell = True
        Me.rptOrderList.Size = New System.Drawing.Size(965, 704)
        Me.rptOrderList.SourceDataView = Nothing
        Me.rptOrderList.TabIndex = 0
        Me.rptOrderList.WrapCellPointer = True
        '
        'frmRetailHeadOfficeOrder
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1016, 734)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "frmRetailHeadOfficeOrder"
        Me.Text = "Retail Order List"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.TabControl1.ResumeLayout(False)
        Me.tabOrders.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
