<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmYearEndreport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmYearEndreport))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ExportButton = New DorleVo.DmsButton()
        Me.DateTo = New DorleVo.DmsTextBox()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.DateFrom = New DorleVo.DmsTextBox()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.TabControl1 = New DorleVo.NavTabControl()
        Me.tabAdditions = New DevExpress.XtraTab.XtraTabPage()
        Me.AddReport = New DorleVo.DmsReport()
        Me.tabDisposals = New DevExpress.XtraTab.XtraTabPage()
        Me.DispoReport = New DorleVo.DmsReport()
        Me.Panel1.SuspendLayout()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabAdditions.SuspendLayout()
        Me.tabDisposals.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(3, 964)
        Me.StatusBar1.Size = New System.Drawing.Size(1271, 24)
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
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ExportButton)
        Me.Panel1.Controls.Add(Me.DateTo)
        Me.Panel1.Controls.Add(Me.DmsButton1)
        Me.Panel1.Controls.Add(Me.DateFrom)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1350, 58)
        Me.Panel1.TabIndex = 3
        '
        'ExportButton
        '
        Me.ExportButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExportButton.Appearance.Options.UseFont = True
        Me.ExportButton.DefaultButton = False
        Me.ExportButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExportButton.Location = New System.Drawing.Point(587, 16)
        Me.ExportButton.Name = "ExportButton"
        Me.ExportButton.Size = New System.Drawing.Size(75, 23)
        Me.ExportButton.TabIndex = 9
        Me.ExportButton.Text = "Export to CSV"
        Me.ExportButton.UseVisualStyleBackColor = False
        '
        'DateTo
        '
        Me.DateTo.Amc = 2
        Me.DateTo.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DateTo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTo.IsSage = False
        Me.DateTo.Location = New System.Drawing.Point(278, 16)
        Me.DateTo.MultiLine = False
        Me.DateTo.MultiLineSeperator = "ü"
        Me.DateTo.Name = "DateTo"
        Me.DateTo.Password = False
        Me.DateTo.RecordName = "Date"
        Me.DateTo.SelectionStart = 0
        Me.DateTo.Size = New System.Drawing.Size(114, 39)
        Me.DateTo.Svmc = 0
        Me.DateTo.TabIndex = 8
        Me.DateTo.Type = DorleVo.DmsTextBox.DataType.DateTimeType
        Me.DateTo.Vmc = 0
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(443, 16)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton1.TabIndex = 7
        Me.DmsButton1.Text = "Report"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'DateFrom
        '
        Me.DateFrom.Amc = 1
        Me.DateFrom.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DateFrom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateFrom.IsSage = False
        Me.DateFrom.Location = New System.Drawing.Point(79, 16)
        Me.DateFrom.MultiLine = False
        Me.DateFrom.MultiLineSeperator = "ü"
        Me.DateFrom.Name = "DateFrom"
        Me.DateFrom.Password = False
        Me.DateFrom.RecordName = "Date"
        Me.DateFrom.SelectionStart = 0
        Me.DateFrom.Size = New System.Drawing.Size(114, 39)
        Me.DateFrom.Svmc = 0
        Me.DateFrom.TabIndex = 5
        Me.DateFrom.Type = DorleVo.DmsTextBox.DataType.DateTimeType
        Me.DateFrom.Vmc = 0
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(17, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Date From"
        Me.Label3.TextAlign = Nothing
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(226, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Date To"
        Me.Label4.TextAlign = Nothing
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Location = New System.Drawing.Point(9, 64)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabAdditions
        Me.TabControl1.Size = New System.Drawing.Size(1332, 639)
        Me.TabControl1.TabIndex = 11
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabAdditions, Me.tabDisposals})
        '
        'tabAdditions
        '
        Me.tabAdditions.Appearance.PageClient.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.tabAdditions.Appearance.PageClient.Options.UseBackColor = True
        Me.tabAdditions.Controls.Add(Me.AddReport)
        Me.tabAdditions.Name = "tabAdditions"
        Me.tabAdditions.Size = New System.Drawing.Size(1326, 611)
        Me.tabAdditions.Text = "Additions"
        '
        'AddReport
        '
        Me.AddReport.AllowColumnMove = False
        Me.AddReport.AllowSort = True
        Me.AddReport.AllowUpdate = False
        Me.AddReport.AllowUpdateOnBlur = False
        Me.AddReport.AlternatingRows = False
        Me.AddReport.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AddReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddReport.Appearance.Options.UseFont = True
        Me.AddReport.AutoFilter = True
        Me.AddReport.CaptionHeight = 0
        Me.AddReport.CollapseColor = System.Drawing.Color.Empty
        Me.AddReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.AddReport.DataMember = ""
        Me.AddReport.DataSource = Nothing
        Me.AddReport.DataView = Nothing
        Me.AddReport.DmsDataControl = Nothing
        Me.AddReport.ExpandColor = System.Drawing.Color.Empty
        Me.AddReport.FetchRowStyles = False
        Me.AddReport.FilterBar = False
        Me.AddReport.GroupBar = False
        Me.AddReport.GroupByCaption = Nothing
        Me.AddReport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.DMSALL
        Me.AddReport.Heading = Nothing
        Me.AddReport.Location = New System.Drawing.Point(9, 9)
        Me.AddReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.AddReport.MarqueeStyle = Nothing
        Me.AddReport.MultiSelect = False
        Me.AddReport.Name = "AddReport"
        Me.AddReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.AddReport.ScrollTrack = False
        Me.AddReport.ShowSelectedCell = True
        Me.AddReport.Size = New System.Drawing.Size(1308, 592)
        Me.AddReport.SourceDataView = Nothing
        Me.AddReport.TabIndex = 2
        Me.AddReport.ToolTipController = Nothing
        Me.AddReport.WrapCellPointer = False
        '
        'tabDisposals
        '
        Me.tabDisposals.Appearance.PageClient.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.tabDisposals.Appearance.PageClient.Options.UseBackColor = True
        Me.tabDisposals.Controls.Add(Me.DispoReport)
        Me.tabDisposals.Name = "tabDisposals"
        Me.tabDisposals.Size = New System.Drawing.Size(1326, 611)
        Me.tabDisposals.Text = "Disposals"
        '
        'DispoReport
        '
        Me.DispoReport.AllowColumnMove = False
        Me.DispoReport.AllowSort = True
        Me.DispoReport.AllowUpdate = False
        Me.DispoReport.AllowUpdateOnBlur = False
        Me.DispoReport.AlternatingRows = False
        Me.DispoReport.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DispoReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DispoReport.Appearance.Options.UseFont = True
        Me.DispoReport.AutoFilter = True
        Me.DispoReport.CaptionHeight = 0
        Me.DispoReport.CollapseColor = System.Drawing.Color.Empty
        Me.DispoReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.DispoReport.DataMember = ""
        Me.DispoReport.DataSource = Nothing
        Me.DispoReport.DataView = Nothing
        Me.DispoReport.DmsDataControl = Nothing
        Me.DispoReport.ExpandColor = System.Drawing.Color.Empty
        Me.DispoReport.FetchRowStyles = False
        Me.DispoReport.FilterBar = False
        Me.DispoReport.GroupBar = False
        Me.DispoReport.GroupByCaption = Nothing
        Me.DispoReport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.DMSALL
        Me.DispoReport.Heading = Nothing
        Me.DispoReport.Location = New System.Drawing.Point(9, 9)
        Me.DispoReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.DispoReport.MarqueeStyle = Nothing
        Me.DispoReport.MultiSelect = False
        Me.DispoReport.Name = "DispoReport"
        Me.DispoReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DispoReport.ScrollTrack = False
        Me.DispoReport.ShowSelectedCell = True
        Me.DispoReport.Size = New System.Drawing.Size(1308, 592)
        Me.DispoReport.SourceDataView = Nothing
        Me.DispoReport.TabIndex = 2
        Me.DispoReport.ToolTipController = Nothing
        Me.DispoReport.WrapCellPointer = False
        '
        'frmYearEndreport
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1350, 709)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmYearEndreport"
        Me.Text = "frmYearEndreport"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabAdditions.ResumeLayout(False)
        Me.tabDisposals.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DateTo As DorleVo.DmsTextBox
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents DateFrom As DorleVo.DmsTextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabAdditions As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabDisposals As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents AddReport As DorleVo.DmsReport
    Friend WithEvents DispoReport As DorleVo.DmsReport
    Friend WithEvents ExportButton As DorleVo.DmsButton
End Class
