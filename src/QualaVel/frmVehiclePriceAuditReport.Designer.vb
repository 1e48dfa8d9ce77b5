<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVehiclePriceAuditReport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVehiclePriceAuditReport))
        Dim DmsDataControl1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.rptVehPriceAudit = New DorleVo.DmsReport()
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
        'rptVehPriceAudit
        '
        Me.rptVehPriceAudit.AllowColumnMove = True
        Me.rptVehPriceAudit.AllowSort = True
        Me.rptVehPriceAudit.AllowUpdate = False
        Me.rptVehPriceAudit.AllowUpdateOnBlur = False
        Me.rptVehPriceAudit.AlternatingRows = False
        Me.rptVehPriceAudit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rptVehPriceAudit.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptVehPriceAudit.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptVehPriceAudit.Appearance.Options.UseBorderColor = True
        Me.rptVehPriceAudit.Appearance.Options.UseFont = True
        Me.rptVehPriceAudit.AutoFilter = True
        Me.rptVehPriceAudit.CacheResults = False
        Me.rptVehPriceAudit.CaptionHeight = 0
        Me.rptVehPriceAudit.CollapseColor = System.Drawing.Color.Empty
        Me.rptVehPriceAudit.ComboBoxSource = Nothing
        Me.rptVehPriceAudit.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptVehPriceAudit.DataMember = ""
        Me.rptVehPriceAudit.DataSource = Nothing
        Me.rptVehPriceAudit.DataView = Nothing
        Me.rptVehPriceAudit.DisableDefaultRightClick = False
        DmsDataControl1.NoEvents = False
        DmsDataControl1.OperatingSilent = False
        DmsDataControl1.SessionId = Nothing
        Me.rptVehPriceAudit.DmsDataControl = DmsDataControl1
        Me.rptVehPriceAudit.ExpandColor = System.Drawing.Color.Empty
        Me.rptVehPriceAudit.ExportInProgress = False
        Me.rptVehPriceAudit.FetchRowStyles = False
        Me.rptVehPriceAudit.FilterBar = False
        Me.rptVehPriceAudit.GroupBar = False
        Me.rptVehPriceAudit.GroupByCaption = Nothing
        Me.rptVehPriceAudit.GroupSummary = DorleVo.DmsReport.GroupFooterMode.None
        Me.rptVehPriceAudit.Heading = Nothing
        Me.rptVehPriceAudit.Location = New System.Drawing.Point(12, 12)
        Me.rptVehPriceAudit.LookupDataSource = Nothing
        Me.rptVehPriceAudit.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptVehPriceAudit.MarqueeStyle = Nothing
        Me.rptVehPriceAudit.MultiSelect = False
        Me.rptVehPriceAudit.Name = "rptVehPriceAudit"
        Me.rptVehPriceAudit.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptVehPriceAudit.ScrollTrack = False
        Me.rptVehPriceAudit.ShowSelectedCell = False
        Me.rptVehPriceAudit.Size = New System.Drawing.Size(776, 397)
        Me.rptVehPriceAudit.SourceDataView = Nothing
        Me.rptVehPriceAudit.TabIndex = 2
        Me.rptVehPriceAudit.ToolTipController = Nothing
        Me.rptVehPriceAudit.WrapCellPointer = False
        '
        'Appearance
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        '
        'frmVehiclePriceAuditReport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.rptVehPriceAudit)
        Me.IconOptions.Icon = CType(resources.GetObject("frmVehiclePriceAuditReport.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmVehiclePriceAuditReport.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmVehiclePriceAuditReport"
        Me.Text = "Vehicle Price Audit Report [BR: 0 CO: ]"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.rptVehPriceAudit, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents rptVehPriceAudit As DorleVo.DmsReport
End Class
