<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPurchaseLedgerRebuildBacs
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPurchaseLedgerRebuildBacs))
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.lblBatch = New DorleVo.DmsLabel()
        Me.txtBatch = New DorleVo.DmsTextBox()
        Me.btnRebuildBacs = New DorleVo.DmsButton()
        Me.DmsReport1 = New DorleVo.DmsReport()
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
        'lblBatch
        '
        Me.lblBatch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBatch.ImageAlign = Nothing
        Me.lblBatch.Location = New System.Drawing.Point(42, 63)
        Me.lblBatch.Name = "lblBatch"
        Me.lblBatch.Size = New System.Drawing.Size(27, 13)
        Me.lblBatch.TabIndex = 2
        Me.lblBatch.Text = "Batch"
        Me.lblBatch.TextAlign = Nothing
        '
        'txtBatch
        '
        Me.txtBatch.AIPrompt = ""
        Me.txtBatch.Amc = 1
        Me.txtBatch.DmsDataControl = Nothing
        Me.txtBatch.HintText = ""
        Me.txtBatch.IsModified = False
        Me.txtBatch.IsSage = False
        Me.txtBatch.Location = New System.Drawing.Point(91, 63)
        Me.txtBatch.MultiLine = False
        Me.txtBatch.MultiLineSeperator = "ü"
        Me.txtBatch.Name = "txtBatch"
        Me.txtBatch.Padding = New System.Windows.Forms.Padding(1)
        Me.txtBatch.Password = False
        Me.txtBatch.ReadOnly = False
        Me.txtBatch.RecordName = "BACS"
        Me.txtBatch.SelectionStart = 0
        Me.txtBatch.Size = New System.Drawing.Size(102, 26)
        Me.txtBatch.Svmc = 0
        Me.txtBatch.TabIndex = 3
        Me.txtBatch.Type = DorleVo.DmsTextBox.DataType.STRING
        Me.txtBatch.Vmc = 0
        Me.txtBatch.WordWrap = False
        '
        'btnRebuildBacs
        '
        Me.btnRebuildBacs.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnRebuildBacs.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnRebuildBacs.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnRebuildBacs.Appearance.Options.UseBackColor = True
        Me.btnRebuildBacs.Appearance.Options.UseBorderColor = True
        Me.btnRebuildBacs.Appearance.Options.UseForeColor = True
        Me.btnRebuildBacs.Appearance.Options.UseTextOptions = True
        Me.btnRebuildBacs.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnRebuildBacs.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnRebuildBacs.AppearanceHovered.Options.UseBackColor = True
        Me.btnRebuildBacs.AppearanceHovered.Options.UseForeColor = True
        Me.btnRebuildBacs.DefaultButton = False
        Me.btnRebuildBacs.DmsDataControl = Nothing
        Me.btnRebuildBacs.Location = New System.Drawing.Point(233, 66)
        Me.btnRebuildBacs.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnRebuildBacs.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnRebuildBacs.Name = "btnRebuildBacs"
        Me.btnRebuildBacs.Size = New System.Drawing.Size(75, 23)
        Me.btnRebuildBacs.TabIndex = 4
        Me.btnRebuildBacs.Text = "Rebuild BACS"
        Me.btnRebuildBacs.UseVisualStyleBackColor = False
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
        Me.DmsReport1.CacheResults = False
        Me.DmsReport1.CaptionHeight = 0
        Me.DmsReport1.CollapseColor = System.Drawing.Color.Empty
        Me.DmsReport1.ComboBoxSource = Nothing
        Me.DmsReport1.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport1.DataMember = ""
        Me.DmsReport1.DataSource = Nothing
        Me.DmsReport1.DataView = Nothing
        Me.DmsReport1.DisableDefaultRightClick = False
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
        Me.DmsReport1.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Visible
        Me.DmsReport1.Heading = Nothing
        Me.DmsReport1.Location = New System.Drawing.Point(42, 114)
        Me.DmsReport1.LookupDataSource = Nothing
        Me.DmsReport1.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.DmsReport1.MarqueeStyle = Nothing
        Me.DmsReport1.MultiSelect = False
        Me.DmsReport1.Name = "DmsReport1"
        Me.DmsReport1.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport1.ScrollTrack = False
        Me.DmsReport1.ShowSelectedCell = False
        Me.DmsReport1.Size = New System.Drawing.Size(478, 200)
        Me.DmsReport1.SourceDataView = Nothing
        Me.DmsReport1.TabIndex = 5
        Me.DmsReport1.TimeAwareColouring = False
        Me.DmsReport1.ToolTipController = Nothing
        Me.DmsReport1.Visible = False
        Me.DmsReport1.WrapCellPointer = False
        '
        'frmPurchaseLedgerRebuildBacs
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.DmsReport1)
        Me.Controls.Add(Me.btnRebuildBacs)
        Me.Controls.Add(Me.txtBatch)
        Me.Controls.Add(Me.lblBatch)
        Me.IconOptions.Icon = CType(resources.GetObject("frmPurchaseLedgerRebuildBacs.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmPurchaseLedgerRebuildBacs.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmPurchaseLedgerRebuildBacs"
        Me.Text = "frmPurchaseLedgerRebuildBacs [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.lblBatch, 0)
        Me.Controls.SetChildIndex(Me.txtBatch, 0)
        Me.Controls.SetChildIndex(Me.btnRebuildBacs, 0)
        Me.Controls.SetChildIndex(Me.DmsReport1, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents lblBatch As DorleVo.DmsLabel
    Friend WithEvents txtBatch As DorleVo.DmsTextBox
    Friend WithEvents btnRebuildBacs As DorleVo.DmsButton
    Friend WithEvents DmsReport1 As DorleVo.DmsReport
End Class
