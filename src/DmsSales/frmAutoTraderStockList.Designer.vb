<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAutoTraderStockList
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAutoTraderStockList))
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.DmsReact1 = New DorleVo.DmsReact()
        Me.DmsButton1 = New DorleVo.DmsButton()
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
        'DmsReact1
        '
        Me.DmsReact1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DmsReact1.DmsDataControl = Nothing
        Me.DmsReact1.Location = New System.Drawing.Point(12, 2)
        Me.DmsReact1.Mode = "PROD"
        Me.DmsReact1.Name = "DmsReact1"
        Me.DmsReact1.RecordName = Nothing
        Me.DmsReact1.Routine = "AUTOTRADER.STOCKLIST"
        Me.DmsReact1.Size = New System.Drawing.Size(1077, 321)
        Me.DmsReact1.TabIndex = 2
        Me.DmsReact1.User = Nothing
        '
        'DmsButton1
        '
        Me.DmsButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(418, 329)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(110, 23)
        Me.DmsButton1.TabIndex = 3
        Me.DmsButton1.Text = "Update Prices"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'DmsReport1
        '
        Me.DmsReport1.AllowColumnMove = True
        Me.DmsReport1.AllowSort = True
        Me.DmsReport1.AllowUpdate = False
        Me.DmsReport1.AllowUpdateOnBlur = False
        Me.DmsReport1.AlternatingRows = False
        Me.DmsReport1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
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
        clsDmsData1.SessionId = ""
        Me.DmsReport1.DmsDataControl = clsDmsData1
        Me.DmsReport1.ExpandColor = System.Drawing.Color.Empty
        Me.DmsReport1.ExportInProgress = False
        Me.DmsReport1.FetchRowStyles = False
        Me.DmsReport1.FilterBar = False
        Me.DmsReport1.GroupBar = False
        Me.DmsReport1.GroupByCaption = Nothing
        Me.DmsReport1.GroupSummary = DorleVo.DmsReport.GroupFooterMode.None
        Me.DmsReport1.Heading = Nothing
        Me.DmsReport1.Location = New System.Drawing.Point(12, 329)
        Me.DmsReport1.LookupDataSource = Nothing
        Me.DmsReport1.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.DmsReport1.MarqueeStyle = Nothing
        Me.DmsReport1.MultiSelect = False
        Me.DmsReport1.Name = "DmsReport1"
        Me.DmsReport1.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport1.ScrollTrack = False
        Me.DmsReport1.ShowSelectedCell = True
        Me.DmsReport1.Size = New System.Drawing.Size(400, 225)
        Me.DmsReport1.SourceDataView = Nothing
        Me.DmsReport1.TabIndex = 4
        Me.DmsReport1.ToolTipController = Nothing
        Me.DmsReport1.WrapCellPointer = False
        '
        'frmAutoTraderStockList
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1126, 566)
        Me.Controls.Add(Me.DmsReport1)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.DmsReact1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.IconOptions.Icon = CType(resources.GetObject("frmAutoTraderStockList.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmAutoTraderStockList"
        Me.Text = "frmAutoTraderStockList"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.DmsReact1, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.Controls.SetChildIndex(Me.DmsReport1, 0)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DmsReact1 As DorleVo.DmsReact
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents DmsReport1 As DorleVo.DmsReport
End Class
