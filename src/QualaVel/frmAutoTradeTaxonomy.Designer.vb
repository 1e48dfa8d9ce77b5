<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAutoTradeTaxonomy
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
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAutoTradeTaxonomy))
        Dim DmsDataControl1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsDataControl2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsDataControl3 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsDataControl4 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsDataControl5 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tabType = New System.Windows.Forms.TabPage()
        Me.rptType = New DorleVo.DmsReport()
        Me.btnTypeNext = New DorleVo.DmsButton()
        Me.tabMake = New System.Windows.Forms.TabPage()
        Me.rptMake = New DorleVo.DmsReport()
        Me.btnMakeNext = New DorleVo.DmsButton()
        Me.tabModel = New System.Windows.Forms.TabPage()
        Me.rptModel = New DorleVo.DmsReport()
        Me.btnModelNext = New DorleVo.DmsButton()
        Me.tabGeneration = New System.Windows.Forms.TabPage()
        Me.rptGeneration = New DorleVo.DmsReport()
        Me.btnGenerationNext = New DorleVo.DmsButton()
        Me.tabDerivative = New System.Windows.Forms.TabPage()
        Me.rptDerivative = New DorleVo.DmsReport()
        Me.btnDerivativeSelect = New DorleVo.DmsButton()
        Me.TabControl1.SuspendLayout()
        Me.tabType.SuspendLayout()
        Me.tabMake.SuspendLayout()
        Me.tabModel.SuspendLayout()
        Me.tabGeneration.SuspendLayout()
        Me.tabDerivative.SuspendLayout()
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
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tabType)
        Me.TabControl1.Controls.Add(Me.tabMake)
        Me.TabControl1.Controls.Add(Me.tabModel)
        Me.TabControl1.Controls.Add(Me.tabGeneration)
        Me.TabControl1.Controls.Add(Me.tabDerivative)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(776, 426)
        Me.TabControl1.TabIndex = 3
        '
        'tabType
        '
        Me.tabType.Controls.Add(Me.rptType)
        Me.tabType.Controls.Add(Me.btnTypeNext)
        Me.tabType.Location = New System.Drawing.Point(4, 22)
        Me.tabType.Name = "tabType"
        Me.tabType.Padding = New System.Windows.Forms.Padding(3)
        Me.tabType.Size = New System.Drawing.Size(768, 400)
        Me.tabType.TabIndex = 0
        Me.tabType.Text = "Type"
        Me.tabType.UseVisualStyleBackColor = True
        '
        'rptType
        '
        Me.rptType.AllowColumnMove = True
        Me.rptType.AllowSort = True
        Me.rptType.AllowUpdate = False
        Me.rptType.AllowUpdateOnBlur = False
        Me.rptType.AlternatingRows = False
        Me.rptType.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptType.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptType.Appearance.Options.UseBorderColor = True
        Me.rptType.Appearance.Options.UseFont = True
        Me.rptType.AutoFilter = True
        Me.rptType.CaptionHeight = 0
        Me.rptType.CollapseColor = System.Drawing.Color.Empty
        Me.rptType.ComboBoxSource = Nothing
        Me.rptType.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptType.DataMember = ""
        Me.rptType.DataSource = Nothing
        Me.rptType.DataView = Nothing
        DmsDataControl1.NoEvents = False
        DmsDataControl1.OperatingSilent = False
        DmsDataControl1.SessionId = ""
        Me.rptType.DmsDataControl = DmsDataControl1
        Me.rptType.ExpandColor = System.Drawing.Color.Empty
        Me.rptType.ExportInProgress = False
        Me.rptType.FetchRowStyles = False
        Me.rptType.FilterBar = False
        Me.rptType.GroupBar = False
        Me.rptType.GroupByCaption = Nothing
        Me.rptType.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Visible
        Me.rptType.Heading = Nothing
        Me.rptType.Location = New System.Drawing.Point(6, 3)
        Me.rptType.LookupDataSource = Nothing
        Me.rptType.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptType.MarqueeStyle = Nothing
        Me.rptType.MultiSelect = False
        Me.rptType.Name = "rptType"
        Me.rptType.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptType.ScrollTrack = False
        Me.rptType.ShowSelectedCell = True
        Me.rptType.Size = New System.Drawing.Size(621, 388)
        Me.rptType.SourceDataView = Nothing
        Me.rptType.TabIndex = 5
        Me.rptType.ToolTipController = Nothing
        Me.rptType.WrapCellPointer = False
        '
        'btnTypeNext
        '
        Me.btnTypeNext.DefaultButton = False
        Me.btnTypeNext.DmsDataControl = Nothing
        Me.btnTypeNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTypeNext.Location = New System.Drawing.Point(657, 356)
        Me.btnTypeNext.Name = "btnTypeNext"
        Me.btnTypeNext.Size = New System.Drawing.Size(105, 35)
        Me.btnTypeNext.TabIndex = 1
        Me.btnTypeNext.Text = "Next"
        Me.btnTypeNext.UseVisualStyleBackColor = False
        '
        'tabMake
        '
        Me.tabMake.Controls.Add(Me.rptMake)
        Me.tabMake.Controls.Add(Me.btnMakeNext)
        Me.tabMake.Location = New System.Drawing.Point(4, 22)
        Me.tabMake.Name = "tabMake"
        Me.tabMake.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMake.Size = New System.Drawing.Size(768, 400)
        Me.tabMake.TabIndex = 1
        Me.tabMake.Text = "Make"
        Me.tabMake.UseVisualStyleBackColor = True
        '
        'rptMake
        '
        Me.rptMake.AllowColumnMove = True
        Me.rptMake.AllowSort = True
        Me.rptMake.AllowUpdate = False
        Me.rptMake.AllowUpdateOnBlur = False
        Me.rptMake.AlternatingRows = False
        Me.rptMake.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptMake.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptMake.Appearance.Options.UseBorderColor = True
        Me.rptMake.Appearance.Options.UseFont = True
        Me.rptMake.AutoFilter = True
        Me.rptMake.CaptionHeight = 0
        Me.rptMake.CollapseColor = System.Drawing.Color.Empty
        Me.rptMake.ComboBoxSource = Nothing
        Me.rptMake.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptMake.DataMember = ""
        Me.rptMake.DataSource = Nothing
        Me.rptMake.DataView = Nothing
        DmsDataControl2.NoEvents = False
        DmsDataControl2.OperatingSilent = False
        DmsDataControl2.SessionId = ""
        Me.rptMake.DmsDataControl = DmsDataControl2
        Me.rptMake.ExpandColor = System.Drawing.Color.Empty
        Me.rptMake.ExportInProgress = False
        Me.rptMake.FetchRowStyles = False
        Me.rptMake.FilterBar = False
        Me.rptMake.GroupBar = False
        Me.rptMake.GroupByCaption = Nothing
        Me.rptMake.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Visible
        Me.rptMake.Heading = Nothing
        Me.rptMake.Location = New System.Drawing.Point(3, 6)
        Me.rptMake.LookupDataSource = Nothing
        Me.rptMake.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptMake.MarqueeStyle = Nothing
        Me.rptMake.MultiSelect = False
        Me.rptMake.Name = "rptMake"
        Me.rptMake.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptMake.ScrollTrack = False
        Me.rptMake.ShowSelectedCell = True
        Me.rptMake.Size = New System.Drawing.Size(621, 388)
        Me.rptMake.SourceDataView = Nothing
        Me.rptMake.TabIndex = 6
        Me.rptMake.ToolTipController = Nothing
        Me.rptMake.WrapCellPointer = False
        '
        'btnMakeNext
        '
        Me.btnMakeNext.DefaultButton = False
        Me.btnMakeNext.DmsDataControl = Nothing
        Me.btnMakeNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMakeNext.Location = New System.Drawing.Point(660, 361)
        Me.btnMakeNext.Name = "btnMakeNext"
        Me.btnMakeNext.Size = New System.Drawing.Size(105, 35)
        Me.btnMakeNext.TabIndex = 3
        Me.btnMakeNext.Text = "Next"
        Me.btnMakeNext.UseVisualStyleBackColor = False
        '
        'tabModel
        '
        Me.tabModel.Controls.Add(Me.rptModel)
        Me.tabModel.Controls.Add(Me.btnModelNext)
        Me.tabModel.Location = New System.Drawing.Point(4, 22)
        Me.tabModel.Name = "tabModel"
        Me.tabModel.Size = New System.Drawing.Size(768, 400)
        Me.tabModel.TabIndex = 2
        Me.tabModel.Text = "Model"
        Me.tabModel.UseVisualStyleBackColor = True
        '
        'rptModel
        '
        Me.rptModel.AllowColumnMove = True
        Me.rptModel.AllowSort = True
        Me.rptModel.AllowUpdate = False
        Me.rptModel.AllowUpdateOnBlur = False
        Me.rptModel.AlternatingRows = False
        Me.rptModel.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptModel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptModel.Appearance.Options.UseBorderColor = True
        Me.rptModel.Appearance.Options.UseFont = True
        Me.rptModel.AutoFilter = True
        Me.rptModel.CaptionHeight = 0
        Me.rptModel.CollapseColor = System.Drawing.Color.Empty
        Me.rptModel.ComboBoxSource = Nothing
        Me.rptModel.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptModel.DataMember = ""
        Me.rptModel.DataSource = Nothing
        Me.rptModel.DataView = Nothing
        DmsDataControl3.NoEvents = False
        DmsDataControl3.OperatingSilent = False
        DmsDataControl3.SessionId = ""
        Me.rptModel.DmsDataControl = DmsDataControl3
        Me.rptModel.ExpandColor = System.Drawing.Color.Empty
        Me.rptModel.ExportInProgress = False
        Me.rptModel.FetchRowStyles = False
        Me.rptModel.FilterBar = False
        Me.rptModel.GroupBar = False
        Me.rptModel.GroupByCaption = Nothing
        Me.rptModel.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Visible
        Me.rptModel.Heading = Nothing
        Me.rptModel.Location = New System.Drawing.Point(6, 5)
        Me.rptModel.LookupDataSource = Nothing
        Me.rptModel.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptModel.MarqueeStyle = Nothing
        Me.rptModel.MultiSelect = False
        Me.rptModel.Name = "rptModel"
        Me.rptModel.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptModel.ScrollTrack = False
        Me.rptModel.ShowSelectedCell = True
        Me.rptModel.Size = New System.Drawing.Size(621, 388)
        Me.rptModel.SourceDataView = Nothing
        Me.rptModel.TabIndex = 7
        Me.rptModel.ToolTipController = Nothing
        Me.rptModel.WrapCellPointer = False
        '
        'btnModelNext
        '
        Me.btnModelNext.DefaultButton = False
        Me.btnModelNext.DmsDataControl = Nothing
        Me.btnModelNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnModelNext.Location = New System.Drawing.Point(657, 361)
        Me.btnModelNext.Name = "btnModelNext"
        Me.btnModelNext.Size = New System.Drawing.Size(105, 35)
        Me.btnModelNext.TabIndex = 6
        Me.btnModelNext.Text = "Next"
        Me.btnModelNext.UseVisualStyleBackColor = False
        '
        'tabGeneration
        '
        Me.tabGeneration.Controls.Add(Me.rptGeneration)
        Me.tabGeneration.Controls.Add(Me.btnGenerationNext)
        Me.tabGeneration.Location = New System.Drawing.Point(4, 22)
        Me.tabGeneration.Name = "tabGeneration"
        Me.tabGeneration.Size = New System.Drawing.Size(768, 400)
        Me.tabGeneration.TabIndex = 3
        Me.tabGeneration.Text = "Generation"
        Me.tabGeneration.UseVisualStyleBackColor = True
        '
        'rptGeneration
        '
        Me.rptGeneration.AllowColumnMove = True
        Me.rptGeneration.AllowSort = True
        Me.rptGeneration.AllowUpdate = False
        Me.rptGeneration.AllowUpdateOnBlur = False
        Me.rptGeneration.AlternatingRows = False
        Me.rptGeneration.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptGeneration.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptGeneration.Appearance.Options.UseBorderColor = True
        Me.rptGeneration.Appearance.Options.UseFont = True
        Me.rptGeneration.AutoFilter = True
        Me.rptGeneration.CaptionHeight = 0
        Me.rptGeneration.CollapseColor = System.Drawing.Color.Empty
        Me.rptGeneration.ComboBoxSource = Nothing
        Me.rptGeneration.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptGeneration.DataMember = ""
        Me.rptGeneration.DataSource = Nothing
        Me.rptGeneration.DataView = Nothing
        DmsDataControl4.NoEvents = False
        DmsDataControl4.OperatingSilent = False
        DmsDataControl4.SessionId = ""
        Me.rptGeneration.DmsDataControl = DmsDataControl4
        Me.rptGeneration.ExpandColor = System.Drawing.Color.Empty
        Me.rptGeneration.ExportInProgress = False
        Me.rptGeneration.FetchRowStyles = False
        Me.rptGeneration.FilterBar = False
        Me.rptGeneration.GroupBar = False
        Me.rptGeneration.GroupByCaption = Nothing
        Me.rptGeneration.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Visible
        Me.rptGeneration.Heading = Nothing
        Me.rptGeneration.Location = New System.Drawing.Point(6, 5)
        Me.rptGeneration.LookupDataSource = Nothing
        Me.rptGeneration.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptGeneration.MarqueeStyle = Nothing
        Me.rptGeneration.MultiSelect = False
        Me.rptGeneration.Name = "rptGeneration"
        Me.rptGeneration.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptGeneration.ScrollTrack = False
        Me.rptGeneration.ShowSelectedCell = True
        Me.rptGeneration.Size = New System.Drawing.Size(621, 388)
        Me.rptGeneration.SourceDataView = Nothing
        Me.rptGeneration.TabIndex = 9
        Me.rptGeneration.ToolTipController = Nothing
        Me.rptGeneration.WrapCellPointer = False
        '
        'btnGenerationNext
        '
        Me.btnGenerationNext.DefaultButton = False
        Me.btnGenerationNext.DmsDataControl = Nothing
        Me.btnGenerationNext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnGenerationNext.Location = New System.Drawing.Point(657, 361)
        Me.btnGenerationNext.Name = "btnGenerationNext"
        Me.btnGenerationNext.Size = New System.Drawing.Size(105, 35)
        Me.btnGenerationNext.TabIndex = 8
        Me.btnGenerationNext.Text = "Next"
        Me.btnGenerationNext.UseVisualStyleBackColor = False
        '
        'tabDerivative
        '
        Me.tabDerivative.Controls.Add(Me.rptDerivative)
        Me.tabDerivative.Controls.Add(Me.btnDerivativeSelect)
        Me.tabDerivative.Location = New System.Drawing.Point(4, 22)
        Me.tabDerivative.Name = "tabDerivative"
        Me.tabDerivative.Size = New System.Drawing.Size(768, 400)
        Me.tabDerivative.TabIndex = 4
        Me.tabDerivative.Text = "Derivative"
        Me.tabDerivative.UseVisualStyleBackColor = True
        '
        'rptDerivative
        '
        Me.rptDerivative.AllowColumnMove = True
        Me.rptDerivative.AllowSort = True
        Me.rptDerivative.AllowUpdate = False
        Me.rptDerivative.AllowUpdateOnBlur = False
        Me.rptDerivative.AlternatingRows = False
        Me.rptDerivative.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptDerivative.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptDerivative.Appearance.Options.UseBorderColor = True
        Me.rptDerivative.Appearance.Options.UseFont = True
        Me.rptDerivative.AutoFilter = True
        Me.rptDerivative.CaptionHeight = 0
        Me.rptDerivative.CollapseColor = System.Drawing.Color.Empty
        Me.rptDerivative.ComboBoxSource = Nothing
        Me.rptDerivative.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptDerivative.DataMember = ""
        Me.rptDerivative.DataSource = Nothing
        Me.rptDerivative.DataView = Nothing
        DmsDataControl5.NoEvents = False
        DmsDataControl5.OperatingSilent = False
        DmsDataControl5.SessionId = ""
        Me.rptDerivative.DmsDataControl = DmsDataControl5
        Me.rptDerivative.ExpandColor = System.Drawing.Color.Empty
        Me.rptDerivative.ExportInProgress = False
        Me.rptDerivative.FetchRowStyles = False
        Me.rptDerivative.FilterBar = False
        Me.rptDerivative.GroupBar = False
        Me.rptDerivative.GroupByCaption = Nothing
        Me.rptDerivative.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Visible
        Me.rptDerivative.Heading = Nothing
        Me.rptDerivative.Location = New System.Drawing.Point(6, 5)
        Me.rptDerivative.LookupDataSource = Nothing
        Me.rptDerivative.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptDerivative.MarqueeStyle = Nothing
        Me.rptDerivative.MultiSelect = False
        Me.rptDerivative.Name = "rptDerivative"
        Me.rptDerivative.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptDerivative.ScrollTrack = False
        Me.rptDerivative.ShowSelectedCell = True
        Me.rptDerivative.Size = New System.Drawing.Size(621, 388)
        Me.rptDerivative.SourceDataView = Nothing
        Me.rptDerivative.TabIndex = 9
        Me.rptDerivative.ToolTipController = Nothing
        Me.rptDerivative.WrapCellPointer = False
        '
        'btnDerivativeSelect
        '
        Me.btnDerivativeSelect.DefaultButton = False
        Me.btnDerivativeSelect.DmsDataControl = Nothing
        Me.btnDerivativeSelect.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDerivativeSelect.Location = New System.Drawing.Point(657, 361)
        Me.btnDerivativeSelect.Name = "btnDerivativeSelect"
        Me.btnDerivativeSelect.Size = New System.Drawing.Size(105, 35)
        Me.btnDerivativeSelect.TabIndex = 8
        Me.btnDerivativeSelect.Text = "Select"
        Me.btnDerivativeSelect.UseVisualStyleBackColor = False
        '
        'frmAutoTradeTaxonomy
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.IconOptions.Icon = CType(resources.GetObject("frmAutoTradeTaxonomy.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmAutoTradeTaxonomy"
        Me.Text = "Build Vehicle Specification"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.TabControl1.ResumeLayout(False)
        Me.tabType.ResumeLayout(False)
        Me.tabMake.ResumeLayout(False)
        Me.tabModel.ResumeLayout(False)
        Me.tabGeneration.ResumeLayout(False)
        Me.tabDerivative.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabType As System.Windows.Forms.TabPage
    Friend WithEvents btnTypeNext As DorleVo.DmsButton
    Friend WithEvents tabMake As System.Windows.Forms.TabPage
    Friend WithEvents tabModel As System.Windows.Forms.TabPage
    Friend WithEvents tabGeneration As System.Windows.Forms.TabPage
    Friend WithEvents tabDerivative As System.Windows.Forms.TabPage
    Friend WithEvents btnMakeNext As DorleVo.DmsButton
    Friend WithEvents rptType As DorleVo.DmsReport
    Friend WithEvents rptMake As DorleVo.DmsReport
    Friend WithEvents rptModel As DorleVo.DmsReport
    Friend WithEvents btnModelNext As DorleVo.DmsButton
    Friend WithEvents rptGeneration As DorleVo.DmsReport
    Friend WithEvents btnGenerationNext As DorleVo.DmsButton
    Friend WithEvents rptDerivative As DorleVo.DmsReport
    Friend WithEvents btnDerivativeSelect As DorleVo.DmsButton
End Class
