<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFordWarrantyInfo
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFordWarrantyInfo))
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.txtConcernCode = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.ConcernCodeLabel1 = New DorleVo.DmsLabel()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.btnFordCCC = New DorleVo.DmsButton()
        Me.DmsReport = New DorleVo.DmsReport()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.GroupBox1.SuspendLayout()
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
        'txtConcernCode
        '
        Me.txtConcernCode.Amc = 1
        Me.txtConcernCode.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtConcernCode.Appearance.Options.UseFont = True
        Me.txtConcernCode.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtConcernCode.DmsDataControl = Nothing
        Me.txtConcernCode.IsModified = False
        Me.txtConcernCode.IsSage = False
        Me.txtConcernCode.Location = New System.Drawing.Point(112, 30)
        Me.txtConcernCode.MultiLine = False
        Me.txtConcernCode.MultiLineSeperator = "ü"
        Me.txtConcernCode.Name = "txtConcernCode"
        Me.txtConcernCode.Password = False
        Me.txtConcernCode.RecordName = "searchCCCrequest"
        Me.txtConcernCode.SelectionStart = 0
        Me.txtConcernCode.Size = New System.Drawing.Size(140, 24)
        Me.txtConcernCode.Svmc = 0
        Me.txtConcernCode.TabIndex = 1
        Me.txtConcernCode.Type = DorleVo.DmsTextBox.DataType.Varchar
        Me.txtConcernCode.Vmc = 0
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 2
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(112, 70)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "searchCCCrequest"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(140, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 2
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Varchar
        Me.DmsTextBox1.Vmc = 0
        '
        'ConcernCodeLabel1
        '
        Me.ConcernCodeLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ConcernCodeLabel1.ImageAlign = Nothing
        Me.ConcernCodeLabel1.Location = New System.Drawing.Point(17, 30)
        Me.ConcernCodeLabel1.Name = "ConcernCodeLabel1"
        Me.ConcernCodeLabel1.Size = New System.Drawing.Size(68, 13)
        Me.ConcernCodeLabel1.TabIndex = 12
        Me.ConcernCodeLabel1.Text = "Concern Code"
        Me.ConcernCodeLabel1.TextAlign = Nothing
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(17, 70)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(42, 13)
        Me.DmsLabel1.TabIndex = 13
        Me.DmsLabel1.Text = "Keyword"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'btnFordCCC
        '
        Me.btnFordCCC.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFordCCC.Appearance.Options.UseFont = True
        Me.btnFordCCC.DefaultButton = False
        Me.btnFordCCC.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFordCCC.Location = New System.Drawing.Point(269, 70)
        Me.btnFordCCC.Name = "btnFordCCC"
        Me.btnFordCCC.Size = New System.Drawing.Size(75, 23)
        Me.btnFordCCC.TabIndex = 3
        Me.btnFordCCC.Text = "Search"
        Me.btnFordCCC.UseVisualStyleBackColor = False
        '
        'DmsReport
        '
        Me.DmsReport.AllowColumnMove = False
        Me.DmsReport.AllowSort = True
        Me.DmsReport.AllowUpdate = False
        Me.DmsReport.AllowUpdateOnBlur = False
        Me.DmsReport.AlternatingRows = False
        Me.DmsReport.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsReport.Appearance.Options.UseFont = True
        Me.DmsReport.AutoFilter = True
        Me.DmsReport.AutoScroll = True
        Me.DmsReport.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DmsReport.CaptionHeight = 17
        Me.DmsReport.CollapseColor = System.Drawing.Color.Black
        Me.DmsReport.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport.DataMember = ""
        Me.DmsReport.DataSource = Nothing
        Me.DmsReport.DataView = Nothing
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        clsDmsData1.SessionId = ""
        Me.DmsReport.DmsDataControl = clsDmsData1
        Me.DmsReport.ExpandColor = System.Drawing.Color.Black
        Me.DmsReport.FetchRowStyles = True
        Me.DmsReport.FilterBar = False
        Me.DmsReport.GroupBar = False
        Me.DmsReport.GroupByCaption = "Drag a column header here to group by that column"
        Me.DmsReport.GroupSummary = DorleVo.DmsReport.GroupFooterMode.TotalByGroup
        Me.DmsReport.Heading = "Report"
        Me.DmsReport.Location = New System.Drawing.Point(12, 122)
        Me.DmsReport.MainViewStyle = DorleVo.DmsReport.ViewStyles.PivotTable
        Me.DmsReport.MarqueeStyle = Nothing
        Me.DmsReport.MultiSelect = False
        Me.DmsReport.Name = "DmsReport"
        Me.DmsReport.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport.ScrollTrack = False
        Me.DmsReport.ShowSelectedCell = True
        Me.DmsReport.Size = New System.Drawing.Size(734, 378)
        Me.DmsReport.SourceDataView = Nothing
        Me.DmsReport.TabIndex = 28
        Me.DmsReport.ToolTipController = Nothing
        Me.DmsReport.WrapCellPointer = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnFordCCC)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox1)
        Me.GroupBox1.Controls.Add(Me.txtConcernCode)
        Me.GroupBox1.Controls.Add(Me.DmsLabel1)
        Me.GroupBox1.Controls.Add(Me.ConcernCodeLabel1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(363, 100)
        Me.GroupBox1.TabIndex = 30
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Search Customer Concern Codes"
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(391, 87)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(247, 13)
        Me.DmsLabel2.TabIndex = 31
        Me.DmsLabel2.Text = "Search for a code and double click the row to select"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'frmFordWarrantyInfo
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(794, 512)
        Me.Controls.Add(Me.DmsLabel2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DmsReport)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmFordWarrantyInfo"
        Me.Text = "Ford OWS Information"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.DmsReport, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel2, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtConcernCode As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents ConcernCodeLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents btnFordCCC As DorleVo.DmsButton
    Friend WithEvents DmsReport As DorleVo.DmsReport
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
End Class
