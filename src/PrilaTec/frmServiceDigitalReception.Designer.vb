<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmServiceDigitalReception
    Inherits TalvoTia.frmDmsBaseTouch

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim TileItemElement1 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement2 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement3 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Me.lblJobs = New DevExpress.XtraEditors.LabelControl()
        Me.rptReception = New DorleVo.DmsReportTablet()
        Me.TileBar1 = New DevExpress.XtraBars.Navigation.TileBar()
        Me.TileBarGroup2 = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.tileAccept = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarGroup3 = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.tileRelease = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.TileBarGroup4 = New DevExpress.XtraBars.Navigation.TileBarGroup()
        Me.tileClose = New DevExpress.XtraBars.Navigation.TileBarItem()
        Me.SuspendLayout()
        '
        'lblJobs
        '
        Me.lblJobs.Anchor = System.Windows.Forms.AnchorStyles.Top
        Me.lblJobs.Appearance.Font = New System.Drawing.Font("Segoe UI Semilight", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJobs.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.lblJobs.Appearance.Options.UseFont = True
        Me.lblJobs.Appearance.Options.UseForeColor = True
        Me.lblJobs.Appearance.Options.UseTextOptions = True
        Me.lblJobs.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblJobs.Location = New System.Drawing.Point(375, 98)
        Me.lblJobs.Name = "lblJobs"
        Me.lblJobs.Size = New System.Drawing.Size(186, 45)
        Me.lblJobs.TabIndex = 1
        Me.lblJobs.Text = "LabelControl1"
        '
        'rptReception
        '
        Me.rptReception.AllowColumnMove = True
        Me.rptReception.AllowSort = True
        Me.rptReception.AllowUpdate = False
        Me.rptReception.AllowUpdateOnBlur = False
        Me.rptReception.AlternatingRows = False
        Me.rptReception.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptReception.AutoFilter = True
        Me.rptReception.CaptionHeight = 0
        Me.rptReception.CollapseColor = System.Drawing.Color.Empty
        Me.rptReception.DataMember = ""
        Me.rptReception.DataSource = Nothing
        Me.rptReception.DataView = Nothing
        Me.rptReception.DmsDataControl = Nothing
        Me.rptReception.ExpandColor = System.Drawing.Color.Empty
        Me.rptReception.FetchRowStyles = False
        Me.rptReception.FilterBar = False
        Me.rptReception.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptReception.GroupBar = False
        Me.rptReception.GroupByCaption = Nothing
        Me.rptReception.GroupSummary = DorleVo.DmsReportTablet.GroupFooterMode.Never
        Me.rptReception.Heading = Nothing
        Me.rptReception.Location = New System.Drawing.Point(22, 177)
        Me.rptReception.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.rptReception.MarqueeStyle = Nothing
        Me.rptReception.MultiSelect = False
        Me.rptReception.Name = "rptReception"
        Me.rptReception.ScrollTrack = False
        Me.rptReception.ShowSelectedCell = True
        Me.rptReception.Size = New System.Drawing.Size(965, 449)
        Me.rptReception.SourceDataView = Nothing
        Me.rptReception.TabIndex = 0
        Me.rptReception.WrapCellPointer = False
        '
        'TileBar1
        '
        Me.TileBar1.AllowDrag = False
        Me.TileBar1.AppearanceGroupHighlighting.HoveredMaskColor = System.Drawing.Color.Empty
        Me.TileBar1.AppearanceGroupHighlighting.MaskColor = System.Drawing.Color.Empty
        Me.TileBar1.BackColor = System.Drawing.Color.Transparent
        Me.TileBar1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TileBar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TileBar1.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        Me.TileBar1.Groups.Add(Me.TileBarGroup2)
        Me.TileBar1.Groups.Add(Me.TileBarGroup3)
        Me.TileBar1.Groups.Add(Me.TileBarGroup4)
        Me.TileBar1.Location = New System.Drawing.Point(0, 0)
        Me.TileBar1.LookAndFeel.SkinMaskColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TileBar1.LookAndFeel.UseDefaultLookAndFeel = True
        Me.TileBar1.MaxId = 4
        Me.TileBar1.Name = "TileBar1"
        Me.TileBar1.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollButtons
        Me.TileBar1.SelectionColor = System.Drawing.Color.Empty
        Me.TileBar1.Size = New System.Drawing.Size(1008, 99)
        Me.TileBar1.TabIndex = 0
        '
        'TileBarGroup2
        '
        Me.TileBarGroup2.Items.Add(Me.tileAccept)
        Me.TileBarGroup2.Name = "TileBarGroup2"
        '
        'tileAccept
        '
        Me.tileAccept.AppearanceItem.Hovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tileAccept.AppearanceItem.Hovered.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tileAccept.AppearanceItem.Hovered.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tileAccept.AppearanceItem.Hovered.Options.UseBackColor = True
        Me.tileAccept.AppearanceItem.Hovered.Options.UseBorderColor = True
        Me.tileAccept.AppearanceItem.Normal.BackColor = System.Drawing.Color.DodgerBlue
        Me.tileAccept.AppearanceItem.Normal.BackColor2 = System.Drawing.Color.RoyalBlue
        Me.tileAccept.AppearanceItem.Normal.BorderColor = System.Drawing.Color.DodgerBlue
        Me.tileAccept.AppearanceItem.Normal.Options.UseBackColor = True
        Me.tileAccept.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.tileAccept.AppearanceItem.Pressed.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tileAccept.AppearanceItem.Pressed.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tileAccept.AppearanceItem.Pressed.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tileAccept.AppearanceItem.Pressed.Options.UseBackColor = True
        Me.tileAccept.AppearanceItem.Pressed.Options.UseBorderColor = True
        Me.tileAccept.AppearanceItem.Selected.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tileAccept.AppearanceItem.Selected.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tileAccept.AppearanceItem.Selected.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.tileAccept.AppearanceItem.Selected.Options.UseBackColor = True
        Me.tileAccept.AppearanceItem.Selected.Options.UseBorderColor = True
        Me.tileAccept.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement1.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI Semilight", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement1.Appearance.Normal.Options.UseFont = True
        TileItemElement1.Text = "Accept"
        Me.tileAccept.Elements.Add(TileItemElement1)
        Me.tileAccept.Id = 1
        Me.tileAccept.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.tileAccept.Name = "tileAccept"
        '
        'TileBarGroup3
        '
        Me.TileBarGroup3.Items.Add(Me.tileRelease)
        Me.TileBarGroup3.Name = "TileBarGroup3"
        '
        'tileRelease
        '
        Me.tileRelease.AppearanceItem.Normal.BackColor = System.Drawing.Color.Orange
        Me.tileRelease.AppearanceItem.Normal.BackColor2 = System.Drawing.Color.DarkOrange
        Me.tileRelease.AppearanceItem.Normal.BorderColor = System.Drawing.Color.Orange
        Me.tileRelease.AppearanceItem.Normal.Options.UseBackColor = True
        Me.tileRelease.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.tileRelease.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement2.Appearance.Normal.Font = New System.Drawing.Font("Segoe UI Semilight", 17.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TileItemElement2.Appearance.Normal.Options.UseFont = True
        TileItemElement2.Text = "Release"
        Me.tileRelease.Elements.Add(TileItemElement2)
        Me.tileRelease.Id = 2
        Me.tileRelease.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.tileRelease.Name = "tileRelease"
        '
        'TileBarGroup4
        '
        Me.TileBarGroup4.Items.Add(Me.tileClose)
        Me.TileBarGroup4.Name = "TileBarGroup4"
        '
        'tileClose
        '
        Me.tileClose.AppearanceItem.Normal.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tileClose.AppearanceItem.Normal.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tileClose.AppearanceItem.Normal.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.tileClose.AppearanceItem.Normal.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tileClose.AppearanceItem.Normal.ForeColor = System.Drawing.Color.White
        Me.tileClose.AppearanceItem.Normal.Options.UseBackColor = True
        Me.tileClose.AppearanceItem.Normal.Options.UseBorderColor = True
        Me.tileClose.AppearanceItem.Normal.Options.UseFont = True
        Me.tileClose.AppearanceItem.Normal.Options.UseForeColor = True
        Me.tileClose.DropDownOptions.BeakColor = System.Drawing.Color.Empty
        TileItemElement3.Text = "Close"
        Me.tileClose.Elements.Add(TileItemElement3)
        Me.tileClose.Id = 3
        Me.tileClose.ItemSize = DevExpress.XtraBars.Navigation.TileBarItemSize.Wide
        Me.tileClose.Name = "tileClose"
        '
        'frmServiceDigitalReception
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1008, 661)
        Me.Controls.Add(Me.lblJobs)
        Me.Controls.Add(Me.rptReception)
        Me.Controls.Add(Me.TileBar1)
        Me.LookAndFeel.SkinName = "Office 2016 Colorful"
        Me.LookAndFeel.TouchScaleFactor = 1.0!
        Me.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.LookAndFeel.UseDefaultLookAndFeel = True
        Me.Name = "frmServiceDigitalReception"
        Me.ShowIcon = False
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend TileBar1 As DevExpress.XtraBars.Navigation.TileBar
    Friend WithEvents TileBarGroup2 As DevExpress.XtraBars.Navigation.TileBarGroup
    Friend WithEvents tileAccept As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarGroup3 As DevExpress.XtraBars.Navigation.TileBarGroup
    Friend WithEvents tileRelease As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents TileBarGroup4 As DevExpress.XtraBars.Navigation.TileBarGroup
    Friend WithEvents tileClose As DevExpress.XtraBars.Navigation.TileBarItem
    Friend WithEvents rptReception As DorleVo.DmsReportTablet
    Friend WithEvents lblJobs As DevExpress.XtraEditors.LabelControl
End Class
