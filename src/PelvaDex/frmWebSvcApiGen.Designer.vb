<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWebSvcApiGen
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents pnlGen As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Panel1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents Label6 As DorleVo.DmsLabel

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWebSvcApiGen))
        Dim DmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.pnlGen = New DevExpress.XtraEditors.PanelControl()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Panel1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnAdd = New DorleVo.DmsButton()
        Me.btnDelete = New DorleVo.DmsButton()
        Me.rptApiKeys = New DorleVo.DmsReport()
        Me.Label6 = New DorleVo.DmsLabel()
        CType(Me.pnlGen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlGen.SuspendLayout()
        CType(Me.Panel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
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
        'pnlGen
        '
        Me.pnlGen.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlGen.Controls.Add(Me.Label1)
        Me.pnlGen.Location = New System.Drawing.Point(8, 8)
        Me.pnlGen.Name = "pnlGen"
        Me.pnlGen.Size = New System.Drawing.Size(1019, 64)
        Me.pnlGen.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Appearance.Options.UseFont = True
        Me.Label1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(848, 40)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "This utility enables you generate an Web Service API key that can be used to inte" &
    "rface with Navigator across the internet at https://api.example."
        Me.Label1.TextAlign = Nothing
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.btnAdd)
        Me.Panel1.Controls.Add(Me.btnDelete)
        Me.Panel1.Controls.Add(Me.rptApiKeys)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Location = New System.Drawing.Point(8, 78)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1019, 662)
        Me.Panel1.TabIndex = 2
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAdd.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAdd.Appearance.Options.UseBackColor = True
        Me.btnAdd.Appearance.Options.UseForeColor = True
        Me.btnAdd.DefaultButton = False
        Me.btnAdd.DmsDataControl = Nothing
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Location = New System.Drawing.Point(924, 622)
        Me.btnAdd.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 3
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'btnDelete
        '
        Me.btnDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelete.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDelete.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnDelete.Appearance.Options.UseBackColor = True
        Me.btnDelete.Appearance.Options.UseForeColor = True
        Me.btnDelete.DefaultButton = False
        Me.btnDelete.DmsDataControl = Nothing
        Me.btnDelete.Enabled = False
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Location = New System.Drawing.Point(924, 573)
        Me.btnDelete.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 4
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'rptApiKeys
        '
        Me.rptApiKeys.AllowColumnMove = True
        Me.rptApiKeys.AllowSort = True
        Me.rptApiKeys.AllowUpdate = False
        Me.rptApiKeys.AllowUpdateOnBlur = False
        Me.rptApiKeys.AlternatingRows = False
        Me.rptApiKeys.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rptApiKeys.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptApiKeys.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptApiKeys.Appearance.Options.UseBorderColor = True
        Me.rptApiKeys.Appearance.Options.UseFont = True
        Me.rptApiKeys.AutoFilter = True
        Me.rptApiKeys.CacheResults = False
        Me.rptApiKeys.CaptionHeight = 0
        Me.rptApiKeys.CollapseColor = System.Drawing.Color.Empty
        Me.rptApiKeys.ComboBoxSource = Nothing
        Me.rptApiKeys.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptApiKeys.DataMember = ""
        Me.rptApiKeys.DataSource = Nothing
        Me.rptApiKeys.DataView = Nothing
        Me.rptApiKeys.DisableDefaultRightClick = False
        DmsData1.NoEvents = False
        DmsData1.OperatingSilent = False
        DmsData1.SessionId = Nothing
        Me.rptApiKeys.DmsDataControl = DmsData1
        Me.rptApiKeys.ExpandColor = System.Drawing.Color.Empty
        Me.rptApiKeys.ExportInProgress = False
        Me.rptApiKeys.FetchRowStyles = False
        Me.rptApiKeys.FilterBar = False
        Me.rptApiKeys.GroupBar = False
        Me.rptApiKeys.GroupByCaption = Nothing
        Me.rptApiKeys.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Always
        Me.rptApiKeys.Heading = Nothing
        Me.rptApiKeys.Location = New System.Drawing.Point(16, 41)
        Me.rptApiKeys.LookupDataSource = Nothing
        Me.rptApiKeys.MainViewStyle = DorleVo.DmsReport.ViewStyles.DisplayTable
        Me.rptApiKeys.MarqueeStyle = Nothing
        Me.rptApiKeys.MultiSelect = False
        Me.rptApiKeys.Name = "rptApiKeys"
        Me.rptApiKeys.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptApiKeys.ScrollTrack = False
        Me.rptApiKeys.ShowSelectedCell = True
        Me.rptApiKeys.Size = New System.Drawing.Size(891, 606)
        Me.rptApiKeys.SourceDataView = Nothing
        Me.rptApiKeys.TabIndex = 2
        Me.rptApiKeys.ToolTipController = Nothing
        Me.rptApiKeys.WrapCellPointer = False
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(16, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(229, 13)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Keys In Use (double-click to display full API key)"
        Me.Label6.TextAlign = Nothing
        '
        'frmWebSvcApiGen
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1035, 748)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pnlGen)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmWebSvcApiGen.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmWebSvcApiGen.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmWebSvcApiGen"
        Me.Text = "Navigator Web Service Api Key Generator [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.pnlGen, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        CType(Me.pnlGen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlGen.ResumeLayout(False)
        CType(Me.Panel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents rptApiKeys As DorleVo.DmsReport
    Friend WithEvents btnAdd As DorleVo.DmsButton
    Friend WithEvents btnDelete As DorleVo.DmsButton
End Class
