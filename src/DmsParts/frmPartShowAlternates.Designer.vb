Partial Class frmPartShowAlternates
Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents rptAlternates As DorleVo.DmsReport
    Friend WithEvents btnClose As DorleVo.DmsButton
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPartShowAlternates))
        Me.rptAlternates = New DorleVo.DmsReport
        Me.btnClose = New DorleVo.DmsButton
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 242)
        Me.StatusBar1.Size = New System.Drawing.Size(480, 24)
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
        'rptAlternates
        '
        Me.rptAlternates.AllowColumnMove = True
        Me.rptAlternates.AllowSort = True
        Me.rptAlternates.AllowUpdate = False
        Me.rptAlternates.AllowUpdateOnBlur = False
        Me.rptAlternates.AlternatingRows = False
        Me.rptAlternates.AutoFilter = True
        Me.rptAlternates.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptAlternates.CaptionHeight = 17
        Me.rptAlternates.CollapseColor = System.Drawing.Color.Black
        Me.rptAlternates.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptAlternates.DataMember = ""
        Me.rptAlternates.DataSource = Nothing
        Me.rptAlternates.DataView = Nothing
        Me.rptAlternates.DmsDataControl = Nothing
        Me.rptAlternates.ExpandColor = System.Drawing.Color.Black
        Me.rptAlternates.FetchRowStyles = True
        Me.rptAlternates.FilterBar = False
        Me.rptAlternates.GroupBar = False
        Me.rptAlternates.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptAlternates.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Both
        Me.rptAlternates.Heading = "Report"
        Me.rptAlternates.Location = New System.Drawing.Point(0, 0)
        Me.rptAlternates.MarqueeStyle = Nothing
        Me.rptAlternates.MultiSelect = False
        Me.rptAlternates.Name = "rptAlternates"
        Me.rptAlternates.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptAlternates.ScrollTrack = False
        Me.rptAlternates.ShowSelectedCell = True
        Me.rptAlternates.Size = New System.Drawing.Size(480, 208)
        Me.rptAlternates.SourceDataView = Nothing
        Me.rptAlternates.TabIndex = 1
        Me.rptAlternates.WrapCellPointer = True
        '
        'btnClose
        '
        Me.btnClose.DefaultButton = False
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(400, 216)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'frmPartShowAlternates
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(480, 266)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.rptAlternates)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmPartShowAlternates"
        Me.Text = "Alternative Parts"
        Me.Controls.SetChildIndex(Me.rptAlternates, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.ResumeLayout(False)

    End Sub
End Class
