<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLoyalty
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLoyalty))
        Dim DmsDataControl10 As DorleVo.clsDmsData = New DorleVo.clsDmsData
        Me.SettingsPanel = New System.Windows.Forms.GroupBox
        Me.btnSave = New DevExpress.XtraEditors.SimpleButton
        Me.LastDate = New DorleVo.DmsTextBox
        Me.LbC = New System.Windows.Forms.Label
        Me.NumericAmount = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.NumericWorth = New System.Windows.Forms.NumericUpDown
        Me.LbP = New System.Windows.Forms.Label
        Me.ProntingPanel = New System.Windows.Forms.GroupBox
        Me.btnPrint = New DevExpress.XtraEditors.SimpleButton
        Me.btnRun = New DevExpress.XtraEditors.SimpleButton
        Me.WowchersReport = New DorleVo.DmsReport
        Me.SettingsPanel.SuspendLayout()
        CType(Me.NumericAmount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericWorth, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProntingPanel.SuspendLayout()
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
        'SettingsPanel
        '
        Me.SettingsPanel.Controls.Add(Me.btnSave)
        Me.SettingsPanel.Controls.Add(Me.LastDate)
        Me.SettingsPanel.Controls.Add(Me.LbC)
        Me.SettingsPanel.Controls.Add(Me.NumericAmount)
        Me.SettingsPanel.Controls.Add(Me.Label1)
        Me.SettingsPanel.Controls.Add(Me.NumericWorth)
        Me.SettingsPanel.Controls.Add(Me.LbP)
        Me.SettingsPanel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SettingsPanel.Location = New System.Drawing.Point(12, 12)
        Me.SettingsPanel.Name = "SettingsPanel"
        Me.SettingsPanel.Size = New System.Drawing.Size(229, 486)
        Me.SettingsPanel.TabIndex = 3
        Me.SettingsPanel.TabStop = False
        Me.SettingsPanel.Text = "Loyality Scheme Settings"
        '
        'btnSave
        '
        Me.btnSave.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnSave.ImageOptions.Image = CType(resources.GetObject("btnSave.ImageOptions.Image"), System.Drawing.Image)
        Me.btnSave.Location = New System.Drawing.Point(11, 233)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(93, 23)
        Me.btnSave.TabIndex = 4
        Me.btnSave.Text = "Save Settings"
        '
        'LastDate
        '
        Me.LastDate.Amc = 3
        Me.LastDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.LastDate.DmsDataControl = Nothing
        Me.LastDate.Enabled = False
        Me.LastDate.IsModified = False
        Me.LastDate.IsSage = False
        Me.LastDate.Location = New System.Drawing.Point(11, 168)
        Me.LastDate.MultiLine = False
        Me.LastDate.MultiLineSeperator = "ü"
        Me.LastDate.Name = "LastDate"
        Me.LastDate.Password = False
        Me.LastDate.RecordName = "settings"
        Me.LastDate.SelectionStart = CType(0, Object)
        Me.LastDate.Size = New System.Drawing.Size(194, 25)
        Me.LastDate.Svmc = 0
        Me.LastDate.TabIndex = 5
        Me.LastDate.Type = DorleVo.DmsTextBox.DataType.Ddmmyyyy
        Me.LastDate.Vmc = 0
        '
        'LbC
        '
        Me.LbC.AutoSize = True
        Me.LbC.Location = New System.Drawing.Point(56, 143)
        Me.LbC.Name = "LbC"
        Me.LbC.Size = New System.Drawing.Size(87, 13)
        Me.LbC.TabIndex = 4
        Me.LbC.Text = "Last time printed:"
        '
        'NumericAmount
        '
        Me.NumericAmount.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericAmount.Location = New System.Drawing.Point(148, 82)
        Me.NumericAmount.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericAmount.Name = "NumericAmount"
        Me.NumericAmount.Size = New System.Drawing.Size(70, 20)
        Me.NumericAmount.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 84)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Printable amount:"
        '
        'NumericWorth
        '
        Me.NumericWorth.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericWorth.Location = New System.Drawing.Point(148, 34)
        Me.NumericWorth.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericWorth.Name = "NumericWorth"
        Me.NumericWorth.Size = New System.Drawing.Size(70, 20)
        Me.NumericWorth.TabIndex = 1
        '
        'LbP
        '
        Me.LbP.AutoSize = True
        Me.LbP.Location = New System.Drawing.Point(8, 36)
        Me.LbP.Name = "LbP"
        Me.LbP.Size = New System.Drawing.Size(134, 13)
        Me.LbP.TabIndex = 0
        Me.LbP.Text = "Worth of one Loyalty point:"
        '
        'ProntingPanel
        '
        Me.ProntingPanel.Controls.Add(Me.btnPrint)
        Me.ProntingPanel.Controls.Add(Me.btnRun)
        Me.ProntingPanel.Controls.Add(Me.WowchersReport)
        Me.ProntingPanel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ProntingPanel.Location = New System.Drawing.Point(248, 12)
        Me.ProntingPanel.Name = "ProntingPanel"
        Me.ProntingPanel.Size = New System.Drawing.Size(693, 486)
        Me.ProntingPanel.TabIndex = 4
        Me.ProntingPanel.TabStop = False
        Me.ProntingPanel.Text = "Wowcher Printing"
        '
        'btnPrint
        '
        Me.btnPrint.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnPrint.ImageOptions.Image = CType(resources.GetObject("btnPrint.ImageOptions.Image"), System.Drawing.Image)
        Me.btnPrint.Location = New System.Drawing.Point(6, 186)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(68, 23)
        Me.btnPrint.TabIndex = 7
        Me.btnPrint.Text = "Print"
        '
        'btnRun
        '
        Me.btnRun.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.btnRun.ImageOptions.Image = CType(resources.GetObject("btnRun.ImageOptions.Image"), System.Drawing.Image)
        Me.btnRun.Location = New System.Drawing.Point(6, 74)
        Me.btnRun.Name = "btnRun"
        Me.btnRun.Size = New System.Drawing.Size(68, 23)
        Me.btnRun.TabIndex = 6
        Me.btnRun.Text = "Run"
        '
        'WowchersReport
        '
        Me.WowchersReport.AllowColumnMove = True
        Me.WowchersReport.AllowSort = True
        Me.WowchersReport.AllowUpdate = False
        Me.WowchersReport.AllowUpdateOnBlur = False
        Me.WowchersReport.AlternatingRows = False
        Me.WowchersReport.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.WowchersReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WowchersReport.Appearance.Options.UseBorderColor = True
        Me.WowchersReport.Appearance.Options.UseFont = True
        Me.WowchersReport.AutoFilter = True
        Me.WowchersReport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WowchersReport.CaptionHeight = 0
        Me.WowchersReport.CollapseColor = System.Drawing.Color.Empty
        Me.WowchersReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.WowchersReport.DataMember = ""
        Me.WowchersReport.DataSource = Nothing
        Me.WowchersReport.DataView = Nothing
        DmsDataControl10.NoEvents = False
        DmsDataControl10.OperatingSilent = False
        DmsDataControl10.SessionId = ""
        Me.WowchersReport.DmsDataControl = DmsDataControl10
        Me.WowchersReport.ExpandColor = System.Drawing.Color.Empty
        Me.WowchersReport.FetchRowStyles = False
        Me.WowchersReport.FilterBar = False
        Me.WowchersReport.GroupBar = False
        Me.WowchersReport.GroupByCaption = Nothing
        Me.WowchersReport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Overall
        Me.WowchersReport.Heading = Nothing
        Me.WowchersReport.Location = New System.Drawing.Point(80, 19)
        Me.WowchersReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.WowchersReport.MarqueeStyle = Nothing
        Me.WowchersReport.MultiSelect = False
        Me.WowchersReport.Name = "WowchersReport"
        Me.WowchersReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.WowchersReport.ScrollTrack = False
        Me.WowchersReport.ShowSelectedCell = True
        Me.WowchersReport.Size = New System.Drawing.Size(599, 461)
        Me.WowchersReport.SourceDataView = Nothing
        Me.WowchersReport.TabIndex = 0
        Me.WowchersReport.ToolTipController = Nothing
        Me.WowchersReport.WrapCellPointer = False
        '
        'frmLoyalty
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(954, 510)
        Me.Controls.Add(Me.ProntingPanel)
        Me.Controls.Add(Me.SettingsPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmLoyalty"
        Me.Text = "Loyalty Scheme"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.SettingsPanel, 0)
        Me.Controls.SetChildIndex(Me.ProntingPanel, 0)
        Me.SettingsPanel.ResumeLayout(False)
        Me.SettingsPanel.PerformLayout()
        CType(Me.NumericAmount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericWorth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProntingPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SettingsPanel As System.Windows.Forms.GroupBox
    Friend WithEvents NumericWorth As System.Windows.Forms.NumericUpDown
    Friend WithEvents LbP As System.Windows.Forms.Label
    Friend WithEvents ProntingPanel As System.Windows.Forms.GroupBox
    Friend WithEvents LastDate As DorleVo.DmsTextBox
    Friend WithEvents LbC As System.Windows.Forms.Label
    Friend WithEvents NumericAmount As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents WowchersReport As DorleVo.DmsReport
    Friend WithEvents btnSave As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRun As DevExpress.XtraEditors.SimpleButton
End Class
