<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEditEquipment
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEditEquipment))
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim clsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.XtraTabControl1 = New DorleVo.NavTabControl()
        Me.StandardEquipmentTab = New DevExpress.XtraTab.XtraTabPage()
        Me.btnAddStandard = New DorleVo.DmsButton()
        Me.rptStandardEquipment = New DorleVo.DmsReport()
        Me.OptionalEquipmentTab = New DevExpress.XtraTab.XtraTabPage()
        Me.btnAddOptional = New DorleVo.DmsButton()
        Me.rptOptionalEquipment = New DorleVo.DmsReport()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.StandardEquipmentTab.SuspendLayout()
        Me.OptionalEquipmentTab.SuspendLayout()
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
        Me.XtraTabControl1.SelectedTabPage = Me.StandardEquipmentTab
        Me.XtraTabControl1.Size = New System.Drawing.Size(776, 426)
        Me.XtraTabControl1.TabIndex = 2
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.StandardEquipmentTab, Me.OptionalEquipmentTab})
        '
        'StandardEquipmentTab
        '
        Me.StandardEquipmentTab.Controls.Add(Me.btnAddStandard)
        Me.StandardEquipmentTab.Controls.Add(Me.rptStandardEquipment)
        Me.StandardEquipmentTab.Name = "StandardEquipmentTab"
        Me.StandardEquipmentTab.Size = New System.Drawing.Size(774, 401)
        Me.StandardEquipmentTab.Text = "Standard Equipment"
        '
        'btnAddStandard
        '
        Me.btnAddStandard.DefaultButton = False
        Me.btnAddStandard.DmsDataControl = Nothing
        Me.btnAddStandard.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddStandard.Location = New System.Drawing.Point(646, 35)
        Me.btnAddStandard.Name = "btnAddStandard"
        Me.btnAddStandard.Size = New System.Drawing.Size(113, 48)
        Me.btnAddStandard.TabIndex = 1
        Me.btnAddStandard.Text = "Add " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Standard Equipment"
        Me.btnAddStandard.UseVisualStyleBackColor = False
        '
        'rptStandardEquipment
        '
        Me.rptStandardEquipment.AllowColumnMove = True
        Me.rptStandardEquipment.AllowSort = True
        Me.rptStandardEquipment.AllowUpdate = False
        Me.rptStandardEquipment.AllowUpdateOnBlur = False
        Me.rptStandardEquipment.AlternatingRows = False
        Me.rptStandardEquipment.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptStandardEquipment.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptStandardEquipment.Appearance.Options.UseBorderColor = True
        Me.rptStandardEquipment.Appearance.Options.UseFont = True
        Me.rptStandardEquipment.AutoFilter = True
        Me.rptStandardEquipment.CaptionHeight = 0
        Me.rptStandardEquipment.CollapseColor = System.Drawing.Color.Empty
        Me.rptStandardEquipment.ComboBoxSource = Nothing
        Me.rptStandardEquipment.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptStandardEquipment.DataMember = ""
        Me.rptStandardEquipment.DataSource = Nothing
        Me.rptStandardEquipment.DataView = Nothing
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = ""
        Me.rptStandardEquipment.DmsDataControl = clsDmsData1
        Me.rptStandardEquipment.ExpandColor = System.Drawing.Color.Empty
        Me.rptStandardEquipment.ExportInProgress = False
        Me.rptStandardEquipment.FetchRowStyles = False
        Me.rptStandardEquipment.FilterBar = False
        Me.rptStandardEquipment.GroupBar = False
        Me.rptStandardEquipment.GroupByCaption = Nothing
        Me.rptStandardEquipment.GroupSummary = DorleVo.DmsReport.GroupFooterMode.AllVisible
        Me.rptStandardEquipment.Heading = Nothing
        Me.rptStandardEquipment.Location = New System.Drawing.Point(15, 15)
        Me.rptStandardEquipment.LookupDataSource = Nothing
        Me.rptStandardEquipment.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptStandardEquipment.MarqueeStyle = Nothing
        Me.rptStandardEquipment.MultiSelect = False
        Me.rptStandardEquipment.Name = "rptStandardEquipment"
        Me.rptStandardEquipment.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptStandardEquipment.ScrollTrack = False
        Me.rptStandardEquipment.ShowSelectedCell = True
        Me.rptStandardEquipment.Size = New System.Drawing.Size(625, 361)
        Me.rptStandardEquipment.SourceDataView = Nothing
        Me.rptStandardEquipment.TabIndex = 0
        Me.rptStandardEquipment.ToolTipController = Nothing
        Me.rptStandardEquipment.WrapCellPointer = False
        '
        'OptionalEquipmentTab
        '
        Me.OptionalEquipmentTab.Controls.Add(Me.btnAddOptional)
        Me.OptionalEquipmentTab.Controls.Add(Me.rptOptionalEquipment)
        Me.OptionalEquipmentTab.Name = "OptionalEquipmentTab"
        Me.OptionalEquipmentTab.Size = New System.Drawing.Size(774, 401)
        Me.OptionalEquipmentTab.Text = "Optional Equipment"
        '
        'btnAddOptional
        '
        Me.btnAddOptional.DefaultButton = False
        Me.btnAddOptional.DmsDataControl = Nothing
        Me.btnAddOptional.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddOptional.Location = New System.Drawing.Point(646, 35)
        Me.btnAddOptional.Name = "btnAddOptional"
        Me.btnAddOptional.Size = New System.Drawing.Size(113, 48)
        Me.btnAddOptional.TabIndex = 3
        Me.btnAddOptional.Text = "Add" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Optional Equipment"
        Me.btnAddOptional.UseVisualStyleBackColor = False
        '
        'rptOptionalEquipment
        '
        Me.rptOptionalEquipment.AllowColumnMove = True
        Me.rptOptionalEquipment.AllowSort = True
        Me.rptOptionalEquipment.AllowUpdate = False
        Me.rptOptionalEquipment.AllowUpdateOnBlur = False
        Me.rptOptionalEquipment.AlternatingRows = False
        Me.rptOptionalEquipment.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptOptionalEquipment.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptOptionalEquipment.Appearance.Options.UseBorderColor = True
        Me.rptOptionalEquipment.Appearance.Options.UseFont = True
        Me.rptOptionalEquipment.AutoFilter = True
        Me.rptOptionalEquipment.CaptionHeight = 0
        Me.rptOptionalEquipment.CollapseColor = System.Drawing.Color.Empty
        Me.rptOptionalEquipment.ComboBoxSource = Nothing
        Me.rptOptionalEquipment.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptOptionalEquipment.DataMember = ""
        Me.rptOptionalEquipment.DataSource = Nothing
        Me.rptOptionalEquipment.DataView = Nothing
        clsDmsData2.NoEvents = False
        clsDmsData2.OperatingSilent = False
        clsDmsData2.SessionId = ""
        Me.rptOptionalEquipment.DmsDataControl = clsDmsData2
        Me.rptOptionalEquipment.ExpandColor = System.Drawing.Color.Empty
        Me.rptOptionalEquipment.ExportInProgress = False
        Me.rptOptionalEquipment.FetchRowStyles = False
        Me.rptOptionalEquipment.FilterBar = False
        Me.rptOptionalEquipment.GroupBar = False
        Me.rptOptionalEquipment.GroupByCaption = Nothing
        Me.rptOptionalEquipment.GroupSummary = DorleVo.DmsReport.GroupFooterMode.AllVisible
        Me.rptOptionalEquipment.Heading = Nothing
        Me.rptOptionalEquipment.Location = New System.Drawing.Point(15, 15)
        Me.rptOptionalEquipment.LookupDataSource = Nothing
        Me.rptOptionalEquipment.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptOptionalEquipment.MarqueeStyle = Nothing
        Me.rptOptionalEquipment.MultiSelect = False
        Me.rptOptionalEquipment.Name = "rptOptionalEquipment"
        Me.rptOptionalEquipment.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptOptionalEquipment.ScrollTrack = False
        Me.rptOptionalEquipment.ShowSelectedCell = True
        Me.rptOptionalEquipment.Size = New System.Drawing.Size(625, 361)
        Me.rptOptionalEquipment.SourceDataView = Nothing
        Me.rptOptionalEquipment.TabIndex = 2
        Me.rptOptionalEquipment.ToolTipController = Nothing
        Me.rptOptionalEquipment.WrapCellPointer = False
        '
        'frmEditEquipment
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(803, 450)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmEditEquipment.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmEditEquipment"
        Me.Text = "View Vehicle Equipment"
        Me.Controls.SetChildIndex(Me.XtraTabControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.StandardEquipmentTab.ResumeLayout(False)
        Me.OptionalEquipmentTab.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents XtraTabControl1 As DorleVo.NavTabControl
    Friend WithEvents StandardEquipmentTab As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents OptionalEquipmentTab As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents rptStandardEquipment As DorleVo.DmsReport
    Friend WithEvents btnAddStandard As DorleVo.DmsButton
    Friend WithEvents btnAddOptional As DorleVo.DmsButton
    Friend WithEvents rptOptionalEquipment As DorleVo.DmsReport
End Class
