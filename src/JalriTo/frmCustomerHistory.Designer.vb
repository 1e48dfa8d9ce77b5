<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomerHistory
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
    Friend WithEvents grdHistory As DorleVo.DmsReport
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomerHistory))
        Dim DmsDataControl1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.grdHistory = New DorleVo.DmsReport()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 843)
        Me.StatusBar1.Size = New System.Drawing.Size(944, 0)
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
        'grdHistory
        '
        Me.grdHistory.AllowColumnMove = True
        Me.grdHistory.AllowSort = True
        Me.grdHistory.AllowUpdate = False
        Me.grdHistory.AllowUpdateOnBlur = False
        Me.grdHistory.AlternatingRows = False
        Me.grdHistory.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdHistory.AutoFilter = True
        Me.grdHistory.CaptionHeight = 0
        Me.grdHistory.CollapseColor = System.Drawing.Color.Empty
        Me.grdHistory.Cursor = System.Windows.Forms.Cursors.Default
        Me.grdHistory.DataMember = ""
        Me.grdHistory.DataSource = Nothing
        Me.grdHistory.DataView = Nothing
        DmsDataControl1.NoEvents = False
        DmsDataControl1.OperatingSilent = False
        DmsDataControl1.SessionId = Nothing
        Me.grdHistory.DmsDataControl = DmsDataControl1
        Me.grdHistory.ExpandColor = System.Drawing.Color.Empty
        Me.grdHistory.FetchRowStyles = False
        Me.grdHistory.FilterBar = False
        Me.grdHistory.GroupBar = False
        Me.grdHistory.GroupByCaption = Nothing
        Me.grdHistory.GroupSummary = DorleVo.DmsReport.GroupFooterMode.SelectiveTotals
        Me.grdHistory.Heading = Nothing
        Me.grdHistory.Location = New System.Drawing.Point(9, 9)
        Me.grdHistory.MainViewStyle = DorleVo.DmsReport.ViewStyles.ShowGrid
        Me.grdHistory.MarqueeStyle = Nothing
        Me.grdHistory.MultiSelect = False
        Me.grdHistory.Name = "grdHistory"
        Me.grdHistory.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.grdHistory.ScrollTrack = False
        Me.grdHistory.ShowSelectedCell = True
        Me.grdHistory.Size = New System.Drawing.Size(1332, 695)
        Me.grdHistory.SourceDataView = Nothing
        Me.grdHistory.TabIndex = 1
        Me.grdHistory.ToolTipController = Nothing
        Me.grdHistory.WrapCellPointer = False
        '
        'frmCustomerHistory
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 709)
        Me.ControlBox = False
        Me.Controls.Add(Me.grdHistory)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCustomerHistory"
        Me.Text = "History"
        Me.Controls.SetChildIndex(Me.grdHistory, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.ResumeLayout(False)

    End Sub
End Class
