<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFordRetailUtilities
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFordRetailUtilities))
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.TabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.ActiveBonusReport = New DorleVo.DmsReport()
        Me.btnExport = New DorleVo.DmsButton()
        Me.ImportButton = New DorleVo.DmsButton()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(3, 737)
        Me.StatusBar1.Size = New System.Drawing.Size(1179, 24)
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
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(12, 21)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.TabPage1
        Me.TabControl1.Size = New System.Drawing.Size(1045, 519)
        Me.TabControl1.TabIndex = 1
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPage1})
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ActiveBonusReport)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1039, 491)
        Me.TabPage1.Text = "Bonus Tracking Report"
        '
        'ActiveBonusReport
        '
        Me.ActiveBonusReport.AllowColumnMove = False
        Me.ActiveBonusReport.AllowSort = True
        Me.ActiveBonusReport.AllowUpdate = False
        Me.ActiveBonusReport.AllowUpdateOnBlur = False
        Me.ActiveBonusReport.AlternatingRows = False
        Me.ActiveBonusReport.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ActiveBonusReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActiveBonusReport.Appearance.Options.UseFont = True
        Me.ActiveBonusReport.AutoFilter = True
        Me.ActiveBonusReport.AutoScroll = True
        Me.ActiveBonusReport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ActiveBonusReport.CaptionHeight = 17
        Me.ActiveBonusReport.CollapseColor = System.Drawing.Color.Black
        Me.ActiveBonusReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.ActiveBonusReport.DataMember = ""
        Me.ActiveBonusReport.DataSource = Nothing
        Me.ActiveBonusReport.DataView = Nothing
        Me.ActiveBonusReport.DmsDataControl = Nothing
        Me.ActiveBonusReport.ExpandColor = System.Drawing.Color.Black
        Me.ActiveBonusReport.FetchRowStyles = True
        Me.ActiveBonusReport.FilterBar = False
        Me.ActiveBonusReport.GroupBar = False
        Me.ActiveBonusReport.GroupByCaption = "Drag a column header here to group by that column"
        Me.ActiveBonusReport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Auto
        Me.ActiveBonusReport.Heading = "Report"
        Me.ActiveBonusReport.Location = New System.Drawing.Point(6, 3)
        Me.ActiveBonusReport.MarqueeStyle = Nothing
        Me.ActiveBonusReport.MultiSelect = False
        Me.ActiveBonusReport.Name = "ActiveBonusReport"
        Me.ActiveBonusReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ActiveBonusReport.ScrollTrack = False
        Me.ActiveBonusReport.ShowSelectedCell = True
        Me.ActiveBonusReport.Size = New System.Drawing.Size(1037, 494)
        Me.ActiveBonusReport.SourceDataView = Nothing
        Me.ActiveBonusReport.TabIndex = 3
        Me.ActiveBonusReport.WrapCellPointer = True
        '
        'btnExport
        '
        Me.btnExport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExport.Appearance.Options.UseFont = True
        Me.btnExport.DefaultButton = False
        Me.btnExport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnExport.Location = New System.Drawing.Point(115, 567)
        Me.btnExport.Name = "btnExport"
        Me.btnExport.Size = New System.Drawing.Size(75, 23)
        Me.btnExport.TabIndex = 4
        Me.btnExport.Text = "Export"
        Me.btnExport.UseVisualStyleBackColor = False
        '
        'ImportButton
        '
        Me.ImportButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ImportButton.Appearance.Options.UseFont = True
        Me.ImportButton.DefaultButton = False
        Me.ImportButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ImportButton.Location = New System.Drawing.Point(13, 567)
        Me.ImportButton.Name = "ImportButton"
        Me.ImportButton.Size = New System.Drawing.Size(75, 23)
        Me.ImportButton.TabIndex = 5
        Me.ImportButton.Text = "Import"
        Me.ImportButton.UseVisualStyleBackColor = False
        '
        'frmFordRetailUtilities
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1184, 761)
        Me.Controls.Add(Me.btnExport)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ImportButton)
        Me.Name = "frmFordRetailUtilities"
        Me.Text = "Ford Retail Utilities"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.ImportButton, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.btnExport, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents TabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ActiveBonusReport As DorleVo.DmsReport
    Friend WithEvents ImportButton As DorleVo.DmsButton
    Friend WithEvents btnExport As DorleVo.DmsButton
End Class
