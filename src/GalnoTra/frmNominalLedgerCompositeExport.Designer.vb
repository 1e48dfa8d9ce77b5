<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNominalLedgerCompositeExport
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents DmsLookup2 As DorleVo.DmsLookup
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents btnExport As DorleVo.DmsButton
    Friend WithEvents DmsReport1 As DorleVo.DmsReport
    Friend WithEvents DmsLookup3 As DorleVo.DmsLookup
    Friend WithEvents Label3 As DorleVo.DmsLabel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNominalLedgerCompositeExport))
		Me.Label1 = New DorleVo.DmsLabel()
		Me.Label2 = New DorleVo.DmsLabel()
		Me.DmsLookup1 = New DorleVo.DmsLookup()
		Me.DmsLookup2 = New DorleVo.DmsLookup()
		Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
		Me.btnExport = New DorleVo.DmsButton()
		Me.DmsReport1 = New DorleVo.DmsReport()
		Me.DmsLookup3 = New DorleVo.DmsLookup()
		Me.Label3 = New DorleVo.DmsLabel()
		CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'StatusBar1
		'
		Me.StatusBar1.Location = New System.Drawing.Point(24, 281)
		Me.StatusBar1.Size = New System.Drawing.Size(556, 24)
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
		'Label1
		'
		Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label1.ImageAlign = Nothing
		Me.Label1.Location = New System.Drawing.Point(24, 27)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(30, 13)
		Me.Label1.TabIndex = 1
		Me.Label1.Text = "Period"
		Me.Label1.TextAlign = Nothing
		'
		'Label2
		'
		Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label2.ImageAlign = Nothing
		Me.Label2.Location = New System.Drawing.Point(24, 54)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(22, 13)
		Me.Label2.TabIndex = 2
		Me.Label2.Text = "Year"
		Me.Label2.TextAlign = Nothing
		'
		'DmsLookup1
		'
		Me.DmsLookup1.AllowCreate = False
		Me.DmsLookup1.Amc = CType(2, Short)
		Me.DmsLookup1.DefaultValue = Nothing
		Me.DmsLookup1.Description = New String() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18"}
		Me.DmsLookup1.DmsRecordName = "Report"
		Me.DmsLookup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsLookup1.Location = New System.Drawing.Point(108, 23)
		Me.DmsLookup1.LookupAmc = "0"
		Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
		Me.DmsLookup1.LookupItemName = Nothing
		Me.DmsLookup1.Name = "DmsLookup1"
		Me.DmsLookup1.Size = New System.Drawing.Size(128, 24)
		Me.DmsLookup1.Svmc = CType(0, Short)
		Me.DmsLookup1.TabIndex = 2
		Me.DmsLookup1.Value = New String() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18"}
		Me.DmsLookup1.Vmc = CType(0, Short)
		'
		'DmsLookup2
		'
		Me.DmsLookup2.AllowCreate = False
		Me.DmsLookup2.Amc = CType(3, Short)
		Me.DmsLookup2.DefaultValue = "0"
		Me.DmsLookup2.Description = New String() {"Current Year", "Last Year"}
		Me.DmsLookup2.DmsRecordName = "Report"
		Me.DmsLookup2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsLookup2.Location = New System.Drawing.Point(108, 53)
		Me.DmsLookup2.LookupAmc = "0"
		Me.DmsLookup2.LookupFileName = "PROFILE.TABLES"
		Me.DmsLookup2.LookupItemName = Nothing
		Me.DmsLookup2.Name = "DmsLookup2"
		Me.DmsLookup2.Size = New System.Drawing.Size(232, 24)
		Me.DmsLookup2.Svmc = CType(0, Short)
		Me.DmsLookup2.TabIndex = 4
		Me.DmsLookup2.Value = New String() {"0", "1"}
		Me.DmsLookup2.Vmc = CType(0, Short)
		'
		'DmsCheckBox1
		'
		Me.DmsCheckBox1.Amc = CType(4, Short)
		Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
		Me.DmsCheckBox1.enabled = True
		Me.DmsCheckBox1.FlatStyle = "Flat"
		Me.DmsCheckBox1.Location = New System.Drawing.Point(24, 113)
		Me.DmsCheckBox1.Name = "DmsCheckBox1"
		Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
		Me.DmsCheckBox1.Properties.Caption = "Cumulative YTD?"
		Me.DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
		Me.DmsCheckBox1.RecordName = "Report"
		Me.DmsCheckBox1.Size = New System.Drawing.Size(120, 19)
		Me.DmsCheckBox1.Svmc = CType(0, Short)
		Me.DmsCheckBox1.TabIndex = 4
		Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
		Me.DmsCheckBox1.TextImageRelation = Nothing
		Me.DmsCheckBox1.UseVisualStyleBackColor = False
		Me.DmsCheckBox1.Vmc = CType(0, Short)
		'
		'btnExport
		'
		Me.btnExport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnExport.Appearance.Options.UseFont = True
		Me.btnExport.DefaultButton = False
		Me.btnExport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnExport.Location = New System.Drawing.Point(440, 168)
		Me.btnExport.Name = "btnExport"
		Me.btnExport.Size = New System.Drawing.Size(75, 23)
		Me.btnExport.TabIndex = 6
		Me.btnExport.Text = "Export"
		Me.btnExport.UseVisualStyleBackColor = False
		'
		'DmsReport1
		'
		Me.DmsReport1.AllowColumnMove = False
		Me.DmsReport1.AllowSort = True
		Me.DmsReport1.AllowUpdate = False
		Me.DmsReport1.AllowUpdateOnBlur = False
		Me.DmsReport1.AlternatingRows = False
		Me.DmsReport1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsReport1.Appearance.Options.UseFont = True
		Me.DmsReport1.AutoFilter = True
		Me.DmsReport1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.DmsReport1.CaptionHeight = 17
		Me.DmsReport1.CollapseColor = System.Drawing.Color.Black
		Me.DmsReport1.Cursor = System.Windows.Forms.Cursors.Default
		Me.DmsReport1.DataMember = ""
		Me.DmsReport1.DataSource = Nothing
		Me.DmsReport1.DataView = Nothing
		Me.DmsReport1.DmsDataControl = Nothing
		Me.DmsReport1.ExpandColor = System.Drawing.Color.Black
		Me.DmsReport1.FetchRowStyles = True
		Me.DmsReport1.FilterBar = False
		Me.DmsReport1.GroupBar = False
		Me.DmsReport1.GroupByCaption = "Drag a column header here to group by that column"
		Me.DmsReport1.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Bottom
		Me.DmsReport1.Heading = "Report"
		Me.DmsReport1.Location = New System.Drawing.Point(24, 143)
		Me.DmsReport1.MarqueeStyle = Nothing
		Me.DmsReport1.MultiSelect = False
		Me.DmsReport1.Name = "DmsReport1"
		Me.DmsReport1.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
		Me.DmsReport1.ScrollTrack = False
		Me.DmsReport1.ShowSelectedCell = True
		Me.DmsReport1.Size = New System.Drawing.Size(372, 119)
		Me.DmsReport1.SourceDataView = Nothing
		Me.DmsReport1.TabIndex = 5
		Me.DmsReport1.Visible = False
		Me.DmsReport1.WrapCellPointer = True
		'
		'DmsLookup3
		'
		Me.DmsLookup3.AllowCreate = False
		Me.DmsLookup3.Amc = CType(1, Short)
		Me.DmsLookup3.DefaultValue = "1"
		Me.DmsLookup3.Description = New String() {"Nominal Code", "Composite Code"}
		Me.DmsLookup3.DmsRecordName = "Source"
		Me.DmsLookup3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.DmsLookup3.Location = New System.Drawing.Point(108, 83)
		Me.DmsLookup3.LookupAmc = "0"
		Me.DmsLookup3.LookupFileName = "PROFILE.TABLES"
		Me.DmsLookup3.LookupItemName = Nothing
		Me.DmsLookup3.Name = "DmsLookup3"
		Me.DmsLookup3.Size = New System.Drawing.Size(288, 24)
		Me.DmsLookup3.Svmc = CType(0, Short)
		Me.DmsLookup3.TabIndex = 3
		Me.DmsLookup3.Value = New String() {"1", "2"}
		Me.DmsLookup3.Vmc = CType(0, Short)
		'
		'Label3
		'
		Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label3.ImageAlign = Nothing
		Me.Label3.Location = New System.Drawing.Point(24, 86)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(59, 13)
		Me.Label3.TabIndex = 9
		Me.Label3.Text = "Data Source"
		Me.Label3.TextAlign = Nothing
		'
		'frmNominalLedgerCompositeExport
		'
		Me.Appearance.Options.UseFont = True
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(556, 305)
		Me.Controls.Add(Me.Label3)
		Me.Controls.Add(Me.DmsLookup3)
		Me.Controls.Add(Me.DmsReport1)
		Me.Controls.Add(Me.btnExport)
		Me.Controls.Add(Me.DmsCheckBox1)
		Me.Controls.Add(Me.DmsLookup2)
		Me.Controls.Add(Me.DmsLookup1)
		Me.Controls.Add(Me.Label2)
		Me.Controls.Add(Me.Label1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Name = "frmNominalLedgerCompositeExport"
		Me.Text = "Composite Export"
		Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
		Me.Controls.SetChildIndex(Me.Label1, 0)
		Me.Controls.SetChildIndex(Me.StatusBar1, 0)
		Me.Controls.SetChildIndex(Me.Label2, 0)
		Me.Controls.SetChildIndex(Me.DmsLookup1, 0)
		Me.Controls.SetChildIndex(Me.DmsLookup2, 0)
		Me.Controls.SetChildIndex(Me.DmsCheckBox1, 0)
		Me.Controls.SetChildIndex(Me.btnExport, 0)
		Me.Controls.SetChildIndex(Me.DmsReport1, 0)
		Me.Controls.SetChildIndex(Me.DmsLookup3, 0)
		Me.Controls.SetChildIndex(Me.Label3, 0)
		CType(Me.DmsCheckBox1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub

End Class
