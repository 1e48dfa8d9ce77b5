<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesTestDriveLog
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSalesTestDriveLog))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.rdgType = New DevExpress.XtraEditors.RadioGroup()
        Me.btnReport = New DorleVo.DmsButton()
        Me.rptTestDriveLog = New DorleVo.DmsReport()
        CType(Me.rdgType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 658)
        Me.StatusBar1.Size = New System.Drawing.Size(174, 0)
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
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(13, 18)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Date From"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(227, 18)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Date To"
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(77, 15)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Report"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(101, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 4
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Date_Renamed
        Me.DmsTextBox1.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(278, 15)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Report"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(101, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 5
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Date_Renamed
        Me.DmsTextBox2.Vmc = 0
        '
        'rdgType
        '
        Me.rdgType.Location = New System.Drawing.Point(420, 15)
        Me.rdgType.Name = "rdgType"
        Me.rdgType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Bookings"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Completed"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Both")})
        Me.rdgType.Size = New System.Drawing.Size(282, 24)
        Me.rdgType.TabIndex = 6
        '
        'btnReport
        '
        Me.btnReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReport.Appearance.Options.UseFont = True
        Me.btnReport.Appearance.Options.UseForeColor = True
        Me.btnReport.DefaultButton = False
        Me.btnReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReport.Location = New System.Drawing.Point(798, 15)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(100, 24)
        Me.btnReport.TabIndex = 16
        Me.btnReport.Text = "Report"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'rptTestDriveLog
        '
        Me.rptTestDriveLog.AllowColumnMove = True
        Me.rptTestDriveLog.AllowSort = True
        Me.rptTestDriveLog.AllowUpdate = False
        Me.rptTestDriveLog.AllowUpdateOnBlur = False
        Me.rptTestDriveLog.AlternatingRows = False
        Me.rptTestDriveLog.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.rptTestDriveLog.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.rptTestDriveLog.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptTestDriveLog.Appearance.Options.UseBorderColor = True
        Me.rptTestDriveLog.Appearance.Options.UseFont = True
        Me.rptTestDriveLog.AutoFilter = True
        Me.rptTestDriveLog.CaptionHeight = 0
        Me.rptTestDriveLog.CollapseColor = System.Drawing.Color.Empty
        Me.rptTestDriveLog.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptTestDriveLog.DataMember = ""
        Me.rptTestDriveLog.DataSource = Nothing
        Me.rptTestDriveLog.DataView = Nothing
        Me.rptTestDriveLog.DmsDataControl = Nothing
        Me.rptTestDriveLog.ExpandColor = System.Drawing.Color.Empty
        Me.rptTestDriveLog.FetchRowStyles = False
        Me.rptTestDriveLog.FilterBar = False
        Me.rptTestDriveLog.GroupBar = False
        Me.rptTestDriveLog.GroupByCaption = Nothing
        Me.rptTestDriveLog.GroupSummary = DorleVo.DmsReport.GroupFooterMode.[Default]
        Me.rptTestDriveLog.Heading = Nothing
        Me.rptTestDriveLog.Location = New System.Drawing.Point(13, 58)
        Me.rptTestDriveLog.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.rptTestDriveLog.MarqueeStyle = Nothing
        Me.rptTestDriveLog.MultiSelect = False
        Me.rptTestDriveLog.Name = "rptTestDriveLog"
        Me.rptTestDriveLog.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptTestDriveLog.ScrollTrack = False
        Me.rptTestDriveLog.ShowSelectedCell = True
        Me.rptTestDriveLog.Size = New System.Drawing.Size(983, 611)
        Me.rptTestDriveLog.SourceDataView = Nothing
        Me.rptTestDriveLog.TabIndex = 17
        Me.rptTestDriveLog.ToolTipController = Nothing
        Me.rptTestDriveLog.WrapCellPointer = False
        '
        'frmSalesTestDriveLog
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 681)
        Me.Controls.Add(Me.rptTestDriveLog)
        Me.Controls.Add(Me.btnReport)
        Me.Controls.Add(Me.rdgType)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmSalesTestDriveLog"
        Me.Text = "Test Drive Log"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.LabelControl1, 0)
        Me.Controls.SetChildIndex(Me.LabelControl2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.rdgType, 0)
        Me.Controls.SetChildIndex(Me.btnReport, 0)
        Me.Controls.SetChildIndex(Me.rptTestDriveLog, 0)
        CType(Me.rdgType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents rdgType As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents btnReport As DorleVo.DmsButton
    Friend WithEvents rptTestDriveLog As DorleVo.DmsReport
End Class
