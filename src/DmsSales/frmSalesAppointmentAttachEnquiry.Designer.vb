<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesAppointmentAttachEnquiry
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSalesAppointmentAttachEnquiry))
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.rptAllEnquiries = New DorleVo.DmsReport()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(3, 536)
        Me.StatusBar1.Size = New System.Drawing.Size(851, 24)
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
        'rptAllEnquiries
        '
        Me.rptAllEnquiries.AllowColumnMove = True
        Me.rptAllEnquiries.AllowSort = True
        Me.rptAllEnquiries.AllowUpdate = False
        Me.rptAllEnquiries.AllowUpdateOnBlur = False
        Me.rptAllEnquiries.AlternatingRows = False
        Me.rptAllEnquiries.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptAllEnquiries.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptAllEnquiries.Appearance.Options.UseBorderColor = True
        Me.rptAllEnquiries.Appearance.Options.UseFont = True
        Me.rptAllEnquiries.AutoFilter = True
        Me.rptAllEnquiries.CaptionHeight = 0
        Me.rptAllEnquiries.CollapseColor = System.Drawing.Color.Empty
        Me.rptAllEnquiries.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptAllEnquiries.DataMember = ""
        Me.rptAllEnquiries.DataSource = Nothing
        Me.rptAllEnquiries.DataView = Nothing
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = ""
        Me.rptAllEnquiries.DmsDataControl = clsDmsData1
        Me.rptAllEnquiries.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rptAllEnquiries.ExpandColor = System.Drawing.Color.Empty
        Me.rptAllEnquiries.FetchRowStyles = False
        Me.rptAllEnquiries.FilterBar = False
        Me.rptAllEnquiries.GroupBar = False
        Me.rptAllEnquiries.GroupByCaption = Nothing
        Me.rptAllEnquiries.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Count
        Me.rptAllEnquiries.Heading = Nothing
        Me.rptAllEnquiries.Location = New System.Drawing.Point(245, 0)
        Me.rptAllEnquiries.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptAllEnquiries.MarqueeStyle = Nothing
        Me.rptAllEnquiries.MultiSelect = False
        Me.rptAllEnquiries.Name = "rptAllEnquiries"
        Me.rptAllEnquiries.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptAllEnquiries.ScrollTrack = False
        Me.rptAllEnquiries.ShowSelectedCell = True
        Me.rptAllEnquiries.Size = New System.Drawing.Size(611, 560)
        Me.rptAllEnquiries.SourceDataView = Nothing
        Me.rptAllEnquiries.TabIndex = 2
        Me.rptAllEnquiries.ToolTipController = Nothing
        Me.rptAllEnquiries.WrapCellPointer = False
        '
        'frmSalesAppointmentAttachEnquiry
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(856, 560)
        Me.Controls.Add(Me.rptAllEnquiries)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmSalesAppointmentAttachEnquiry"
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.rptAllEnquiries, 0)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rptAllEnquiries As DorleVo.DmsReport
End Class
