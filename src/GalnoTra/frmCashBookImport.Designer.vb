<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCashBookImport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCashBookImport))
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Dim clsDmsData2 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.btnImport = New DorleVo.DmsButton()
        Me.rptTransactions = New DorleVo.DmsReport()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.rptMap = New DorleVo.DmsReport()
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
        'DmsButton1
        '
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.ImageOptions.SvgImage = CType(resources.GetObject("DmsButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.DmsButton1.Location = New System.Drawing.Point(912, 12)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(143, 54)
        Me.DmsButton1.TabIndex = 4
        Me.DmsButton1.Text = "Choose File"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'btnImport
        '
        Me.btnImport.DefaultButton = False
        Me.btnImport.DmsDataControl = Nothing
        Me.btnImport.Enabled = False
        Me.btnImport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnImport.ImageOptions.SvgImage = CType(resources.GetObject("DmsButton2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnImport.Location = New System.Drawing.Point(912, 82)
        Me.btnImport.Name = "btnImport"
        Me.btnImport.Size = New System.Drawing.Size(143, 54)
        Me.btnImport.TabIndex = 5
        Me.btnImport.Text = "Import"
        Me.btnImport.UseVisualStyleBackColor = False
        '
        'rptTransactions
        '
        Me.rptTransactions.AllowColumnMove = True
        Me.rptTransactions.AllowSort = True
        Me.rptTransactions.AllowUpdate = False
        Me.rptTransactions.AllowUpdateOnBlur = False
        Me.rptTransactions.AlternatingRows = False
        Me.rptTransactions.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptTransactions.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptTransactions.Appearance.Options.UseBorderColor = True
        Me.rptTransactions.Appearance.Options.UseFont = True
        Me.rptTransactions.AutoFilter = True
        Me.rptTransactions.CaptionHeight = 0
        Me.rptTransactions.CollapseColor = System.Drawing.Color.Empty
        Me.rptTransactions.ComboBoxSource = Nothing
        Me.rptTransactions.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptTransactions.DataMember = ""
        Me.rptTransactions.DataSource = Nothing
        Me.rptTransactions.DataView = Nothing
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = ""
        Me.rptTransactions.DmsDataControl = clsDmsData1
        Me.rptTransactions.ExpandColor = System.Drawing.Color.Empty
        Me.rptTransactions.ExportInProgress = False
        Me.rptTransactions.FetchRowStyles = False
        Me.rptTransactions.FilterBar = False
        Me.rptTransactions.GroupBar = False
        Me.rptTransactions.GroupByCaption = Nothing
        Me.rptTransactions.GroupSummary = DorleVo.DmsReport.GroupFooterMode.None
        Me.rptTransactions.Heading = Nothing
        Me.rptTransactions.Location = New System.Drawing.Point(12, 12)
        Me.rptTransactions.LookupDataSource = Nothing
        Me.rptTransactions.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptTransactions.MarqueeStyle = Nothing
        Me.rptTransactions.MultiSelect = False
        Me.rptTransactions.Name = "rptTransactions"
        Me.rptTransactions.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptTransactions.ScrollTrack = False
        Me.rptTransactions.ShowSelectedCell = True
        Me.rptTransactions.Size = New System.Drawing.Size(879, 347)
        Me.rptTransactions.SourceDataView = Nothing
        Me.rptTransactions.TabIndex = 7
        Me.rptTransactions.ToolTipController = Nothing
        Me.rptTransactions.WrapCellPointer = False
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(23, 381)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(46, 13)
        Me.DmsLabel1.TabIndex = 8
        Me.DmsLabel1.Text = "Data Map"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'rptMap
        '
        Me.rptMap.AllowColumnMove = True
        Me.rptMap.AllowSort = True
        Me.rptMap.AllowUpdate = False
        Me.rptMap.AllowUpdateOnBlur = False
        Me.rptMap.AlternatingRows = False
        Me.rptMap.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptMap.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptMap.Appearance.Options.UseBorderColor = True
        Me.rptMap.Appearance.Options.UseFont = True
        Me.rptMap.AutoFilter = True
        Me.rptMap.CaptionHeight = 0
        Me.rptMap.CollapseColor = System.Drawing.Color.Empty
        Me.rptMap.ComboBoxSource = Nothing
        Me.rptMap.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptMap.DataMember = ""
        Me.rptMap.DataSource = Nothing
        Me.rptMap.DataView = Nothing
        clsDmsData2.NoEvents = False
        clsDmsData2.OperatingSilent = False
        clsDmsData2.SessionId = ""
        Me.rptMap.DmsDataControl = clsDmsData2
        Me.rptMap.ExpandColor = System.Drawing.Color.Empty
        Me.rptMap.ExportInProgress = False
        Me.rptMap.FetchRowStyles = False
        Me.rptMap.FilterBar = False
        Me.rptMap.GroupBar = False
        Me.rptMap.GroupByCaption = Nothing
        Me.rptMap.GroupSummary = DorleVo.DmsReport.GroupFooterMode.None
        Me.rptMap.Heading = Nothing
        Me.rptMap.Location = New System.Drawing.Point(23, 400)
        Me.rptMap.LookupDataSource = Nothing
        Me.rptMap.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptMap.MarqueeStyle = Nothing
        Me.rptMap.MultiSelect = False
        Me.rptMap.Name = "rptMap"
        Me.rptMap.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptMap.ScrollTrack = False
        Me.rptMap.ShowSelectedCell = True
        Me.rptMap.Size = New System.Drawing.Size(243, 169)
        Me.rptMap.SourceDataView = Nothing
        Me.rptMap.TabIndex = 9
        Me.rptMap.ToolTipController = Nothing
        Me.rptMap.WrapCellPointer = False
        '
        'frmCashBookImport
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1187, 581)
        Me.Controls.Add(Me.rptMap)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.rptTransactions)
        Me.Controls.Add(Me.btnImport)
        Me.Controls.Add(Me.DmsButton1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmCashBookImport.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmCashBookImport"
        Me.Text = "Import Bank Statement"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.Controls.SetChildIndex(Me.btnImport, 0)
        Me.Controls.SetChildIndex(Me.rptTransactions, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.rptMap, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents btnImport As DorleVo.DmsButton
    Friend WithEvents rptTransactions As DorleVo.DmsReport
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents rptMap As DorleVo.DmsReport
End Class
