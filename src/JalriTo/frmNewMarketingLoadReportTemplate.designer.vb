<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewMarketingLoadReportTemplate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewMarketingLoadReportTemplate))
        Me.rptLoadReportTemplate = New DorleVo.DmsReport()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.btnOk = New DorleVo.DmsButton()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(3, 223)
        Me.StatusBar1.Size = New System.Drawing.Size(283, 24)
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
        'rptLoadReportTemplate
        '
        Me.rptLoadReportTemplate.AllowColumnMove = True
        Me.rptLoadReportTemplate.AllowSort = True
        Me.rptLoadReportTemplate.AllowUpdate = False
        Me.rptLoadReportTemplate.AllowUpdateOnBlur = False
        Me.rptLoadReportTemplate.AlternatingRows = False
        Me.rptLoadReportTemplate.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptLoadReportTemplate.Appearance.Options.UseFont = True
        Me.rptLoadReportTemplate.AutoFilter = True
        Me.rptLoadReportTemplate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rptLoadReportTemplate.CaptionHeight = 0
        Me.rptLoadReportTemplate.CollapseColor = System.Drawing.Color.Empty
        Me.rptLoadReportTemplate.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptLoadReportTemplate.DataMember = ""
        Me.rptLoadReportTemplate.DataSource = Nothing
        Me.rptLoadReportTemplate.DataView = Nothing
        Me.rptLoadReportTemplate.DmsDataControl = Nothing
        Me.rptLoadReportTemplate.ExpandColor = System.Drawing.Color.Empty
        Me.rptLoadReportTemplate.FetchRowStyles = False
        Me.rptLoadReportTemplate.FilterBar = False
        Me.rptLoadReportTemplate.GroupBar = False
        Me.rptLoadReportTemplate.GroupByCaption = Nothing
        Me.rptLoadReportTemplate.GroupSummary = DorleVo.DmsReport.GroupFooterMode.EveryGroup
        Me.rptLoadReportTemplate.Heading = Nothing
        Me.rptLoadReportTemplate.Location = New System.Drawing.Point(6, 5)
        Me.rptLoadReportTemplate.MarqueeStyle = Nothing
        Me.rptLoadReportTemplate.MultiSelect = False
        Me.rptLoadReportTemplate.Name = "rptLoadReportTemplate"
        Me.rptLoadReportTemplate.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptLoadReportTemplate.ScrollTrack = False
        Me.rptLoadReportTemplate.ShowSelectedCell = True
        Me.rptLoadReportTemplate.Size = New System.Drawing.Size(278, 176)
        Me.rptLoadReportTemplate.SourceDataView = Nothing
        Me.rptLoadReportTemplate.TabIndex = 1
        Me.rptLoadReportTemplate.WrapCellPointer = False
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(207, 192)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnOk
        '
        Me.btnOk.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOk.Appearance.Options.UseFont = True
        Me.btnOk.DefaultButton = False
        Me.btnOk.Enabled = False
        Me.btnOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOk.Location = New System.Drawing.Point(116, 192)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 3
        Me.btnOk.Text = "Ok"
        Me.btnOk.UseVisualStyleBackColor = False
        '
        'frmNewMarketingLoadReportTemplate
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(288, 247)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.rptLoadReportTemplate)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmNewMarketingLoadReportTemplate"
        Me.Text = "Load Report Template"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.rptLoadReportTemplate, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rptLoadReportTemplate As DorleVo.DmsReport
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents btnOk As DorleVo.DmsButton
End Class
