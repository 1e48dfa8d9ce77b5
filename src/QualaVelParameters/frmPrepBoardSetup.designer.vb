<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrepBoardSetup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPrepBoardSetup))
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.DmsReport1 = New DorleVo.DmsReport()
        Me.DmsGroupControl1 = New DorleVo.DmsGroupControl()
        Me.btnRemove = New DorleVo.DmsButton()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.btnClose = New DorleVo.DmsButton()
        CType(Me.DmsGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DmsGroupControl1.SuspendLayout()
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
        'DmsReport1
        '
        Me.DmsReport1.AllowColumnMove = True
        Me.DmsReport1.AllowSort = True
        Me.DmsReport1.AllowUpdate = False
        Me.DmsReport1.AllowUpdateOnBlur = False
        Me.DmsReport1.AlternatingRows = False
        Me.DmsReport1.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.DmsReport1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsReport1.Appearance.Options.UseBorderColor = True
        Me.DmsReport1.Appearance.Options.UseFont = True
        Me.DmsReport1.AutoFilter = True
        Me.DmsReport1.CaptionHeight = 0
        Me.DmsReport1.CollapseColor = System.Drawing.Color.Empty
        Me.DmsReport1.ComboBoxSource = Nothing
        Me.DmsReport1.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport1.DataMember = ""
        Me.DmsReport1.DataSource = Nothing
        Me.DmsReport1.DataView = Nothing
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = Nothing
        Me.DmsReport1.DmsDataControl = clsDmsData1
        Me.DmsReport1.ExpandColor = System.Drawing.Color.Empty
        Me.DmsReport1.ExportInProgress = False
        Me.DmsReport1.FetchRowStyles = False
        Me.DmsReport1.FilterBar = False
        Me.DmsReport1.GroupBar = False
        Me.DmsReport1.GroupByCaption = Nothing
        Me.DmsReport1.GroupSummary = DorleVo.DmsReport.GroupFooterMode.All
        Me.DmsReport1.Heading = Nothing
        Me.DmsReport1.Location = New System.Drawing.Point(7, 26)
        Me.DmsReport1.LookupDataSource = Nothing
        Me.DmsReport1.MainViewStyle = DorleVo.DmsReport.ViewStyles.Detail
        Me.DmsReport1.MarqueeStyle = Nothing
        Me.DmsReport1.MultiSelect = False
        Me.DmsReport1.Name = "DmsReport1"
        Me.DmsReport1.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport1.ScrollTrack = False
        Me.DmsReport1.ShowSelectedCell = True
        Me.DmsReport1.Size = New System.Drawing.Size(368, 334)
        Me.DmsReport1.SourceDataView = Nothing
        Me.DmsReport1.TabIndex = 1
        Me.DmsReport1.ToolTipController = Nothing
        Me.DmsReport1.WrapCellPointer = False
        '
        'DmsGroupControl1
        '
        Me.DmsGroupControl1.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.DmsGroupControl1.Appearance.Options.UseBackColor = True
        Me.DmsGroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DmsGroupControl1.AppearanceCaption.ForeColor = System.Drawing.Color.White
        Me.DmsGroupControl1.AppearanceCaption.Options.UseFont = True
        Me.DmsGroupControl1.AppearanceCaption.Options.UseForeColor = True
        Me.DmsGroupControl1.Controls.Add(Me.btnRemove)
        Me.DmsGroupControl1.Controls.Add(Me.DmsButton1)
        Me.DmsGroupControl1.Controls.Add(Me.DmsReport1)
        Me.DmsGroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.DmsGroupControl1.Name = "DmsGroupControl1"
        Me.DmsGroupControl1.Padding = New System.Windows.Forms.Padding(2)
        Me.DmsGroupControl1.Size = New System.Drawing.Size(675, 367)
        Me.DmsGroupControl1.TabIndex = 2
        Me.DmsGroupControl1.Text = "Global Prep Board Additional Items"
        '
        'btnRemove
        '
        Me.btnRemove.Appearance.BackColor = System.Drawing.Color.SkyBlue
        Me.btnRemove.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnRemove.Appearance.Options.UseBackColor = True
        Me.btnRemove.Appearance.Options.UseForeColor = True
        Me.btnRemove.DefaultButton = False
        Me.btnRemove.DmsDataControl = Nothing
        Me.btnRemove.Enabled = False
        Me.btnRemove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRemove.ImageOptions.SvgImage = CType(resources.GetObject("btnRemove.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnRemove.Location = New System.Drawing.Point(571, 100)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(84, 39)
        Me.btnRemove.TabIndex = 3
        Me.btnRemove.Text = "Remove"
        Me.btnRemove.UseVisualStyleBackColor = False
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.BackColor = System.Drawing.Color.SkyBlue
        Me.DmsButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.DmsButton1.Appearance.Options.UseBackColor = True
        Me.DmsButton1.Appearance.Options.UseForeColor = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.ImageOptions.SvgImage = CType(resources.GetObject("DmsButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.DmsButton1.Location = New System.Drawing.Point(571, 39)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(84, 39)
        Me.DmsButton1.TabIndex = 2
        Me.DmsButton1.Text = "Add"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Appearance.BackColor = System.Drawing.Color.SeaGreen
        Me.btnClose.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnClose.Appearance.Options.UseBackColor = True
        Me.btnClose.Appearance.Options.UseForeColor = True
        Me.btnClose.DefaultButton = True
        Me.btnClose.DmsDataControl = Nothing
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.ImageOptions.SvgImage = CType(resources.GetObject("btnClose.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnClose.Location = New System.Drawing.Point(811, 476)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(84, 39)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'frmPrepBoardSetup
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(907, 551)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.DmsGroupControl1)
        Me.IconOptions.Icon = CType(resources.GetObject("frmPrepBoardSetup.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmPrepBoardSetup.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmPrepBoardSetup"
        Me.Text = "Prep Board Setup"
        Me.Controls.SetChildIndex(Me.DmsGroupControl1, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        CType(Me.DmsGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DmsGroupControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DmsReport1 As DorleVo.DmsReport
    Friend WithEvents DmsGroupControl1 As DorleVo.DmsGroupControl
    Friend WithEvents btnRemove As DorleVo.DmsButton
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents btnClose As DorleVo.DmsButton
End Class
