Imports DmsParts
Namespace Global.DormeRo
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPartHistoryReport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPartHistoryReport))
        Dim SolrifenData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.SolrifenReport1 = New DorleVo.DmsReport()
        Me.BackgroundWorker2 = New System.ComponentModel.BackgroundWorker()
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
        'SolrifenReport1
        '
        Me.SolrifenReport1.AllowColumnMove = True
        Me.SolrifenReport1.AllowSort = True
        Me.SolrifenReport1.AllowUpdate = False
        Me.SolrifenReport1.AllowUpdateOnBlur = False
        Me.SolrifenReport1.AlternatingRows = False
        Me.SolrifenReport1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.SolrifenReport1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolrifenReport1.Appearance.Options.UseFont = True
        Me.SolrifenReport1.AutoFilter = True
        Me.SolrifenReport1.CaptionHeight = 0
        Me.SolrifenReport1.CollapseColor = System.Drawing.Color.Empty
        Me.SolrifenReport1.Cursor = System.Windows.Forms.Cursors.Default
        Me.SolrifenReport1.DataMember = ""
        Me.SolrifenReport1.DataSource = Nothing
        Me.SolrifenReport1.DataView = Nothing
        SolrifenData1.NoEvents = False
        SolrifenData1.OperatingSilent = False
        SolrifenData1.SessionId = ""
        Me.SolrifenReport1.DmsDataControl = SolrifenData1
        Me.SolrifenReport1.ExpandColor = System.Drawing.Color.Empty
        Me.SolrifenReport1.FetchRowStyles = False
        Me.SolrifenReport1.FilterBar = False
        Me.SolrifenReport1.GroupBar = False
        Me.SolrifenReport1.GroupByCaption = Nothing
        Me.SolrifenReport1.GroupSummary = DorleVo.DmsReport.GroupFooterMode.OnExpand
        Me.SolrifenReport1.Heading = Nothing
        Me.SolrifenReport1.Location = New System.Drawing.Point(9, 9)
        Me.SolrifenReport1.MainViewStyle = DorleVo.DmsReport.ViewStyles.Normal
        Me.SolrifenReport1.MarqueeStyle = Nothing
        Me.SolrifenReport1.MultiSelect = False
        Me.SolrifenReport1.Name = "SolrifenReport1"
        Me.SolrifenReport1.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.SolrifenReport1.ScrollTrack = False
        Me.SolrifenReport1.ShowSelectedCell = True
        Me.SolrifenReport1.Size = New System.Drawing.Size(996, 697)
        Me.SolrifenReport1.SourceDataView = Nothing
        Me.SolrifenReport1.TabIndex = 1
        Me.SolrifenReport1.ToolTipController = Nothing
        Me.SolrifenReport1.WrapCellPointer = False
        '
        'frmPartHistoryReport
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1014, 716)
        Me.Controls.Add(Me.SolrifenReport1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmPartHistoryReport"
        Me.Text = "Part History Report"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.SolrifenReport1, 0)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SolrifenReport1 As DorleVo.DmsReport
    Friend WithEvents BackgroundWorker2 As System.ComponentModel.BackgroundWorker
End Class
End Namespace
