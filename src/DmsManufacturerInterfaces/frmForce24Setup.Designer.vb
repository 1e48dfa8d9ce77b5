<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmForce24Setup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmForce24Setup))
        Dim DmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim DmsData3 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.XtraTabControl1 = New DorleVo.NavTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnAddMapping = New DorleVo.DmsButton()
        Me.rptFieldMapping = New DorleVo.DmsReport()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnAddGap = New DorleVo.DmsButton()
        Me.rptGapProducts = New DorleVo.DmsReport()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.btnAddService = New DorleVo.DmsButton()
        Me.rptServicePlan = New DorleVo.DmsReport()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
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
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 12)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(776, 426)
        Me.XtraTabControl1.TabIndex = 2
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.btnAddMapping)
        Me.XtraTabPage1.Controls.Add(Me.rptFieldMapping)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(774, 401)
        Me.XtraTabPage1.Text = "Mapping Fields"
        '
        'btnAddMapping
        '
        Me.btnAddMapping.DefaultButton = False
        Me.btnAddMapping.DmsDataControl = Nothing
        Me.btnAddMapping.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddMapping.Location = New System.Drawing.Point(678, 12)
        Me.btnAddMapping.Name = "btnAddMapping"
        Me.btnAddMapping.Size = New System.Drawing.Size(93, 33)
        Me.btnAddMapping.TabIndex = 1
        Me.btnAddMapping.Text = "Add New Mapping"
        Me.btnAddMapping.UseVisualStyleBackColor = False
        '
        'rptFieldMapping
        '
        Me.rptFieldMapping.AllowColumnMove = True
        Me.rptFieldMapping.AllowSort = True
        Me.rptFieldMapping.AllowUpdate = False
        Me.rptFieldMapping.AllowUpdateOnBlur = False
        Me.rptFieldMapping.AlternatingRows = False
        Me.rptFieldMapping.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptFieldMapping.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptFieldMapping.Appearance.Options.UseBorderColor = True
        Me.rptFieldMapping.Appearance.Options.UseFont = True
        Me.rptFieldMapping.AutoFilter = True
        Me.rptFieldMapping.CaptionHeight = 0
        Me.rptFieldMapping.CollapseColor = System.Drawing.Color.Empty
        Me.rptFieldMapping.ComboBoxSource = Nothing
        Me.rptFieldMapping.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptFieldMapping.DataMember = ""
        Me.rptFieldMapping.DataSource = Nothing
        Me.rptFieldMapping.DataView = Nothing
        DmsData1.NoEvents = False
        DmsData1.OperatingSilent = False
        DmsData1.SessionId = ""
        Me.rptFieldMapping.DmsDataControl = DmsData1
        Me.rptFieldMapping.ExpandColor = System.Drawing.Color.Empty
        Me.rptFieldMapping.ExportInProgress = False
        Me.rptFieldMapping.FetchRowStyles = False
        Me.rptFieldMapping.FilterBar = False
        Me.rptFieldMapping.GroupBar = False
        Me.rptFieldMapping.GroupByCaption = Nothing
        Me.rptFieldMapping.GroupSummary = DorleVo.DmsReport.GroupFooterMode.NoFooter
        Me.rptFieldMapping.Heading = Nothing
        Me.rptFieldMapping.Location = New System.Drawing.Point(3, 3)
        Me.rptFieldMapping.LookupDataSource = Nothing
        Me.rptFieldMapping.MainViewStyle = DorleVo.DmsReport.ViewStyles.None
        Me.rptFieldMapping.MarqueeStyle = Nothing
        Me.rptFieldMapping.MultiSelect = False
        Me.rptFieldMapping.Name = "rptFieldMapping"
        Me.rptFieldMapping.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptFieldMapping.ScrollTrack = False
        Me.rptFieldMapping.ShowSelectedCell = True
        Me.rptFieldMapping.Size = New System.Drawing.Size(669, 395)
        Me.rptFieldMapping.SourceDataView = Nothing
        Me.rptFieldMapping.TabIndex = 0
        Me.rptFieldMapping.ToolTipController = Nothing
        Me.rptFieldMapping.WrapCellPointer = False
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.btnAddGap)
        Me.XtraTabPage2.Controls.Add(Me.rptGapProducts)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(774, 401)
        Me.XtraTabPage2.Text = "Gap Products"
        '
        'btnAddGap
        '
        Me.btnAddGap.DefaultButton = False
        Me.btnAddGap.DmsDataControl = Nothing
        Me.btnAddGap.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddGap.Location = New System.Drawing.Point(678, 12)
        Me.btnAddGap.Name = "btnAddGap"
        Me.btnAddGap.Size = New System.Drawing.Size(93, 33)
        Me.btnAddGap.TabIndex = 2
        Me.btnAddGap.Text = "Add New " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Gap Product"
        Me.btnAddGap.UseVisualStyleBackColor = False
        '
        'rptGapProducts
        '
        Me.rptGapProducts.AllowColumnMove = True
        Me.rptGapProducts.AllowSort = True
        Me.rptGapProducts.AllowUpdate = False
        Me.rptGapProducts.AllowUpdateOnBlur = False
        Me.rptGapProducts.AlternatingRows = False
        Me.rptGapProducts.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptGapProducts.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptGapProducts.Appearance.Options.UseBorderColor = True
        Me.rptGapProducts.Appearance.Options.UseFont = True
        Me.rptGapProducts.AutoFilter = True
        Me.rptGapProducts.CaptionHeight = 0
        Me.rptGapProducts.CollapseColor = System.Drawing.Color.Empty
        Me.rptGapProducts.ComboBoxSource = Nothing
        Me.rptGapProducts.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptGapProducts.DataMember = ""
        Me.rptGapProducts.DataSource = Nothing
        Me.rptGapProducts.DataView = Nothing
        DmsData2.NoEvents = False
        DmsData2.OperatingSilent = False
        DmsData2.SessionId = ""
        Me.rptGapProducts.DmsDataControl = DmsData2
        Me.rptGapProducts.ExpandColor = System.Drawing.Color.Empty
        Me.rptGapProducts.ExportInProgress = False
        Me.rptGapProducts.FetchRowStyles = False
        Me.rptGapProducts.FilterBar = False
        Me.rptGapProducts.GroupBar = False
        Me.rptGapProducts.GroupByCaption = Nothing
        Me.rptGapProducts.GroupSummary = DorleVo.DmsReport.GroupFooterMode.NoFooter
        Me.rptGapProducts.Heading = Nothing
        Me.rptGapProducts.Location = New System.Drawing.Point(3, 3)
        Me.rptGapProducts.LookupDataSource = Nothing
        Me.rptGapProducts.MainViewStyle = DorleVo.DmsReport.ViewStyles.None
        Me.rptGapProducts.MarqueeStyle = Nothing
        Me.rptGapProducts.MultiSelect = False
        Me.rptGapProducts.Name = "rptGapProducts"
        Me.rptGapProducts.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptGapProducts.ScrollTrack = False
        Me.rptGapProducts.ShowSelectedCell = True
        Me.rptGapProducts.Size = New System.Drawing.Size(669, 395)
        Me.rptGapProducts.SourceDataView = Nothing
        Me.rptGapProducts.TabIndex = 1
        Me.rptGapProducts.ToolTipController = Nothing
        Me.rptGapProducts.WrapCellPointer = False
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.btnAddService)
        Me.XtraTabPage3.Controls.Add(Me.rptServicePlan)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(774, 401)
        Me.XtraTabPage3.Text = "Service Plan Products"
        '
        'btnAddService
        '
        Me.btnAddService.DefaultButton = False
        Me.btnAddService.DmsDataControl = Nothing
        Me.btnAddService.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddService.Location = New System.Drawing.Point(678, 12)
        Me.btnAddService.Name = "btnAddService"
        Me.btnAddService.Size = New System.Drawing.Size(93, 46)
        Me.btnAddService.TabIndex = 4
        Me.btnAddService.Text = "Add New " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Service Plan " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Products"
        Me.btnAddService.UseVisualStyleBackColor = False
        '
        'rptServicePlan
        '
        Me.rptServicePlan.AllowColumnMove = True
        Me.rptServicePlan.AllowSort = True
        Me.rptServicePlan.AllowUpdate = False
        Me.rptServicePlan.AllowUpdateOnBlur = False
        Me.rptServicePlan.AlternatingRows = False
        Me.rptServicePlan.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptServicePlan.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptServicePlan.Appearance.Options.UseBorderColor = True
        Me.rptServicePlan.Appearance.Options.UseFont = True
        Me.rptServicePlan.AutoFilter = True
        Me.rptServicePlan.CaptionHeight = 0
        Me.rptServicePlan.CollapseColor = System.Drawing.Color.Empty
        Me.rptServicePlan.ComboBoxSource = Nothing
        Me.rptServicePlan.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptServicePlan.DataMember = ""
        Me.rptServicePlan.DataSource = Nothing
        Me.rptServicePlan.DataView = Nothing
        DmsData3.NoEvents = False
        DmsData3.OperatingSilent = False
        DmsData3.SessionId = ""
        Me.rptServicePlan.DmsDataControl = DmsData3
        Me.rptServicePlan.ExpandColor = System.Drawing.Color.Empty
        Me.rptServicePlan.ExportInProgress = False
        Me.rptServicePlan.FetchRowStyles = False
        Me.rptServicePlan.FilterBar = False
        Me.rptServicePlan.GroupBar = False
        Me.rptServicePlan.GroupByCaption = Nothing
        Me.rptServicePlan.GroupSummary = DorleVo.DmsReport.GroupFooterMode.NoFooter
        Me.rptServicePlan.Heading = Nothing
        Me.rptServicePlan.Location = New System.Drawing.Point(3, 3)
        Me.rptServicePlan.LookupDataSource = Nothing
        Me.rptServicePlan.MainViewStyle = DorleVo.DmsReport.ViewStyles.None
        Me.rptServicePlan.MarqueeStyle = Nothing
        Me.rptServicePlan.MultiSelect = False
        Me.rptServicePlan.Name = "rptServicePlan"
        Me.rptServicePlan.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptServicePlan.ScrollTrack = False
        Me.rptServicePlan.ShowSelectedCell = True
        Me.rptServicePlan.Size = New System.Drawing.Size(669, 395)
        Me.rptServicePlan.SourceDataView = Nothing
        Me.rptServicePlan.TabIndex = 3
        Me.rptServicePlan.ToolTipController = Nothing
        Me.rptServicePlan.WrapCellPointer = False
        '
        'frmForce24Setup
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmForce24Setup.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmForce24Setup"
        Me.Text = "Force24 Setup"
        Me.Controls.SetChildIndex(Me.XtraTabControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents XtraTabControl1 As DorleVo.NavTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rptFieldMapping As DorleVo.DmsReport
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnAddMapping As DorleVo.DmsButton
    Friend WithEvents btnAddGap As DorleVo.DmsButton
    Friend WithEvents rptGapProducts As DorleVo.DmsReport
    Friend WithEvents btnAddService As DorleVo.DmsButton
    Friend WithEvents rptServicePlan As DorleVo.DmsReport
End Class
