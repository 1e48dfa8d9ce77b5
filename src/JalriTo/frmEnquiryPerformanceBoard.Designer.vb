Imports DorleVo

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEnquiryPerformanceBoard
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

    Friend WithEvents rptDetail As DorleVo.DmsReport
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmEnquiryPerformanceBoard))
        Me.rptDetail = New DorleVo.DmsReport()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 642)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(992, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'rptDetail
        '
        Me.rptDetail.AllowSort = False
        Me.rptDetail.AllowUpdate = False
        Me.rptDetail.AllowUpdateOnBlur = False
        Me.rptDetail.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rptDetail.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.rptDetail.CaptionHeight = 30
        Me.rptDetail.CollapseColor = System.Drawing.Color.Black
        Me.rptDetail.Enabled = False
        Me.rptDetail.ExpandColor = System.Drawing.Color.Black
        Me.rptDetail.FetchRowStyles = True
        Me.rptDetail.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptDetail.GroupByCaption = "Drag a column header here to group by that column"
        Me.rptDetail.Heading = "Report"
        Me.rptDetail.Location = New System.Drawing.Point(8, 48)
        Me.rptDetail.Name = "rptDetail"
        Me.rptDetail.Size = New System.Drawing.Size(976, 240)
        Me.rptDetail.SourceDataView = Nothing
        Me.rptDetail.TabIndex = 1
        Me.rptDetail.Text = "DmsReport1"
        Me.rptDetail.WrapCellPointer = True
        '
        'frmEnquiryPerformanceBoard
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(992, 666)
        Me.Controls.Add(Me.rptDetail)
        Me.Name = "frmEnquiryPerformanceBoard"
        Me.Text = "Performance Board"
        Me.Controls.SetChildIndex(Me.rptDetail, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.ResumeLayout(False)

    End Sub

End Class
