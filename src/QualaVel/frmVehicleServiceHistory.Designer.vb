<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVehicleServiceHistory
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVehicleServiceHistory))
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.btnClose = New DorleVo.DmsButton()
        Me.rptServiceHistory = New DorleVo.DmsReport()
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
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Appearance.BackColor = System.Drawing.Color.SeaGreen
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnClose.Appearance.Options.UseBackColor = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.DefaultButton = True
        Me.btnClose.DmsDataControl = Nothing
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.ImageOptions.SvgImage = CType(resources.GetObject("btnClose.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnClose.Location = New System.Drawing.Point(698, 500)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(90, 43)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'rptServiceHistory
        '
        Me.rptServiceHistory.AllowColumnMove = True
        Me.rptServiceHistory.AllowSort = True
        Me.rptServiceHistory.AllowUpdate = False
        Me.rptServiceHistory.AllowUpdateOnBlur = False
        Me.rptServiceHistory.AlternatingRows = False
        Me.rptServiceHistory.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptServiceHistory.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptServiceHistory.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptServiceHistory.Appearance.Options.UseBorderColor = True
        Me.rptServiceHistory.Appearance.Options.UseFont = True
        Me.rptServiceHistory.AutoFilter = True
        Me.rptServiceHistory.CaptionHeight = 0
        Me.rptServiceHistory.CollapseColor = System.Drawing.Color.Empty
        Me.rptServiceHistory.ComboBoxSource = Nothing
        Me.rptServiceHistory.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptServiceHistory.DataMember = ""
        Me.rptServiceHistory.DataSource = Nothing
        Me.rptServiceHistory.DataView = Nothing
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = Nothing
        Me.rptServiceHistory.DmsDataControl = clsDmsData1
        Me.rptServiceHistory.ExpandColor = System.Drawing.Color.Empty
        Me.rptServiceHistory.ExportInProgress = False
        Me.rptServiceHistory.FetchRowStyles = False
        Me.rptServiceHistory.FilterBar = False
        Me.rptServiceHistory.GroupBar = False
        Me.rptServiceHistory.GroupByCaption = Nothing
        Me.rptServiceHistory.GroupSummary = DorleVo.DmsReport.GroupFooterMode.None
        Me.rptServiceHistory.Heading = Nothing
        Me.rptServiceHistory.Location = New System.Drawing.Point(0, 3)
        Me.rptServiceHistory.LookupDataSource = Nothing
        Me.rptServiceHistory.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptServiceHistory.MarqueeStyle = Nothing
        Me.rptServiceHistory.MultiSelect = False
        Me.rptServiceHistory.Name = "rptServiceHistory"
        Me.rptServiceHistory.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptServiceHistory.ScrollTrack = False
        Me.rptServiceHistory.ShowSelectedCell = True
        Me.rptServiceHistory.Size = New System.Drawing.Size(800, 478)
        Me.rptServiceHistory.SourceDataView = Nothing
        Me.rptServiceHistory.TabIndex = 3
        Me.rptServiceHistory.ToolTipController = Nothing
        Me.rptServiceHistory.WrapCellPointer = False
        '
        'frmVehicleServiceHistory
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 568)
        Me.Controls.Add(Me.rptServiceHistory)
        Me.Controls.Add(Me.btnClose)
        Me.IconOptions.Icon = CType(resources.GetObject("frmVehicleServiceHistory.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmVehicleServiceHistory.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmVehicleServiceHistory"
        Me.Text = "frmVehicleServiceHistory"
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.rptServiceHistory, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnClose As DorleVo.DmsButton
    Friend WithEvents rptServiceHistory As DorleVo.DmsReport
End Class
