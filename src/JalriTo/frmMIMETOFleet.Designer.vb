<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMIMETOFleet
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMIMETOFleet))
        Me.addnote = New DorleVo.DmsButton()
        Me.jobhistory = New DorleVo.DmsButton()
        Me.CRJob = New DorleVo.DmsButton()
        Me.FleetReport = New DorleVo.DmsReport()
        Me.FLdel = New DorleVo.DmsButton()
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
        'addnote
        '
        Me.addnote.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.addnote.Appearance.Options.UseFont = True
        Me.addnote.DefaultButton = False
        Me.addnote.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.addnote.ImageOptions.Image = CType(resources.GetObject("addnote.ImageOptions.Image"), System.Drawing.Image)
        Me.addnote.Location = New System.Drawing.Point(144, 12)
        Me.addnote.Name = "addnote"
        Me.addnote.Size = New System.Drawing.Size(115, 44)
        Me.addnote.TabIndex = 16
        Me.addnote.Text = "Add Note"
        Me.addnote.UseVisualStyleBackColor = False
        '
        'jobhistory
        '
        Me.jobhistory.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jobhistory.Appearance.Options.UseFont = True
        Me.jobhistory.DefaultButton = False
        Me.jobhistory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.jobhistory.ImageOptions.Image = CType(resources.GetObject("jobhistory.ImageOptions.Image"), System.Drawing.Image)
        Me.jobhistory.Location = New System.Drawing.Point(277, 12)
        Me.jobhistory.Name = "jobhistory"
        Me.jobhistory.Size = New System.Drawing.Size(129, 44)
        Me.jobhistory.TabIndex = 15
        Me.jobhistory.Text = "View Job History"
        Me.jobhistory.UseVisualStyleBackColor = False
        '
        'CRJob
        '
        Me.CRJob.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CRJob.Appearance.Options.UseFont = True
        Me.CRJob.DefaultButton = False
        Me.CRJob.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CRJob.ImageOptions.Image = CType(resources.GetObject("CRJob.ImageOptions.Image"), System.Drawing.Image)
        Me.CRJob.Location = New System.Drawing.Point(12, 12)
        Me.CRJob.Name = "CRJob"
        Me.CRJob.Size = New System.Drawing.Size(111, 44)
        Me.CRJob.TabIndex = 14
        Me.CRJob.Text = "Create Job"
        Me.CRJob.UseVisualStyleBackColor = False
        '
        'FleetReport
        '
        Me.FleetReport.AllowColumnMove = False
        Me.FleetReport.AllowSort = True
        Me.FleetReport.AllowUpdate = True
        Me.FleetReport.AllowUpdateOnBlur = False
        Me.FleetReport.AlternatingRows = True
        Me.FleetReport.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.FleetReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FleetReport.Appearance.Options.UseFont = True
        Me.FleetReport.AutoFilter = True
        Me.FleetReport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FleetReport.CaptionHeight = 17
        Me.FleetReport.CollapseColor = System.Drawing.Color.Black
        Me.FleetReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.FleetReport.DataMember = ""
        Me.FleetReport.DataSource = Nothing
        Me.FleetReport.DataView = Nothing
        Me.FleetReport.DmsDataControl = Nothing
        Me.FleetReport.ExpandColor = System.Drawing.Color.Black
        Me.FleetReport.FetchRowStyles = True
        Me.FleetReport.FilterBar = False
        Me.FleetReport.GroupBar = False
        Me.FleetReport.GroupByCaption = "Drag a column header here to group by that column"
        Me.FleetReport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.EveryAutoFilter
        Me.FleetReport.Heading = "Aftersales Contact Workflow"
        Me.FleetReport.Location = New System.Drawing.Point(12, 62)
        Me.FleetReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.grid
        Me.FleetReport.MarqueeStyle = Nothing
        Me.FleetReport.MultiSelect = False
        Me.FleetReport.Name = "FleetReport"
        Me.FleetReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.FleetReport.ScrollTrack = False
        Me.FleetReport.ShowSelectedCell = True
        Me.FleetReport.Size = New System.Drawing.Size(1332, 663)
        Me.FleetReport.SourceDataView = Nothing
        Me.FleetReport.TabIndex = 12
        Me.FleetReport.ToolTipController = Nothing
        Me.FleetReport.WrapCellPointer = True
        '
        'FLdel
        '
        Me.FLdel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FLdel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FLdel.Appearance.Options.UseFont = True
        Me.FLdel.DefaultButton = False
        Me.FLdel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FLdel.ImageOptions.Image = CType(resources.GetObject("FLdel.ImageOptions.Image"), System.Drawing.Image)
        Me.FLdel.Location = New System.Drawing.Point(842, 12)
        Me.FLdel.Name = "FLdel"
        Me.FLdel.Size = New System.Drawing.Size(96, 44)
        Me.FLdel.TabIndex = 13
        Me.FLdel.Text = "Delete"
        Me.FLdel.UseVisualStyleBackColor = False
        '
        'frmMIMETOFleet
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1350, 729)
        Me.Controls.Add(Me.addnote)
        Me.Controls.Add(Me.jobhistory)
        Me.Controls.Add(Me.CRJob)
        Me.Controls.Add(Me.FleetReport)
        Me.Controls.Add(Me.FLdel)
        Me.Name = "frmMIMETOFleet"
        Me.Text = "MIMETO Fleet"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.FLdel, 0)
        Me.Controls.SetChildIndex(Me.FleetReport, 0)
        Me.Controls.SetChildIndex(Me.CRJob, 0)
        Me.Controls.SetChildIndex(Me.jobhistory, 0)
        Me.Controls.SetChildIndex(Me.addnote, 0)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents addnote As DorleVo.DmsButton
    Friend WithEvents jobhistory As DorleVo.DmsButton
    Friend WithEvents CRJob As DorleVo.DmsButton
    Friend WithEvents FleetReport As DorleVo.DmsReport
    Friend WithEvents FLdel As DorleVo.DmsButton
End Class
