<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAssetSearch
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents btnSearchAsset As DorleVo.DmsButton
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox

    'REQUIRED BY THE VISUAL BASIC DESIGNER
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAssetSearch))
        Me.btnSearchAsset = New DorleVo.DmsButton()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.rptSearchAsset = New DorleVo.DmsReport()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 339)
        Me.StatusBar1.Size = New System.Drawing.Size(98, 0)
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
        'btnSearchAsset
        '
        Me.btnSearchAsset.DefaultButton = True
        Me.btnSearchAsset.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearchAsset.Location = New System.Drawing.Point(518, 17)
        Me.btnSearchAsset.Name = "btnSearchAsset"
        Me.btnSearchAsset.Size = New System.Drawing.Size(75, 23)
        Me.btnSearchAsset.TabIndex = 3
        Me.btnSearchAsset.Text = "Search"
        Me.btnSearchAsset.UseVisualStyleBackColor = False
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(334, 17)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Search"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(176, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 2
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.NUMERIC
        Me.DmsTextBox1.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(78, 17)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Search"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(176, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 1
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.INTEGER
        Me.DmsTextBox2.Vmc = 0
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(22, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 13)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "RegNo"
        Me.Label1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(278, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "FleetNo"
        Me.Label2.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(22, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Maint Ord"
        Me.Label3.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 9
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(78, 49)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Search"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(176, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 8
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.INTEGER
        Me.DmsTextBox3.Vmc = 0
        '
        'rptSearchAsset
        '
        Me.rptSearchAsset.AllowColumnMove = True
        Me.rptSearchAsset.AllowSort = True
        Me.rptSearchAsset.AllowUpdate = False
        Me.rptSearchAsset.AllowUpdateOnBlur = False
        Me.rptSearchAsset.AlternatingRows = False
        Me.rptSearchAsset.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rptSearchAsset.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptSearchAsset.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptSearchAsset.Appearance.Options.UseBorderColor = True
        Me.rptSearchAsset.Appearance.Options.UseFont = True
        Me.rptSearchAsset.AutoFilter = True
        Me.rptSearchAsset.CaptionHeight = 0
        Me.rptSearchAsset.CollapseColor = System.Drawing.Color.Empty
        Me.rptSearchAsset.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptSearchAsset.DataMember = ""
        Me.rptSearchAsset.DataSource = Nothing
        Me.rptSearchAsset.DataView = Nothing
        Me.rptSearchAsset.DmsDataControl = Nothing
        Me.rptSearchAsset.ExpandColor = System.Drawing.Color.Empty
        Me.rptSearchAsset.FetchRowStyles = False
        Me.rptSearchAsset.FilterBar = False
        Me.rptSearchAsset.GroupBar = False
        Me.rptSearchAsset.GroupByCaption = Nothing
        Me.rptSearchAsset.GroupSummary = DorleVo.DmsReport.GroupFooterMode.SumOnly
        Me.rptSearchAsset.Heading = Nothing
        Me.rptSearchAsset.Location = New System.Drawing.Point(9, 93)
        Me.rptSearchAsset.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.rptSearchAsset.MarqueeStyle = Nothing
        Me.rptSearchAsset.MultiSelect = False
        Me.rptSearchAsset.Name = "rptSearchAsset"
        Me.rptSearchAsset.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptSearchAsset.ScrollTrack = False
        Me.rptSearchAsset.ShowSelectedCell = True
        Me.rptSearchAsset.Size = New System.Drawing.Size(664, 257)
        Me.rptSearchAsset.SourceDataView = Nothing
        Me.rptSearchAsset.TabIndex = 9
        Me.rptSearchAsset.ToolTipController = Nothing
        Me.rptSearchAsset.WrapCellPointer = False
        '
        'frmAssetSearch
        '
        Me.AcceptButton = Me.btnSearchAsset
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(684, 361)
        Me.Controls.Add(Me.rptSearchAsset)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.btnSearchAsset)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmAssetSearch"
        Me.Text = "Asset Search"
        Me.Controls.SetChildIndex(Me.btnSearchAsset, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.rptSearchAsset, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rptSearchAsset As DorleVo.DmsReport
End Class
