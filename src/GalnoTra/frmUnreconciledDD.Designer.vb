<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUnreconciledDD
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUnreconciledDD))
        Dim clsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.rptUnreconciled = New DorleVo.DmsReport()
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
        'rptUnreconciled
        '
        Me.rptUnreconciled.AllowColumnMove = True
        Me.rptUnreconciled.AllowSort = True
        Me.rptUnreconciled.AllowUpdate = False
        Me.rptUnreconciled.AllowUpdateOnBlur = False
        Me.rptUnreconciled.AlternatingRows = False
        Me.rptUnreconciled.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptUnreconciled.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptUnreconciled.Appearance.Options.UseBorderColor = True
        Me.rptUnreconciled.Appearance.Options.UseFont = True
        Me.rptUnreconciled.AutoFilter = True
        Me.rptUnreconciled.CaptionHeight = 0
        Me.rptUnreconciled.CollapseColor = System.Drawing.Color.Empty
        Me.rptUnreconciled.ComboBoxSource = Nothing
        Me.rptUnreconciled.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptUnreconciled.DataMember = ""
        Me.rptUnreconciled.DataSource = Nothing
        Me.rptUnreconciled.DataView = Nothing
        clsDmsData2.NoEvents = False
        clsDmsData2.OperatingSilent = False
        clsDmsData2.SessionId = Nothing
        Me.rptUnreconciled.DmsDataControl = clsDmsData2
        Me.rptUnreconciled.ExpandColor = System.Drawing.Color.Empty
        Me.rptUnreconciled.ExportInProgress = False
        Me.rptUnreconciled.FetchRowStyles = False
        Me.rptUnreconciled.FilterBar = False
        Me.rptUnreconciled.GroupBar = False
        Me.rptUnreconciled.GroupByCaption = Nothing
        Me.rptUnreconciled.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Totals
        Me.rptUnreconciled.Heading = Nothing
        Me.rptUnreconciled.Location = New System.Drawing.Point(12, 12)
        Me.rptUnreconciled.LookupDataSource = Nothing
        Me.rptUnreconciled.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptUnreconciled.MarqueeStyle = Nothing
        Me.rptUnreconciled.MultiSelect = False
        Me.rptUnreconciled.Name = "rptUnreconciled"
        Me.rptUnreconciled.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptUnreconciled.ScrollTrack = False
        Me.rptUnreconciled.ShowSelectedCell = True
        Me.rptUnreconciled.Size = New System.Drawing.Size(1112, 547)
        Me.rptUnreconciled.SourceDataView = Nothing
        Me.rptUnreconciled.TabIndex = 2
        Me.rptUnreconciled.ToolTipController = Nothing
        Me.rptUnreconciled.WrapCellPointer = False
        '
        'frmUnreconciledDD
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1136, 584)
        Me.Controls.Add(Me.rptUnreconciled)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmUnreconciledDD.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmUnreconciledDD.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmUnreconciledDD"
        Me.Text = "frmUnreconciledDD  [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.rptUnreconciled, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rptUnreconciled As DorleVo.DmsReport
End Class
