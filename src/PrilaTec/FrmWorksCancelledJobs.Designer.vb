<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmWorksCancelledJobs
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmWorksCancelledJobs))
        Dim DmsData10 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsBranchList1 = New DorleVo.DmsBranchList()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.BtnReport = New DevExpress.XtraEditors.SimpleButton()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.RptCacelledJobs = New DorleVo.DmsReport()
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
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(29, 33)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Date From"
        '
        'DmsBranchList1
        '
        Me.DmsBranchList1.Amc = 3
        Me.DmsBranchList1.DmsDataControl = Nothing
        Me.DmsBranchList1.Location = New System.Drawing.Point(523, 29)
        Me.DmsBranchList1.Name = "DmsBranchList1"
        Me.DmsBranchList1.RecordName = "Report"
        Me.DmsBranchList1.Size = New System.Drawing.Size(224, 25)
        Me.DmsBranchList1.SungleBranch = False
        Me.DmsBranchList1.TabIndex = 3
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(92, 29)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Report"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(93, 26)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 4
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.wxDate
        Me.DmsTextBox1.Vmc = 0
        '
        'BtnReport
        '
        Me.BtnReport.Location = New System.Drawing.Point(806, 31)
        Me.BtnReport.Name = "BtnReport"
        Me.BtnReport.Size = New System.Drawing.Size(75, 23)
        Me.BtnReport.TabIndex = 5
        Me.BtnReport.Text = "Report"
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(297, 29)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Report"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(93, 26)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 7
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.wxDate
        Me.DmsTextBox2.Vmc = 0
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(234, 33)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl2.TabIndex = 6
        Me.LabelControl2.Text = "Date To"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(462, 33)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(52, 13)
        Me.LabelControl3.TabIndex = 8
        Me.LabelControl3.Text = "Branch List"
        '
        'RptCacelledJobs
        '
        Me.RptCacelledJobs.AllowColumnMove = True
        Me.RptCacelledJobs.AllowSort = True
        Me.RptCacelledJobs.AllowUpdate = False
        Me.RptCacelledJobs.AllowUpdateOnBlur = False
        Me.RptCacelledJobs.AlternatingRows = False
        Me.RptCacelledJobs.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RptCacelledJobs.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.RptCacelledJobs.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RptCacelledJobs.Appearance.Options.UseBorderColor = True
        Me.RptCacelledJobs.Appearance.Options.UseFont = True
        Me.RptCacelledJobs.AutoFilter = True
        Me.RptCacelledJobs.CaptionHeight = 0
        Me.RptCacelledJobs.CollapseColor = System.Drawing.Color.Empty
        Me.RptCacelledJobs.Cursor = System.Windows.Forms.Cursors.Default
        Me.RptCacelledJobs.DataMember = ""
        Me.RptCacelledJobs.DataSource = Nothing
        Me.RptCacelledJobs.DataView = Nothing
        DmsData10.NoEvents = False
        DmsData10.OperatingSilent = False
        DmsData10.SessionId = ""
        Me.RptCacelledJobs.DmsDataControl = DmsData10
        Me.RptCacelledJobs.ExpandColor = System.Drawing.Color.Empty
        Me.RptCacelledJobs.FetchRowStyles = False
        Me.RptCacelledJobs.FilterBar = False
        Me.RptCacelledJobs.GroupBar = False
        Me.RptCacelledJobs.GroupByCaption = Nothing
        Me.RptCacelledJobs.GroupSummary = DorleVo.DmsReport.GroupFooterMode.OnIDChange
        Me.RptCacelledJobs.Heading = Nothing
        Me.RptCacelledJobs.Location = New System.Drawing.Point(9, 80)
        Me.RptCacelledJobs.MainViewStyle = DorleVo.DmsReport.ViewStyles.GridView
        Me.RptCacelledJobs.MarqueeStyle = Nothing
        Me.RptCacelledJobs.MultiSelect = False
        Me.RptCacelledJobs.Name = "RptCacelledJobs"
        Me.RptCacelledJobs.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.RptCacelledJobs.ScrollTrack = False
        Me.RptCacelledJobs.ShowSelectedCell = True
        Me.RptCacelledJobs.Size = New System.Drawing.Size(1338, 626)
        Me.RptCacelledJobs.SourceDataView = Nothing
        Me.RptCacelledJobs.TabIndex = 9
        Me.RptCacelledJobs.ToolTipController = Nothing
        Me.RptCacelledJobs.WrapCellPointer = False
        '
        'FrmWorksCancelledJobs
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1356, 716)
        Me.Controls.Add(Me.RptCacelledJobs)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.BtnReport)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.DmsBranchList1)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "FrmWorksCancelledJobs"
        Me.Text = "Cancelled Jobs"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.LabelControl1, 0)
        Me.Controls.SetChildIndex(Me.DmsBranchList1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.BtnReport, 0)
        Me.Controls.SetChildIndex(Me.LabelControl2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.LabelControl3, 0)
        Me.Controls.SetChildIndex(Me.RptCacelledJobs, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsBranchList1 As DorleVo.DmsBranchList
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents BtnReport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RptCacelledJobs As DorleVo.DmsReport
End Class
