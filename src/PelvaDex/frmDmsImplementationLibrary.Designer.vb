<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDmsImplementationLibrary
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDmsImplementationLibrary))
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.rptLibrary = New DorleVo.DmsReport()
        Me.btnAdd = New DorleVo.DmsButton()
        Me.btnDeleteLine = New DorleVo.DmsButton()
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
        'rptLibrary
        '
        Me.rptLibrary.AllowColumnMove = True
        Me.rptLibrary.AllowSort = True
        Me.rptLibrary.AllowUpdate = False
        Me.rptLibrary.AllowUpdateOnBlur = False
        Me.rptLibrary.AlternatingRows = False
        Me.rptLibrary.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rptLibrary.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptLibrary.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptLibrary.Appearance.Options.UseBorderColor = True
        Me.rptLibrary.Appearance.Options.UseFont = True
        Me.rptLibrary.AutoFilter = True
        Me.rptLibrary.CacheResults = False
        Me.rptLibrary.CaptionHeight = 0
        Me.rptLibrary.CollapseColor = System.Drawing.Color.Empty
        Me.rptLibrary.ComboBoxSource = Nothing
        Me.rptLibrary.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptLibrary.DataMember = ""
        Me.rptLibrary.DataSource = Nothing
        Me.rptLibrary.DataView = Nothing
        Me.rptLibrary.DisableDefaultRightClick = False
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = Nothing
        Me.rptLibrary.DmsDataControl = clsDmsData1
        Me.rptLibrary.ExpandColor = System.Drawing.Color.Empty
        Me.rptLibrary.ExportInProgress = False
        Me.rptLibrary.FetchRowStyles = False
        Me.rptLibrary.FilterBar = False
        Me.rptLibrary.GroupBar = False
        Me.rptLibrary.GroupByCaption = Nothing
        Me.rptLibrary.GroupSummary = DorleVo.DmsReport.GroupFooterMode.SummaryInTotals
        Me.rptLibrary.Heading = Nothing
        Me.rptLibrary.Location = New System.Drawing.Point(12, 0)
        Me.rptLibrary.LookupDataSource = Nothing
        Me.rptLibrary.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptLibrary.MarqueeStyle = Nothing
        Me.rptLibrary.MultiSelect = False
        Me.rptLibrary.Name = "rptLibrary"
        Me.rptLibrary.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptLibrary.ScrollTrack = False
        Me.rptLibrary.ShowSelectedCell = True
        Me.rptLibrary.Size = New System.Drawing.Size(691, 438)
        Me.rptLibrary.SourceDataView = Nothing
        Me.rptLibrary.TabIndex = 2
        Me.rptLibrary.ToolTipController = Nothing
        Me.rptLibrary.WrapCellPointer = False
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
        Me.btnAdd.ImageOptions.SvgImage = CType(resources.GetObject("btnAdd.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnAdd.Location = New System.Drawing.Point(713, 401)
        Me.btnAdd.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 37)
        Me.btnAdd.TabIndex = 3
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'btnDeleteLine
        '
        Me.btnDeleteLine.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteLine.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnDeleteLine.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnDeleteLine.Appearance.Options.UseBackColor = True
        Me.btnDeleteLine.Appearance.Options.UseForeColor = True
        Me.btnDeleteLine.DefaultButton = False
        Me.btnDeleteLine.DmsDataControl = Nothing
        Me.btnDeleteLine.Enabled = False
        Me.btnDeleteLine.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeleteLine.ImageOptions.Image = CType(resources.GetObject("btnDeleteLine.ImageOptions.Image"), System.Drawing.Image)
        Me.btnDeleteLine.Location = New System.Drawing.Point(713, 344)
        Me.btnDeleteLine.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnDeleteLine.Name = "btnDeleteLine"
        Me.btnDeleteLine.Size = New System.Drawing.Size(75, 37)
        Me.btnDeleteLine.TabIndex = 4
        Me.btnDeleteLine.Text = "Delete"
        Me.btnDeleteLine.UseVisualStyleBackColor = False
        '
        'frmDmsImplementationLibrary
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.btnDeleteLine)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.rptLibrary)
        Me.IconOptions.Icon = CType(resources.GetObject("frmDmsImplementationLibrary.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmDmsImplementationLibrary.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmDmsImplementationLibrary"
        Me.Text = "Library [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.rptLibrary, 0)
        Me.Controls.SetChildIndex(Me.btnAdd, 0)
        Me.Controls.SetChildIndex(Me.btnDeleteLine, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents rptLibrary As DorleVo.DmsReport
    Friend WithEvents btnAdd As DorleVo.DmsButton
    Friend WithEvents btnDeleteLine As DorleVo.DmsButton
End Class
