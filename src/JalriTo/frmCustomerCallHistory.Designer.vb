Partial Class frmCustomerCallHistory
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(disposing As Boolean)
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomerCallHistory))
        Me.grdCallHistory = New DorleVo.DmsReport()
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
        'grdCallHistory
        '
        Me.grdCallHistory.AllowColumnMove = True
        Me.grdCallHistory.AllowSort = True
        Me.grdCallHistory.AllowUpdate = False
        Me.grdCallHistory.AllowUpdateOnBlur = False
        Me.grdCallHistory.AlternatingRows = False
        Me.grdCallHistory.AutoFilter = True
        Me.grdCallHistory.CaptionHeight = 0
        Me.grdCallHistory.CollapseColor = System.Drawing.Color.Empty
        Me.grdCallHistory.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdCallHistory.DataMember = ""
        Me.grdCallHistory.DataSource = Nothing
        Me.grdCallHistory.DataView = Nothing
        Me.grdCallHistory.DmsDataControl = Nothing
        Me.grdCallHistory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdCallHistory.ExpandColor = System.Drawing.Color.Empty
        Me.grdCallHistory.FetchRowStyles = False
        Me.grdCallHistory.FilterBar = False
        Me.grdCallHistory.GroupBar = False
        Me.grdCallHistory.GroupByCaption = Nothing
        Me.grdCallHistory.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Single
        Me.grdCallHistory.Heading = Nothing
        Me.grdCallHistory.Location = New System.Drawing.Point(0, 0)
        Me.grdCallHistory.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.grdCallHistory.MarqueeStyle = Nothing
        Me.grdCallHistory.MultiSelect = False
        Me.grdCallHistory.Name = "grdCallHistory"
        Me.grdCallHistory.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.grdCallHistory.ScrollTrack = False
        Me.grdCallHistory.ShowSelectedCell = True
        Me.grdCallHistory.Size = New System.Drawing.Size(284, 261)
        Me.grdCallHistory.SourceDataView = Nothing
        Me.grdCallHistory.TabIndex = 2
        Me.grdCallHistory.ToolTipController = Nothing
        Me.grdCallHistory.WrapCellPointer = False
        '
        'frmCustomerCallHistory
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 261)
        Me.Controls.Add(Me.grdCallHistory)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.None
        Me.Name = "frmCustomerCallHistory"
        Me.Text = "frmCustomerCallHistory"
        Me.Controls.SetChildIndex(Me.grdCallHistory, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents grdCallHistory As DorleVo.DmsReport

End Class
