<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLoanCarAllocation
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

    Friend WithEvents rptLoanCars As DorleVo.DmsReport

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLoanCarAllocation))
        Me.rptLoanCars = New DorleVo.DmsReport()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 342)
        Me.StatusBar1.Size = New System.Drawing.Size(672, 24)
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
        'rptLoanCars
        '
        Me.rptLoanCars.AllowColumnMove = True
        Me.rptLoanCars.AllowSort = False
        Me.rptLoanCars.AllowUpdate = False
        Me.rptLoanCars.AllowUpdateOnBlur = False
        Me.rptLoanCars.AlternatingRows = False
        Me.rptLoanCars.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rptLoanCars.AutoFilter = True
        Me.rptLoanCars.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptLoanCars.CaptionHeight = 17
        Me.rptLoanCars.CollapseColor = System.Drawing.Color.Black
        Me.rptLoanCars.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptLoanCars.DataMember = ""
        Me.rptLoanCars.DataSource = Nothing
        Me.rptLoanCars.DataView = Nothing
        Me.rptLoanCars.DmsDataControl = Nothing
        Me.rptLoanCars.ExpandColor = System.Drawing.Color.Black
        Me.rptLoanCars.FetchRowStyles = True
        Me.rptLoanCars.FilterBar = False
        Me.rptLoanCars.GroupBar = False
        Me.rptLoanCars.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptLoanCars.GroupSummary = DorleVo.DmsReport.GroupFooterMode.HorizontalRows
        Me.rptLoanCars.Heading = "Report"
        Me.rptLoanCars.Location = New System.Drawing.Point(0, 40)
        Me.rptLoanCars.MarqueeStyle = Nothing
        Me.rptLoanCars.MultiSelect = False
        Me.rptLoanCars.Name = "rptLoanCars"
        Me.rptLoanCars.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptLoanCars.ScrollTrack = False
        Me.rptLoanCars.ShowSelectedCell = True
        Me.rptLoanCars.Size = New System.Drawing.Size(672, 296)
        Me.rptLoanCars.SourceDataView = Nothing
        Me.rptLoanCars.TabIndex = 1
        Me.rptLoanCars.WrapCellPointer = True
        '
        'frmLoanCarAllocation
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(672, 366)
        Me.Controls.Add(Me.rptLoanCars)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmLoanCarAllocation"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Allocate Loan Car"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.rptLoanCars, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.ResumeLayout(False)

    End Sub

End Class
