<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOpenEnquiries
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOpenEnquiries))
        Me.rptOpenEnquiries = New DorleVo.DmsReport()
        Me.btnCreateNew = New DorleVo.DmsButton()
        Me.btnClose = New DorleVo.DmsButton()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 253)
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
        'rptOpenEnquiries
        '
        Me.rptOpenEnquiries.AllowColumnMove = True
        Me.rptOpenEnquiries.AllowSort = True
        Me.rptOpenEnquiries.AllowUpdate = False
        Me.rptOpenEnquiries.AllowUpdateOnBlur = False
        Me.rptOpenEnquiries.AlternatingRows = False
        Me.rptOpenEnquiries.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptOpenEnquiries.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptOpenEnquiries.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptOpenEnquiries.Appearance.Options.UseBorderColor = True
        Me.rptOpenEnquiries.Appearance.Options.UseFont = True
        Me.rptOpenEnquiries.AutoFilter = True
        Me.rptOpenEnquiries.CaptionHeight = 0
        Me.rptOpenEnquiries.CollapseColor = System.Drawing.Color.Empty
        Me.rptOpenEnquiries.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptOpenEnquiries.DataMember = ""
        Me.rptOpenEnquiries.DataSource = Nothing
        Me.rptOpenEnquiries.DataView = Nothing
        Me.rptOpenEnquiries.DmsDataControl = Nothing
        Me.rptOpenEnquiries.ExpandColor = System.Drawing.Color.Empty
        Me.rptOpenEnquiries.FetchRowStyles = False
        Me.rptOpenEnquiries.FilterBar = False
        Me.rptOpenEnquiries.GroupBar = False
        Me.rptOpenEnquiries.GroupByCaption = Nothing
        Me.rptOpenEnquiries.GroupSummary = DorleVo.DmsReport.GroupFooterMode.NoSummary
        Me.rptOpenEnquiries.Heading = Nothing
        Me.rptOpenEnquiries.Location = New System.Drawing.Point(13, 15)
        Me.rptOpenEnquiries.MainViewStyle = DorleVo.DmsReport.ViewStyles.Normal
        Me.rptOpenEnquiries.MarqueeStyle = Nothing
        Me.rptOpenEnquiries.MultiSelect = False
        Me.rptOpenEnquiries.Name = "rptOpenEnquiries"
        Me.rptOpenEnquiries.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptOpenEnquiries.ScrollTrack = False
        Me.rptOpenEnquiries.ShowSelectedCell = True
        Me.rptOpenEnquiries.Size = New System.Drawing.Size(582, 211)
        Me.rptOpenEnquiries.SourceDataView = Nothing
        Me.rptOpenEnquiries.TabIndex = 2
        Me.rptOpenEnquiries.ToolTipController = Nothing
        Me.rptOpenEnquiries.WrapCellPointer = False
        '
        'btnCreateNew
        '
        Me.btnCreateNew.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreateNew.Appearance.Options.UseFont = True
        Me.btnCreateNew.DefaultButton = False
        Me.btnCreateNew.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreateNew.Location = New System.Drawing.Point(497, 236)
        Me.btnCreateNew.Name = "btnCreateNew"
        Me.btnCreateNew.Size = New System.Drawing.Size(96, 31)
        Me.btnCreateNew.TabIndex = 12
        Me.btnCreateNew.Text = "Create New"
        Me.btnCreateNew.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.DefaultButton = False
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(381, 236)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(96, 31)
        Me.btnClose.TabIndex = 13
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'frmOpenEnquiries
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(607, 275)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnCreateNew)
        Me.Controls.Add(Me.rptOpenEnquiries)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmOpenEnquiries"
        Me.Text = "Sales Enquiries"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.rptOpenEnquiries, 0)
        Me.Controls.SetChildIndex(Me.btnCreateNew, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rptOpenEnquiries As DorleVo.DmsReport
    Friend WithEvents btnCreateNew As DorleVo.DmsButton
    Friend WithEvents btnClose As DorleVo.DmsButton
End Class
