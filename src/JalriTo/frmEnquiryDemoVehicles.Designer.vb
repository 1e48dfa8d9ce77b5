<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEnquiryDemoVehicles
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEnquiryDemoVehicles))
        Me.rptDemoVehicles = New DorleVo.DmsReport()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 278)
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
        'rptDemoVehicles
        '
        Me.rptDemoVehicles.AllowColumnMove = True
        Me.rptDemoVehicles.AllowSort = True
        Me.rptDemoVehicles.AllowUpdate = False
        Me.rptDemoVehicles.AllowUpdateOnBlur = False
        Me.rptDemoVehicles.AlternatingRows = False
        Me.rptDemoVehicles.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptDemoVehicles.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptDemoVehicles.Appearance.Options.UseBorderColor = True
        Me.rptDemoVehicles.Appearance.Options.UseFont = True
        Me.rptDemoVehicles.AutoFilter = True
        Me.rptDemoVehicles.CaptionHeight = 0
        Me.rptDemoVehicles.CollapseColor = System.Drawing.Color.Empty
        Me.rptDemoVehicles.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptDemoVehicles.DataMember = ""
        Me.rptDemoVehicles.DataSource = Nothing
        Me.rptDemoVehicles.DataView = Nothing
        Me.rptDemoVehicles.DmsDataControl = Nothing
        Me.rptDemoVehicles.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rptDemoVehicles.ExpandColor = System.Drawing.Color.Empty
        Me.rptDemoVehicles.FetchRowStyles = False
        Me.rptDemoVehicles.FilterBar = False
        Me.rptDemoVehicles.GroupBar = False
        Me.rptDemoVehicles.GroupByCaption = Nothing
        Me.rptDemoVehicles.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Detail
        Me.rptDemoVehicles.Heading = Nothing
        Me.rptDemoVehicles.Location = New System.Drawing.Point(0, 0)
        Me.rptDemoVehicles.MainViewStyle = DorleVo.DmsReport.ViewStyles.DataGrid
        Me.rptDemoVehicles.MarqueeStyle = Nothing
        Me.rptDemoVehicles.MultiSelect = False
        Me.rptDemoVehicles.Name = "rptDemoVehicles"
        Me.rptDemoVehicles.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptDemoVehicles.ScrollTrack = False
        Me.rptDemoVehicles.ShowSelectedCell = True
        Me.rptDemoVehicles.Size = New System.Drawing.Size(444, 301)
        Me.rptDemoVehicles.SourceDataView = Nothing
        Me.rptDemoVehicles.TabIndex = 2
        Me.rptDemoVehicles.ToolTipController = Nothing
        Me.rptDemoVehicles.WrapCellPointer = False
        '
        'frmEnquiryDemoVehicles
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(444, 301)
        Me.Controls.Add(Me.rptDemoVehicles)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmEnquiryDemoVehicles"
        Me.Text = "Demo Vehicles"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.rptDemoVehicles, 0)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rptDemoVehicles As DorleVo.DmsReport
End Class
