<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEnquiryFinanceSelectProposal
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEnquiryFinanceSelectProposal))
        Dim DmsDataControl1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCreate = New DevExpress.XtraEditors.SimpleButton()
        Me.rptSelectProposal = New DorleVo.DmsReport()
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
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(297, 150)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        '
        'btnCreate
        '
        Me.btnCreate.Location = New System.Drawing.Point(384, 150)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(75, 23)
        Me.btnCreate.TabIndex = 6
        Me.btnCreate.Text = "Create New"
        '
        'rptSelectProposal
        '
        Me.rptSelectProposal.AllowColumnMove = True
        Me.rptSelectProposal.AllowSort = True
        Me.rptSelectProposal.AllowUpdate = False
        Me.rptSelectProposal.AllowUpdateOnBlur = False
        Me.rptSelectProposal.AlternatingRows = False
        Me.rptSelectProposal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptSelectProposal.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptSelectProposal.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptSelectProposal.Appearance.Options.UseBorderColor = True
        Me.rptSelectProposal.Appearance.Options.UseFont = True
        Me.rptSelectProposal.AutoFilter = True
        Me.rptSelectProposal.CaptionHeight = 0
        Me.rptSelectProposal.CollapseColor = System.Drawing.Color.Empty
        Me.rptSelectProposal.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptSelectProposal.DataMember = ""
        Me.rptSelectProposal.DataSource = Nothing
        Me.rptSelectProposal.DataView = Nothing
        DmsDataControl1.NoEvents = False
        DmsDataControl1.OperatingSilent = False
        DmsDataControl1.SessionId = ""
        Me.rptSelectProposal.DmsDataControl = DmsDataControl1
        Me.rptSelectProposal.ExpandColor = System.Drawing.Color.Empty
        Me.rptSelectProposal.FetchRowStyles = False
        Me.rptSelectProposal.FilterBar = False
        Me.rptSelectProposal.GroupBar = False
        Me.rptSelectProposal.GroupByCaption = Nothing
        Me.rptSelectProposal.GroupSummary = DorleVo.DmsReport.GroupFooterMode.SubTotalsRow
        Me.rptSelectProposal.Heading = Nothing
        Me.rptSelectProposal.Location = New System.Drawing.Point(9, 9)
        Me.rptSelectProposal.MainViewStyle = DorleVo.DmsReport.ViewStyles.Default
        Me.rptSelectProposal.MarqueeStyle = Nothing
        Me.rptSelectProposal.MultiSelect = False
        Me.rptSelectProposal.Name = "rptSelectProposal"
        Me.rptSelectProposal.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptSelectProposal.ScrollTrack = False
        Me.rptSelectProposal.ShowSelectedCell = True
        Me.rptSelectProposal.Size = New System.Drawing.Size(450, 131)
        Me.rptSelectProposal.SourceDataView = Nothing
        Me.rptSelectProposal.TabIndex = 5
        Me.rptSelectProposal.ToolTipController = Nothing
        Me.rptSelectProposal.WrapCellPointer = False
        '
        'frmEnquiryFinanceSelectProposal
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(468, 180)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.rptSelectProposal)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmEnquiryFinanceSelectProposal"
        Me.Text = "Select Previous Proposal"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.rptSelectProposal, 0)
        Me.Controls.SetChildIndex(Me.btnCreate, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCreate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents rptSelectProposal As DorleVo.DmsReport
End Class
