<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomerSelectFollowUpType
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomerSelectFollowUpType))
        Me.rptSelectFollowUpType = New DorleVo.DmsReport()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 188)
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
        'rptSelectFollowUpType
        '
        Me.rptSelectFollowUpType.AllowColumnMove = True
        Me.rptSelectFollowUpType.AllowSort = True
        Me.rptSelectFollowUpType.AllowUpdate = False
        Me.rptSelectFollowUpType.AllowUpdateOnBlur = False
        Me.rptSelectFollowUpType.AlternatingRows = False
        Me.rptSelectFollowUpType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rptSelectFollowUpType.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptSelectFollowUpType.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptSelectFollowUpType.Appearance.Options.UseBorderColor = True
        Me.rptSelectFollowUpType.Appearance.Options.UseFont = True
        Me.rptSelectFollowUpType.AutoFilter = True
        Me.rptSelectFollowUpType.CaptionHeight = 0
        Me.rptSelectFollowUpType.CollapseColor = System.Drawing.Color.Empty
        Me.rptSelectFollowUpType.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptSelectFollowUpType.DataMember = ""
        Me.rptSelectFollowUpType.DataSource = Nothing
        Me.rptSelectFollowUpType.DataView = Nothing
        Me.rptSelectFollowUpType.DmsDataControl = Nothing
        Me.rptSelectFollowUpType.ExpandColor = System.Drawing.Color.Empty
        Me.rptSelectFollowUpType.FetchRowStyles = False
        Me.rptSelectFollowUpType.FilterBar = False
        Me.rptSelectFollowUpType.GroupBar = False
        Me.rptSelectFollowUpType.GroupByCaption = Nothing
        Me.rptSelectFollowUpType.GroupSummary = DorleVo.DmsReport.GroupFooterMode.one
        Me.rptSelectFollowUpType.Heading = Nothing
        Me.rptSelectFollowUpType.Location = New System.Drawing.Point(13, 12)
        Me.rptSelectFollowUpType.MainViewStyle = DorleVo.DmsReport.ViewStyles.BandedGridView
        Me.rptSelectFollowUpType.MarqueeStyle = Nothing
        Me.rptSelectFollowUpType.MultiSelect = False
        Me.rptSelectFollowUpType.Name = "rptSelectFollowUpType"
        Me.rptSelectFollowUpType.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptSelectFollowUpType.ScrollTrack = False
        Me.rptSelectFollowUpType.ShowSelectedCell = True
        Me.rptSelectFollowUpType.Size = New System.Drawing.Size(425, 150)
        Me.rptSelectFollowUpType.SourceDataView = Nothing
        Me.rptSelectFollowUpType.TabIndex = 2
        Me.rptSelectFollowUpType.ToolTipController = Nothing
        Me.rptSelectFollowUpType.WrapCellPointer = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(362, 177)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 21)
        Me.btnCancel.TabIndex = 30
        Me.btnCancel.Text = "C&ancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'frmCustomerSelectFollowUpType
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(450, 210)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.rptSelectFollowUpType)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmCustomerSelectFollowUpType"
        Me.Text = "Select Follow Up Type"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.rptSelectFollowUpType, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rptSelectFollowUpType As DorleVo.DmsReport
    Friend WithEvents btnCancel As DorleVo.DmsButton
End Class
