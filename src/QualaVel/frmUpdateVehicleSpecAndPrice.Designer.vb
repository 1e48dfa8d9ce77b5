<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUpdateVehicleSpecAndPrice
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents rptPrices As DorleVo.DmsReport
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents tbAddFactoryOption As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbClose As System.Windows.Forms.ToolBarButton
  Friend WithEvents DmsModel2 As DorleVo.DmsModel

  'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUpdateVehicleSpecAndPrice))
    Dim DmsDataControl1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
    Me.Label1 = New DorleVo.DmsLabel()
    Me.ToolBar1 = New System.Windows.Forms.ToolBar()
    Me.tbAddFactoryOption = New System.Windows.Forms.ToolBarButton()
    Me.tbClose = New System.Windows.Forms.ToolBarButton()
    Me.rptPrices = New DorleVo.DmsReport()
    Me.Label2 = New DorleVo.DmsLabel()
    Me.DmsModel2 = New DorleVo.DmsModel()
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
    'Label1
    '
    Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label1.ImageAlign = Nothing
    Me.Label1.Location = New System.Drawing.Point(12, 116)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(28, 13)
    Me.Label1.TabIndex = 1
    Me.Label1.Text = "Model"
    Me.Label1.TextAlign = Nothing
    '
    'ToolBar1
    '
    Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbAddFactoryOption, Me.tbClose})
    Me.ToolBar1.ButtonSize = New System.Drawing.Size(90, 40)
    Me.ToolBar1.DropDownArrows = True
    Me.ToolBar1.Location = New System.Drawing.Point(5, 0)
    Me.ToolBar1.Name = "ToolBar1"
    Me.ToolBar1.ShowToolTips = True
    Me.ToolBar1.Size = New System.Drawing.Size(741, 42)
    Me.ToolBar1.TabIndex = 4
    '
    'tbAddFactoryOption
    '
    Me.tbAddFactoryOption.Name = "tbAddFactoryOption"
    Me.tbAddFactoryOption.Tag = "1"
    Me.tbAddFactoryOption.Text = "Add Option"
    '
    'tbClose
    '
    Me.tbClose.Name = "tbClose"
    Me.tbClose.Tag = "99"
    Me.tbClose.Text = "Close"
    '
    'rptPrices
    '
    Me.rptPrices.AllowColumnMove = False
    Me.rptPrices.AllowSort = False
    Me.rptPrices.AllowUpdate = False
    Me.rptPrices.AllowUpdateOnBlur = False
    Me.rptPrices.AlternatingRows = False
    Me.rptPrices.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.rptPrices.Appearance.Options.UseFont = True
    Me.rptPrices.AutoFilter = True
    Me.rptPrices.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.rptPrices.CacheResults = False
    Me.rptPrices.CaptionHeight = 17
    Me.rptPrices.CollapseColor = System.Drawing.Color.Black
    Me.rptPrices.ComboBoxSource = Nothing
    Me.rptPrices.Cursor = System.Windows.Forms.Cursors.Default
    Me.rptPrices.DataMember = ""
    Me.rptPrices.DataSource = Nothing
    Me.rptPrices.DataView = Nothing
    Me.rptPrices.DisableDefaultRightClick = False
    DmsDataControl1.NoEvents = False
    DmsDataControl1.OperatingSilent = False
    DmsDataControl1.SessionId = Nothing
    Me.rptPrices.DmsDataControl = DmsDataControl1
    Me.rptPrices.ExpandColor = System.Drawing.Color.Black
    Me.rptPrices.ExportInProgress = False
    Me.rptPrices.FetchRowStyles = True
    Me.rptPrices.FilterBar = False
    Me.rptPrices.GroupBar = False
    Me.rptPrices.GroupByCaption = "Drag a column header here to group by that column"
    Me.rptPrices.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Show
    Me.rptPrices.Heading = "Report"
    Me.rptPrices.Location = New System.Drawing.Point(49, 161)
    Me.rptPrices.LookupDataSource = Nothing
    Me.rptPrices.MainViewStyle = Nothing
    Me.rptPrices.MarqueeStyle = Nothing
    Me.rptPrices.MultiSelect = False
    Me.rptPrices.Name = "rptPrices"
    Me.rptPrices.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
    Me.rptPrices.ScrollTrack = False
    Me.rptPrices.ShowSelectedCell = True
    Me.rptPrices.Size = New System.Drawing.Size(504, 144)
    Me.rptPrices.SourceDataView = Nothing
    Me.rptPrices.TabIndex = 2
    Me.rptPrices.TimeAwareColouring = False
    Me.rptPrices.ToolTipController = Nothing
    Me.rptPrices.WrapCellPointer = True
    '
    'Label2
    '
    Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.Label2.ImageAlign = Nothing
    Me.Label2.Location = New System.Drawing.Point(12, 161)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(31, 13)
    Me.Label2.TabIndex = 6
    Me.Label2.Text = "Pricing"
    Me.Label2.TextAlign = Nothing
    '
    'DmsModel2
    '
    Me.DmsModel2.Amc = 1
    Me.DmsModel2.BackColor = System.Drawing.Color.Transparent
    Me.DmsModel2.Boat = False
    Me.DmsModel2.Caravan = False
    Me.DmsModel2.DmsDataControl = Nothing
    Me.DmsModel2.Location = New System.Drawing.Point(46, 116)
    Me.DmsModel2.MultiValued = True
    Me.DmsModel2.Name = "DmsModel2"
    Me.DmsModel2.PriceListOnly = True
    Me.DmsModel2.ReadOnly = False
    Me.DmsModel2.RecordName = "Vehicle"
    Me.DmsModel2.Size = New System.Drawing.Size(584, 24)
    Me.DmsModel2.Svmc = 0
    Me.DmsModel2.TabIndex = 1
    Me.DmsModel2.VehicleType = Nothing
    Me.DmsModel2.ViewOnly = False
    Me.DmsModel2.Vmc = 0
    '
    'frmUpdateVehicleSpecAndPrice
    '
    Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
    Me.Appearance.Options.UseBackColor = True
    Me.Appearance.Options.UseFont = True
    Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
    Me.ClientSize = New System.Drawing.Size(746, 338)
    Me.Controls.Add(Me.DmsModel2)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.rptPrices)
    Me.Controls.Add(Me.ToolBar1)
    Me.Controls.Add(Me.Label1)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.IconOptions.Icon = CType(resources.GetObject("frmUpdateVehicleSpecAndPrice.IconOptions.Icon"), System.Drawing.Icon)
    Me.IconOptions.SvgImage = CType(resources.GetObject("frmUpdateVehicleSpecAndPrice.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
    Me.LookAndFeel.SkinName = "Office 2010 Blue"
    Me.LookAndFeel.UseDefaultLookAndFeel = False
    Me.Name = "frmUpdateVehicleSpecAndPrice"
    Me.Text = "Update Vehicle Specification and Price [BR: 0 CO: ]"
    Me.Controls.SetChildIndex(Me.Label1, 0)
    Me.Controls.SetChildIndex(Me.ToolBar1, 0)
    Me.Controls.SetChildIndex(Me.rptPrices, 0)
    Me.Controls.SetChildIndex(Me.Label2, 0)
    Me.Controls.SetChildIndex(Me.DmsModel2, 0)
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub

End Class
