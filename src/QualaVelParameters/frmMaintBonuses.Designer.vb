<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMaintBonuses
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

    Friend WithEvents rptBonus As DorleVo.DmsReport
    Friend WithEvents btnAdd As DorleVo.DmsButton
    Friend WithEvents btnClose As DorleVo.DmsButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMaintBonuses))
    Me.rptBonus = New DorleVo.DmsReport()
    Me.btnAdd = New DorleVo.DmsButton()
    Me.btnClose = New DorleVo.DmsButton()
    Me.SuspendLayout()
    '
    'StatusBar1
    '
    Me.StatusBar1.Location = New System.Drawing.Point(24, 462)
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
    'rptBonus
    '
    Me.rptBonus.AllowColumnMove = True
    Me.rptBonus.AllowSort = False
    Me.rptBonus.AllowUpdate = False
    Me.rptBonus.AllowUpdateOnBlur = False
    Me.rptBonus.AlternatingRows = False
    Me.rptBonus.AutoFilter = True
    Me.rptBonus.CaptionHeight = 17
    Me.rptBonus.CollapseColor = System.Drawing.Color.Black
    Me.rptBonus.Cursor = System.Windows.Forms.Cursors.Default
    Me.rptBonus.DataMember = ""
    Me.rptBonus.DataSource = Nothing
    Me.rptBonus.DataView = Nothing
    Me.rptBonus.DmsDataControl = Nothing
    Me.rptBonus.ExpandColor = System.Drawing.Color.Black
    Me.rptBonus.FetchRowStyles = True
    Me.rptBonus.FilterBar = False
    Me.rptBonus.GroupBar = False
    Me.rptBonus.GroupByCaption = "Drag a column header here to group by that column"
    Me.rptBonus.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Bottom
    Me.rptBonus.Heading = "Report"
    Me.rptBonus.Location = New System.Drawing.Point(9, 9)
    Me.rptBonus.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
    Me.rptBonus.MarqueeStyle = Nothing
    Me.rptBonus.MultiSelect = False
    Me.rptBonus.Name = "rptBonus"
    Me.rptBonus.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
    Me.rptBonus.ScrollTrack = False
    Me.rptBonus.ShowSelectedCell = True
    Me.rptBonus.Size = New System.Drawing.Size(415, 440)
    Me.rptBonus.SourceDataView = Nothing
    Me.rptBonus.TabIndex = 1
    Me.rptBonus.ToolTipController = Nothing
    Me.rptBonus.WrapCellPointer = True
    '
    'btnAdd
    '
    Me.btnAdd.DefaultButton = False
    Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnAdd.Location = New System.Drawing.Point(445, 426)
    Me.btnAdd.Name = "btnAdd"
    Me.btnAdd.Size = New System.Drawing.Size(75, 23)
    Me.btnAdd.TabIndex = 2
    Me.btnAdd.Text = "Add"
    Me.btnAdd.UseVisualStyleBackColor = False
    '
    'btnClose
    '
    Me.btnClose.DefaultButton = True
    Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.btnClose.Location = New System.Drawing.Point(533, 426)
    Me.btnClose.Name = "btnClose"
    Me.btnClose.Size = New System.Drawing.Size(75, 23)
    Me.btnClose.TabIndex = 3
    Me.btnClose.Text = "Close"
    Me.btnClose.UseVisualStyleBackColor = False
    '
    'frmMaintBonuses
    '
    Me.AcceptButton = Me.btnClose
    Me.Appearance.Options.UseFont = True
    Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
    Me.ClientSize = New System.Drawing.Size(629, 457)
    Me.Controls.Add(Me.btnClose)
    Me.Controls.Add(Me.btnAdd)
    Me.Controls.Add(Me.rptBonus)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.Name = "frmMaintBonuses"
    Me.Text = "Bonuses"
    Me.Controls.SetChildIndex(Me.rptBonus, 0)
    Me.Controls.SetChildIndex(Me.btnAdd, 0)
    Me.Controls.SetChildIndex(Me.StatusBar1, 0)
    Me.Controls.SetChildIndex(Me.btnClose, 0)
    Me.ResumeLayout(False)

  End Sub

End Class
