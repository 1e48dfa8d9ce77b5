<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmForce24UpdateResults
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmForce24UpdateResults))
        Dim DmsDataControl1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.DmsBranchList1 = New DorleVo.DmsBranchList()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.BtnReport = New DevExpress.XtraEditors.SimpleButton()
        Me.RptF24Results = New DorleVo.DmsReport()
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
        'DmsBranchList1
        '
        Me.DmsBranchList1.Amc = CType(1, Short)
        Me.DmsBranchList1.DmsDataControl = Nothing
        Me.DmsBranchList1.Location = New System.Drawing.Point(76, 18)
        Me.DmsBranchList1.Name = "DmsBranchList1"
        Me.DmsBranchList1.RecordName = "F24Results"
        Me.DmsBranchList1.Size = New System.Drawing.Size(165, 25)
        Me.DmsBranchList1.SungleBranch = False
        Me.DmsBranchList1.TabIndex = 2
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(13, 22)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "Branch(s)"
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = CType(2, Short)
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(377, 18)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "F24Results"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(111, 26)
        Me.DmsTextBox1.Svmc = CType(0, Short)
        Me.DmsTextBox1.TabIndex = 4
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.DmsTextBox1.Vmc = CType(0, Short)
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = CType(3, Short)
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(603, 18)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "F24Results"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(111, 26)
        Me.DmsTextBox2.Svmc = CType(0, Short)
        Me.DmsTextBox2.TabIndex = 5
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.DmsTextBox2.Vmc = CType(0, Short)
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(312, 22)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl2.TabIndex = 6
        Me.LabelControl2.Text = "Date From"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(549, 22)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl3.TabIndex = 7
        Me.LabelControl3.Text = "Date To"
        '
        'BtnReport
        '
        Me.BtnReport.Location = New System.Drawing.Point(857, 20)
        Me.BtnReport.Name = "BtnReport"
        Me.BtnReport.Size = New System.Drawing.Size(109, 23)
        Me.BtnReport.TabIndex = 8
        Me.BtnReport.Text = "Report"
        '
        'RptF24Results
        '
        Me.RptF24Results.AllowColumnMove = True
        Me.RptF24Results.AllowSort = True
        Me.RptF24Results.AllowUpdate = False
        Me.RptF24Results.AllowUpdateOnBlur = False
        Me.RptF24Results.AlternatingRows = False
        Me.RptF24Results.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.RptF24Results.Appearance.BorderColor = System.Drawing.Color.Transparent
        Me.RptF24Results.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RptF24Results.Appearance.Options.UseBorderColor = True
        Me.RptF24Results.Appearance.Options.UseFont = True
        Me.RptF24Results.AutoFilter = True
        Me.RptF24Results.CaptionHeight = 0
        Me.RptF24Results.CollapseColor = System.Drawing.Color.Empty
        Me.RptF24Results.Cursor = System.Windows.Forms.Cursors.Default
        Me.RptF24Results.DataMember = ""
        Me.RptF24Results.DataSource = Nothing
        Me.RptF24Results.DataView = Nothing
        DmsDataControl1.NoEvents = False
        DmsDataControl1.OperatingSilent = False
        DmsDataControl1.SessionId = ""
        Me.RptF24Results.DmsDataControl = DmsDataControl1
        Me.RptF24Results.ExpandColor = System.Drawing.Color.Empty
        Me.RptF24Results.ExportInProgress = False
        Me.RptF24Results.FetchRowStyles = False
        Me.RptF24Results.FilterBar = False
        Me.RptF24Results.GroupBar = False
        Me.RptF24Results.GroupByCaption = Nothing
        Me.RptF24Results.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Detail
        Me.RptF24Results.Heading = Nothing
        Me.RptF24Results.Location = New System.Drawing.Point(9, 66)
        Me.RptF24Results.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.RptF24Results.MarqueeStyle = Nothing
        Me.RptF24Results.MultiSelect = False
        Me.RptF24Results.Name = "RptF24Results"
        Me.RptF24Results.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.RptF24Results.ScrollTrack = False
        Me.RptF24Results.ShowSelectedCell = True
        Me.RptF24Results.Size = New System.Drawing.Size(1051, 640)
        Me.RptF24Results.SourceDataView = Nothing
        Me.RptF24Results.TabIndex = 9
        Me.RptF24Results.ToolTipController = Nothing
        Me.RptF24Results.WrapCellPointer = False
        '
        'FrmForce24UpdateResults
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1070, 716)
        Me.Controls.Add(Me.RptF24Results)
        Me.Controls.Add(Me.BtnReport)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.DmsBranchList1)
        Me.Name = "FrmForce24UpdateResults"
        Me.Text = "Force24 Update Results"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.DmsBranchList1, 0)
        Me.Controls.SetChildIndex(Me.LabelControl1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.LabelControl2, 0)
        Me.Controls.SetChildIndex(Me.LabelControl3, 0)
        Me.Controls.SetChildIndex(Me.BtnReport, 0)
        Me.Controls.SetChildIndex(Me.RptF24Results, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DmsBranchList1 As DorleVo.DmsBranchList
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnReport As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RptF24Results As DorleVo.DmsReport
End Class
