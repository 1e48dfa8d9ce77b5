<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrintJobCardTablet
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrintJobCardTablet))
        Me.pbCar = New System.Windows.Forms.PictureBox()
        Me.rptDentsChips = New DorleVo.DmsReportTablet()
        CType(Me.pbCar, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'pbCar
        '
        Me.pbCar.BackColor = System.Drawing.Color.White
        Me.pbCar.Cursor = System.Windows.Forms.Cursors.Cross
        Me.pbCar.Location = New System.Drawing.Point(3, 76)
        Me.pbCar.Name = "pbCar"
        Me.pbCar.Size = New System.Drawing.Size(430, 388)
        Me.pbCar.TabIndex = 123
        Me.pbCar.TabStop = False
        Me.pbCar.Visible = False
        '
        'rptDentsChips
        '
        Me.rptDentsChips.AllowColumnMove = True
        Me.rptDentsChips.AllowSort = True
        Me.rptDentsChips.AllowUpdate = False
        Me.rptDentsChips.AllowUpdateOnBlur = False
        Me.rptDentsChips.AlternatingRows = False
        Me.rptDentsChips.AutoFilter = True
        Me.rptDentsChips.CaptionHeight = 0
        Me.rptDentsChips.CollapseColor = System.Drawing.Color.Empty
        Me.rptDentsChips.DataMember = ""
        Me.rptDentsChips.DataSource = Nothing
        Me.rptDentsChips.DataView = Nothing
        Me.rptDentsChips.DmsDataControl = Nothing
        Me.rptDentsChips.ExpandColor = System.Drawing.Color.Empty
        Me.rptDentsChips.FetchRowStyles = False
        Me.rptDentsChips.FilterBar = False
        Me.rptDentsChips.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptDentsChips.GroupBar = False
        Me.rptDentsChips.GroupByCaption = Nothing
        Me.rptDentsChips.GroupSummary = DorleVo.DmsReportTablet.GroupFooterMode.Blank
        Me.rptDentsChips.Heading = Nothing
        Me.rptDentsChips.Location = New System.Drawing.Point(442, 76)
        Me.rptDentsChips.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.rptDentsChips.MarqueeStyle = Nothing
        Me.rptDentsChips.MultiSelect = False
        Me.rptDentsChips.Name = "rptDentsChips"
        Me.rptDentsChips.ScrollTrack = False
        Me.rptDentsChips.ShowSelectedCell = True
        Me.rptDentsChips.Size = New System.Drawing.Size(383, 259)
        Me.rptDentsChips.SourceDataView = Nothing
        Me.rptDentsChips.TabIndex = 124
        Me.rptDentsChips.Visible = False
        Me.rptDentsChips.WrapCellPointer = False
        '
        'frmPrintJobCardTablet
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(163, 78)
        Me.Controls.Add(Me.rptDentsChips)
        Me.Controls.Add(Me.pbCar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmPrintJobCardTablet"
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.pbCar, 0)
        Me.Controls.SetChildIndex(Me.rptDentsChips, 0)
        CType(Me.pbCar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents pbCar As PictureBox
    Friend WithEvents rptDentsChips As DorleVo.DmsReportTablet
End Class
