<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShowLinks
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents rptLinks As DorleVo.DmsReport
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShowLinks))
        Me.rptLinks = New DorleVo.DmsReport
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 334)
        Me.StatusBar1.Size = New System.Drawing.Size(472, 24)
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
        'rptLinks
        '
        Me.rptLinks.AllowColumnMove = True
        Me.rptLinks.AllowSort = True
        Me.rptLinks.AllowUpdate = False
        Me.rptLinks.AllowUpdateOnBlur = False
        Me.rptLinks.AlternatingRows = False
        Me.rptLinks.AutoFilter = True
        Me.rptLinks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptLinks.CaptionHeight = 17
        Me.rptLinks.CollapseColor = System.Drawing.Color.Black
        Me.rptLinks.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptLinks.DataMember = ""
        Me.rptLinks.DataSource = Nothing
        Me.rptLinks.DataView = Nothing
        Me.rptLinks.DmsDataControl = Nothing
        Me.rptLinks.ExpandColor = System.Drawing.Color.Black
        Me.rptLinks.FetchRowStyles = True
        Me.rptLinks.FilterBar = False
        Me.rptLinks.GroupBar = False
        Me.rptLinks.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptLinks.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Entry
        Me.rptLinks.Heading = "Report"
        Me.rptLinks.Location = New System.Drawing.Point(4, 8)
        Me.rptLinks.MarqueeStyle = Nothing
        Me.rptLinks.MultiSelect = False
        Me.rptLinks.Name = "rptLinks"
        Me.rptLinks.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptLinks.ScrollTrack = False
        Me.rptLinks.ShowSelectedCell = True
        Me.rptLinks.Size = New System.Drawing.Size(464, 320)
        Me.rptLinks.SourceDataView = Nothing
        Me.rptLinks.TabIndex = 1
        Me.rptLinks.WrapCellPointer = True
        '
        'frmShowLinks
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(472, 358)
        Me.Controls.Add(Me.rptLinks)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmShowLinks"
        Me.Text = "Links"
        Me.Controls.SetChildIndex(Me.rptLinks, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.ResumeLayout(False)

    End Sub

End Class
