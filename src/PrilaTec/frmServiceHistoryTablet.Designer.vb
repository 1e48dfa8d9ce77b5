<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmServiceHistoryTablet
    Inherits TalvoTia.frmDmsBaseTouch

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
        Me.rptSerivceHistory = New DorleVo.DmsReportTablet()
        Me.lblText = New DevExpress.XtraEditors.LabelControl()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'rptSerivceHistory
        '
        Me.rptSerivceHistory.AllowColumnMove = True
        Me.rptSerivceHistory.AllowSort = True
        Me.rptSerivceHistory.AllowUpdate = False
        Me.rptSerivceHistory.AllowUpdateOnBlur = False
        Me.rptSerivceHistory.AlternatingRows = False
        Me.rptSerivceHistory.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rptSerivceHistory.AutoFilter = True
        Me.rptSerivceHistory.BackColor = System.Drawing.Color.Transparent
        Me.rptSerivceHistory.CaptionHeight = 0
        Me.rptSerivceHistory.CollapseColor = System.Drawing.Color.Empty
        Me.rptSerivceHistory.DataMember = ""
        Me.rptSerivceHistory.DataSource = Nothing
        Me.rptSerivceHistory.DataView = Nothing
        Me.rptSerivceHistory.DmsDataControl = Nothing
        Me.rptSerivceHistory.ExpandColor = System.Drawing.Color.Empty
        Me.rptSerivceHistory.FetchRowStyles = False
        Me.rptSerivceHistory.FilterBar = False
        Me.rptSerivceHistory.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptSerivceHistory.GroupBar = False
        Me.rptSerivceHistory.GroupByCaption = Nothing
        Me.rptSerivceHistory.GroupSummary = DorleVo.DmsReportTablet.GroupFooterMode.GroupSummaryOn
        Me.rptSerivceHistory.Heading = Nothing
        Me.rptSerivceHistory.Location = New System.Drawing.Point(30, 122)
        Me.rptSerivceHistory.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.rptSerivceHistory.MarqueeStyle = Nothing
        Me.rptSerivceHistory.MultiSelect = False
        Me.rptSerivceHistory.Name = "rptSerivceHistory"
        Me.rptSerivceHistory.ScrollTrack = False
        Me.rptSerivceHistory.ShowSelectedCell = True
        Me.rptSerivceHistory.Size = New System.Drawing.Size(945, 514)
        Me.rptSerivceHistory.SourceDataView = Nothing
        Me.rptSerivceHistory.TabIndex = 0
        Me.rptSerivceHistory.WrapCellPointer = False
        '
        'lblText
        '
        Me.lblText.Appearance.Font = New System.Drawing.Font("Segoe UI Semilight", 24.0!)
        Me.lblText.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.lblText.Appearance.Options.UseFont = True
        Me.lblText.Location = New System.Drawing.Point(30, 31)
        Me.lblText.Name = "lblText"
        Me.lblText.Size = New System.Drawing.Size(200, 45)
        Me.lblText.TabIndex = 1
        Me.lblText.Text = "Service History"
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.ImageOptions.Location = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnClose.Location = New System.Drawing.Point(889, 42)
        Me.btnClose.LookAndFeel.SkinMaskColor = System.Drawing.Color.DarkSalmon
        Me.btnClose.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(86, 38)
        Me.btnClose.TabIndex = 132
        Me.btnClose.Text = "CLOSE"
        '
        'frmServiceHistoryTablet
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.lblText)
        Me.Controls.Add(Me.rptSerivceHistory)
        Me.LookAndFeel.SkinName = "Office 2016 Colorful"
        Me.LookAndFeel.TouchScaleFactor = 1!
        Me.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.LookAndFeel.UseDefaultLookAndFeel = True
        Me.Name = "frmServiceHistoryTablet"
        Me.ShowIcon = False
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents rptSerivceHistory As DorleVo.DmsReportTablet
    Friend WithEvents lblText As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
End Class
