<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChooseSalesGroup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmChooseSalesGroup))
        Me.rptGroups = New DorleVo.DmsReport()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.rptMembers = New DorleVo.DmsReport()
        Me.btnAssigneGroup = New DorleVo.DmsButton()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 225)
        Me.StatusBar1.Size = New System.Drawing.Size(0, 0)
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
        'rptGroups
        '
        Me.rptGroups.AllowColumnMove = True
        Me.rptGroups.AllowSort = False
        Me.rptGroups.AllowUpdate = False
        Me.rptGroups.AllowUpdateOnBlur = False
        Me.rptGroups.AlternatingRows = False
        Me.rptGroups.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptGroups.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptGroups.Appearance.Options.UseBorderColor = True
        Me.rptGroups.Appearance.Options.UseFont = True
        Me.rptGroups.AutoFilter = True
        Me.rptGroups.CaptionHeight = 0
        Me.rptGroups.CollapseColor = System.Drawing.Color.Empty
        Me.rptGroups.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptGroups.DataMember = ""
        Me.rptGroups.DataSource = Nothing
        Me.rptGroups.DataView = Nothing
        Me.rptGroups.DmsDataControl = Nothing
        Me.rptGroups.ExpandColor = System.Drawing.Color.Empty
        Me.rptGroups.FetchRowStyles = False
        Me.rptGroups.FilterBar = False
        Me.rptGroups.GroupBar = False
        Me.rptGroups.GroupByCaption = Nothing
        Me.rptGroups.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Unknown
        Me.rptGroups.Heading = Nothing
        Me.rptGroups.Location = New System.Drawing.Point(18, 35)
        Me.rptGroups.MainViewStyle = DorleVo.DmsReport.ViewStyles.Table
        Me.rptGroups.MarqueeStyle = Nothing
        Me.rptGroups.MultiSelect = False
        Me.rptGroups.Name = "rptGroups"
        Me.rptGroups.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptGroups.ScrollTrack = False
        Me.rptGroups.ShowSelectedCell = True
        Me.rptGroups.Size = New System.Drawing.Size(193, 200)
        Me.rptGroups.SourceDataView = Nothing
        Me.rptGroups.TabIndex = 2
        Me.rptGroups.ToolTipController = Nothing
        Me.rptGroups.WrapCellPointer = False
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(99, 12)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(34, 13)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "Groups"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(305, 12)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "Members"
        '
        'rptMembers
        '
        Me.rptMembers.AllowColumnMove = True
        Me.rptMembers.AllowSort = True
        Me.rptMembers.AllowUpdate = False
        Me.rptMembers.AllowUpdateOnBlur = False
        Me.rptMembers.AlternatingRows = False
        Me.rptMembers.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptMembers.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptMembers.Appearance.Options.UseBorderColor = True
        Me.rptMembers.Appearance.Options.UseFont = True
        Me.rptMembers.AutoFilter = True
        Me.rptMembers.CaptionHeight = 0
        Me.rptMembers.CollapseColor = System.Drawing.Color.Empty
        Me.rptMembers.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptMembers.DataMember = ""
        Me.rptMembers.DataSource = Nothing
        Me.rptMembers.DataView = Nothing
        Me.rptMembers.DmsDataControl = Nothing
        Me.rptMembers.ExpandColor = System.Drawing.Color.Empty
        Me.rptMembers.FetchRowStyles = False
        Me.rptMembers.FilterBar = False
        Me.rptMembers.GroupBar = False
        Me.rptMembers.GroupByCaption = Nothing
        Me.rptMembers.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Unknown
        Me.rptMembers.Heading = Nothing
        Me.rptMembers.Location = New System.Drawing.Point(229, 35)
        Me.rptMembers.MainViewStyle = DorleVo.DmsReport.ViewStyles.Table
        Me.rptMembers.MarqueeStyle = Nothing
        Me.rptMembers.MultiSelect = False
        Me.rptMembers.Name = "rptMembers"
        Me.rptMembers.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptMembers.ScrollTrack = False
        Me.rptMembers.ShowSelectedCell = True
        Me.rptMembers.Size = New System.Drawing.Size(193, 155)
        Me.rptMembers.SourceDataView = Nothing
        Me.rptMembers.TabIndex = 5
        Me.rptMembers.ToolTipController = Nothing
        Me.rptMembers.WrapCellPointer = False
        '
        'btnAssigneGroup
        '
        Me.btnAssigneGroup.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAssigneGroup.Appearance.Options.UseFont = True
        Me.btnAssigneGroup.Appearance.Options.UseForeColor = True
        Me.btnAssigneGroup.DefaultButton = False
        Me.btnAssigneGroup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAssigneGroup.Location = New System.Drawing.Point(229, 203)
        Me.btnAssigneGroup.Name = "btnAssigneGroup"
        Me.btnAssigneGroup.Size = New System.Drawing.Size(193, 24)
        Me.btnAssigneGroup.TabIndex = 7
        Me.btnAssigneGroup.Text = "Assign to this Group"
        Me.btnAssigneGroup.UseVisualStyleBackColor = False
        Me.btnAssigneGroup.Visible = False
        '
        'frmChooseSalesGroup
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(439, 247)
        Me.Controls.Add(Me.btnAssigneGroup)
        Me.Controls.Add(Me.rptMembers)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.rptGroups)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmChooseSalesGroup"
        Me.Text = "Choose Sales Group"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.rptGroups, 0)
        Me.Controls.SetChildIndex(Me.LabelControl1, 0)
        Me.Controls.SetChildIndex(Me.LabelControl2, 0)
        Me.Controls.SetChildIndex(Me.rptMembers, 0)
        Me.Controls.SetChildIndex(Me.btnAssigneGroup, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rptGroups As DorleVo.DmsReport
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents rptMembers As DorleVo.DmsReport
    Friend WithEvents btnAssigneGroup As DorleVo.DmsButton
End Class
