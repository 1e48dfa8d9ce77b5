<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDmsProjects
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDmsProjects))
        Dim clsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData
        Me.rptProjects = New DorleVo.DmsReport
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
        'rptProjects
        '
        Me.rptProjects.AllowColumnMove = False
        Me.rptProjects.AllowSort = True
        Me.rptProjects.AllowUpdate = False
        Me.rptProjects.AllowUpdateOnBlur = False
        Me.rptProjects.AlternatingRows = False
        Me.rptProjects.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptProjects.Appearance.Options.UseFont = True
        Me.rptProjects.AutoFilter = True
        Me.rptProjects.CaptionHeight = 0
        Me.rptProjects.CollapseColor = System.Drawing.Color.Empty
        Me.rptProjects.ComboBoxSource = Nothing
        Me.rptProjects.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptProjects.DataMember = ""
        Me.rptProjects.DataSource = Nothing
        Me.rptProjects.DataView = Nothing
        clsDmsData2.NoEvents = False
        clsDmsData2.OperatingSilent = False
        clsDmsData2.SessionId = ""
        Me.rptProjects.DmsDataControl = clsDmsData2
        Me.rptProjects.ExpandColor = System.Drawing.Color.Empty
        Me.rptProjects.ExportInProgress = False
        Me.rptProjects.FetchRowStyles = False
        Me.rptProjects.FilterBar = False
        Me.rptProjects.GroupBar = False
        Me.rptProjects.GroupByCaption = Nothing
        Me.rptProjects.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Enabled
        Me.rptProjects.Heading = Nothing
        Me.rptProjects.Location = New System.Drawing.Point(0, 0)
        Me.rptProjects.LookupDataSource = Nothing
        Me.rptProjects.MainViewStyle = DorleVo.DmsReport.ViewStyles.NONE
        Me.rptProjects.MarqueeStyle = Nothing
        Me.rptProjects.MultiSelect = False
        Me.rptProjects.Name = "rptProjects"
        Me.rptProjects.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptProjects.ScrollTrack = False
        Me.rptProjects.ShowSelectedCell = True
        Me.rptProjects.Size = New System.Drawing.Size(637, 484)
        Me.rptProjects.SourceDataView = Nothing
        Me.rptProjects.TabIndex = 1
        Me.rptProjects.ToolTipController = Nothing
        Me.rptProjects.WrapCellPointer = False
        '
        'frmDmsProjects
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(836, 643)
        Me.Controls.Add(Me.rptProjects)
        Me.IconOptions.Icon = CType(resources.GetObject("frmDmsProjects.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmDmsProjects"
        Me.Text = "Projects"
        Me.Controls.SetChildIndex(Me.rptProjects, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rptProjects As DorleVo.DmsReport
End Class
