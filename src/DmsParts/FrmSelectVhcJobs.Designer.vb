<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSelectVhcJobs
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSelectVhcJobs))
        Dim DmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.RptVhcJobs = New DorleVo.DmsReport()
        Me.BtnVhcCancel = New DorleVo.DmsButton()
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
        'RptVhcJobs
        '
        Me.RptVhcJobs.AllowColumnMove = true
        Me.RptVhcJobs.AllowSort = true
        Me.RptVhcJobs.AllowUpdate = false
        Me.RptVhcJobs.AllowUpdateOnBlur = false
        Me.RptVhcJobs.AlternatingRows = false
        Me.RptVhcJobs.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.RptVhcJobs.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.RptVhcJobs.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.RptVhcJobs.Appearance.Options.UseBorderColor = true
        Me.RptVhcJobs.Appearance.Options.UseFont = true
        Me.RptVhcJobs.AutoFilter = true
        Me.RptVhcJobs.CaptionHeight = 0
        Me.RptVhcJobs.CollapseColor = System.Drawing.Color.Empty
        Me.RptVhcJobs.ComboBoxSource = Nothing
        Me.RptVhcJobs.Cursor = System.Windows.Forms.Cursors.Default
        Me.RptVhcJobs.DataMember = ""
        Me.RptVhcJobs.DataSource = Nothing
        Me.RptVhcJobs.DataView = Nothing
        DmsData1.NoEvents = false
        DmsData1.OperatingSilent = false
        DmsData1.SessionId = ""
        Me.RptVhcJobs.DmsDataControl = DmsData1
        Me.RptVhcJobs.ExpandColor = System.Drawing.Color.Empty
        Me.RptVhcJobs.ExportInProgress = false
        Me.RptVhcJobs.FetchRowStyles = false
        Me.RptVhcJobs.FilterBar = false
        Me.RptVhcJobs.GroupBar = false
        Me.RptVhcJobs.GroupByCaption = Nothing
        Me.RptVhcJobs.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Visible
        Me.RptVhcJobs.Heading = Nothing
        Me.RptVhcJobs.Location = New System.Drawing.Point(12, 12)
        Me.RptVhcJobs.LookupDataSource = Nothing
        Me.RptVhcJobs.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.RptVhcJobs.MarqueeStyle = Nothing
        Me.RptVhcJobs.MultiSelect = false
        Me.RptVhcJobs.Name = "RptVhcJobs"
        Me.RptVhcJobs.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.RptVhcJobs.ScrollTrack = false
        Me.RptVhcJobs.ShowSelectedCell = true
        Me.RptVhcJobs.Size = New System.Drawing.Size(776, 385)
        Me.RptVhcJobs.SourceDataView = Nothing
        Me.RptVhcJobs.TabIndex = 18
        Me.RptVhcJobs.ToolTipController = Nothing
        Me.RptVhcJobs.WrapCellPointer = false
        '
        'BtnVhcCancel
        '
        Me.BtnVhcCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.BtnVhcCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.BtnVhcCancel.Appearance.Options.UseFont = true
        Me.BtnVhcCancel.Appearance.Options.UseForeColor = true
        Me.BtnVhcCancel.DefaultButton = false
        Me.BtnVhcCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnVhcCancel.Location = New System.Drawing.Point(346, 410)
        Me.BtnVhcCancel.Name = "BtnVhcCancel"
        Me.BtnVhcCancel.Size = New System.Drawing.Size(105, 28)
        Me.BtnVhcCancel.TabIndex = 34
        Me.BtnVhcCancel.Text = "Cancel"
        Me.BtnVhcCancel.UseVisualStyleBackColor = false
        '
        'FrmSelectVhcJobs
        '
        Me.Appearance.Options.UseFont = true
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.BtnVhcCancel)
        Me.Controls.Add(Me.RptVhcJobs)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("FrmSelectVhcJobs.IconOptions.Icon"),System.Drawing.Icon)
        Me.Name = "FrmSelectVhcJobs"
        Me.Text = "Select Vhc Job"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.RptVhcJobs, 0)
        Me.Controls.SetChildIndex(Me.BtnVhcCancel, 0)
        Me.ResumeLayout(false)

End Sub

    Friend WithEvents RptVhcJobs As DorleVo.DmsReport
    Friend WithEvents BtnVhcCancel As DorleVo.DmsButton
End Class
