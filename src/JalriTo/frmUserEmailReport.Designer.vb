<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUserEmailReport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUserEmailReport))
        Dim DmsDataControl6 As DorleVo.clsDmsData = New DorleVo.clsDmsData
        Dim DmsDataControl8 As DorleVo.clsDmsData = New DorleVo.clsDmsData
        Me.emailcamprep = New DorleVo.DmsReport
        Me.GroupControl1 = New DorleVo.DmsGroupControl
        Me.GroupControl2 = New DorleVo.DmsGroupControl
        Me.UserEmailReport = New DorleVo.DmsReport
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Size = New System.Drawing.Size(937, 24)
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
        'emailcamprep
        '
        Me.emailcamprep.AllowColumnMove = True
        Me.emailcamprep.AllowSort = True
        Me.emailcamprep.AllowUpdate = False
        Me.emailcamprep.AllowUpdateOnBlur = False
        Me.emailcamprep.AlternatingRows = False
        Me.emailcamprep.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.emailcamprep.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.emailcamprep.Appearance.Options.UseFont = True
        Me.emailcamprep.AutoFilter = True
        Me.emailcamprep.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.emailcamprep.CaptionHeight = 0
        Me.emailcamprep.CollapseColor = System.Drawing.Color.Empty
        Me.emailcamprep.Cursor = System.Windows.Forms.Cursors.Default
        Me.emailcamprep.DataMember = ""
        Me.emailcamprep.DataSource = Nothing
        Me.emailcamprep.DataView = Nothing
        DmsDataControl6.NoEvents = False
        DmsDataControl6.OperatingSilent = False
        DmsDataControl6.SessionId = ""
        Me.emailcamprep.DmsDataControl = DmsDataControl6
        Me.emailcamprep.ExpandColor = System.Drawing.Color.Empty
        Me.emailcamprep.FetchRowStyles = False
        Me.emailcamprep.FilterBar = False
        Me.emailcamprep.GroupBar = False
        Me.emailcamprep.GroupByCaption = Nothing
        Me.emailcamprep.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Values
        Me.emailcamprep.Heading = Nothing
        Me.emailcamprep.Location = New System.Drawing.Point(5, 29)
        Me.emailcamprep.MainViewStyle = DorleVo.DmsReport.ViewStyles.None
        Me.emailcamprep.MarqueeStyle = Nothing
        Me.emailcamprep.MultiSelect = False
        Me.emailcamprep.Name = "emailcamprep"
        Me.emailcamprep.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.emailcamprep.ScrollTrack = False
        Me.emailcamprep.ShowSelectedCell = True
        Me.emailcamprep.Size = New System.Drawing.Size(907, 161)
        Me.emailcamprep.SourceDataView = Nothing
        Me.emailcamprep.TabIndex = 5
        Me.emailcamprep.ToolTipController = Nothing
        Me.emailcamprep.WrapCellPointer = False
        '
        'GroupControl1
        '
        Me.GroupControl1.AllowBorderColorBlending = True
        Me.GroupControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.Appearance.BackColor = System.Drawing.Color.White
        Me.GroupControl1.Appearance.BackColor2 = System.Drawing.Color.White
        Me.GroupControl1.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.GroupControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.Appearance.ForeColor = System.Drawing.Color.Transparent
        Me.GroupControl1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
        Me.GroupControl1.Appearance.Options.UseBackColor = True
        Me.GroupControl1.Appearance.Options.UseBorderColor = True
        Me.GroupControl1.Appearance.Options.UseFont = True
        Me.GroupControl1.Appearance.Options.UseForeColor = True
        Me.GroupControl1.AppearanceCaption.BackColor = System.Drawing.Color.Transparent
        Me.GroupControl1.AppearanceCaption.BackColor2 = System.Drawing.Color.Transparent
        Me.GroupControl1.AppearanceCaption.BorderColor = System.Drawing.Color.White
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl1.AppearanceCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GroupControl1.AppearanceCaption.Options.UseBackColor = True
        Me.GroupControl1.AppearanceCaption.Options.UseBorderColor = True
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.GroupControl1.CaptionLocation = CType(3, DevExpress.Utils.Locations)
        Me.GroupControl1.Controls.Add(Me.emailcamprep)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 374)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(918, 196)
        Me.GroupControl1.TabIndex = 6
        '
        'GroupControl2
        '
        Me.GroupControl2.AllowBorderColorBlending = True
        Me.GroupControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.GroupControl2.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.GroupControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.Appearance.Options.UseBackColor = True
        Me.GroupControl2.Appearance.Options.UseBorderColor = True
        Me.GroupControl2.Appearance.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.BackColor = System.Drawing.Color.White
        Me.GroupControl2.AppearanceCaption.BackColor2 = System.Drawing.Color.White
        Me.GroupControl2.AppearanceCaption.BorderColor = System.Drawing.Color.White
        Me.GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl2.AppearanceCaption.ForeColor = System.Drawing.Color.Black
        Me.GroupControl2.AppearanceCaption.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.GroupControl2.AppearanceCaption.Options.UseBackColor = True
        Me.GroupControl2.AppearanceCaption.Options.UseBorderColor = True
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseForeColor = True
        Me.GroupControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl2.Controls.Add(Me.UserEmailReport)
        Me.GroupControl2.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(918, 342)
        Me.GroupControl2.TabIndex = 7
        '
        'UserEmailReport
        '
        Me.UserEmailReport.AllowColumnMove = True
        Me.UserEmailReport.AllowSort = True
        Me.UserEmailReport.AllowUpdate = False
        Me.UserEmailReport.AllowUpdateOnBlur = False
        Me.UserEmailReport.AlternatingRows = False
        Me.UserEmailReport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.UserEmailReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserEmailReport.Appearance.Options.UseFont = True
        Me.UserEmailReport.AutoFilter = True
        Me.UserEmailReport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UserEmailReport.CaptionHeight = 0
        Me.UserEmailReport.CollapseColor = System.Drawing.Color.Empty
        Me.UserEmailReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.UserEmailReport.DataMember = ""
        Me.UserEmailReport.DataSource = Nothing
        Me.UserEmailReport.DataView = Nothing
        DmsDataControl8.NoEvents = False
        DmsDataControl8.OperatingSilent = False
        DmsDataControl8.SessionId = ""
        Me.UserEmailReport.DmsDataControl = DmsDataControl8
        Me.UserEmailReport.ExpandColor = System.Drawing.Color.Empty
        Me.UserEmailReport.FetchRowStyles = False
        Me.UserEmailReport.FilterBar = False
        Me.UserEmailReport.GroupBar = False
        Me.UserEmailReport.GroupByCaption = Nothing
        Me.UserEmailReport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Values
        Me.UserEmailReport.Heading = Nothing
        Me.UserEmailReport.Location = New System.Drawing.Point(4, 31)
        Me.UserEmailReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.None
        Me.UserEmailReport.MarqueeStyle = Nothing
        Me.UserEmailReport.MultiSelect = False
        Me.UserEmailReport.Name = "UserEmailReport"
        Me.UserEmailReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.UserEmailReport.ScrollTrack = False
        Me.UserEmailReport.ShowSelectedCell = True
        Me.UserEmailReport.Size = New System.Drawing.Size(909, 302)
        Me.UserEmailReport.SourceDataView = Nothing
        Me.UserEmailReport.TabIndex = 4
        Me.UserEmailReport.ToolTipController = Nothing
        Me.UserEmailReport.WrapCellPointer = False
        '
        'frmUserEmailReport
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(942, 600)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmUserEmailReport"
        Me.Text = "User Report"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.GroupControl1, 0)
        Me.Controls.SetChildIndex(Me.GroupControl2, 0)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents emailcamprep As DorleVo.DmsReport
    Friend WithEvents GroupControl1 As DorleVo.DmsGroupControl
    Friend WithEvents GroupControl2 As DorleVo.DmsGroupControl
    Friend WithEvents UserEmailReport As DorleVo.DmsReport
End Class
