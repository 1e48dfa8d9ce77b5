<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SalesOrderReport
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents DmsTable As DorleVo.DmsReport
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsBranchList1 As DorleVo.DmsBranchList
    Friend WithEvents btnReport As DorleVo.DmsButton
    Friend WithEvents chkIncludeUnscheduled As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkIncludeScheduled As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents chkIncludeDelivered As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnProfitAnalysis As DorleVo.DmsButton
    
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SalesOrderReport))
        Me.DmsTable = New DorleVo.DmsReport()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.chkIncludeUnscheduled = New DevExpress.XtraEditors.CheckEdit()
        Me.chkIncludeScheduled = New DevExpress.XtraEditors.CheckEdit()
        Me.chkIncludeDelivered = New DevExpress.XtraEditors.CheckEdit()
        Me.btnProfitAnalysis = New DorleVo.DmsButton()
        Me.DmsBranchList1 = New DorleVo.DmsBranchList()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.btnReport = New DorleVo.DmsButton()
        Me.Panel1.SuspendLayout()
        CType(Me.chkIncludeUnscheduled.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkIncludeScheduled.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chkIncludeDelivered.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 684)
        Me.StatusBar1.Size = New System.Drawing.Size(559, 1)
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
        'DmsTable
        '
        Me.DmsTable.AllowColumnMove = False
        Me.DmsTable.AllowSort = True
        Me.DmsTable.AllowUpdate = False
        Me.DmsTable.AllowUpdateOnBlur = False
        Me.DmsTable.AlternatingRows = True
        Me.DmsTable.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTable.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTable.Appearance.Options.UseFont = True
        Me.DmsTable.AutoFilter = True
        Me.DmsTable.CaptionHeight = 17
        Me.DmsTable.CollapseColor = System.Drawing.Color.Black
        Me.DmsTable.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsTable.DataMember = ""
        Me.DmsTable.DataSource = Nothing
        Me.DmsTable.DataView = Nothing
        Me.DmsTable.DmsDataControl = Nothing
        Me.DmsTable.ExpandColor = System.Drawing.Color.Black
        Me.DmsTable.FetchRowStyles = True
        Me.DmsTable.FilterBar = False
        Me.DmsTable.GroupBar = False
        Me.DmsTable.GroupByCaption = "Drag a column header here to group by that column"
        Me.DmsTable.GroupSummary = DorleVo.DmsReport.GroupFooterMode.All
        Me.DmsTable.Heading = "Report"
        Me.DmsTable.Location = New System.Drawing.Point(9, 70)
        Me.DmsTable.MainViewStyle = DorleVo.DmsReport.ViewStyles.TableView
        Me.DmsTable.MarqueeStyle = Nothing
        Me.DmsTable.MultiSelect = False
        Me.DmsTable.Name = "DmsTable"
        Me.DmsTable.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsTable.ScrollTrack = False
        Me.DmsTable.ShowSelectedCell = True
        Me.DmsTable.Size = New System.Drawing.Size(1332, 625)
        Me.DmsTable.SourceDataView = Nothing
        Me.DmsTable.TabIndex = 4
        Me.DmsTable.ToolTipController = Nothing
        Me.DmsTable.WrapCellPointer = True
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.chkIncludeUnscheduled)
        Me.Panel1.Controls.Add(Me.chkIncludeScheduled)
        Me.Panel1.Controls.Add(Me.chkIncludeDelivered)
        Me.Panel1.Controls.Add(Me.btnProfitAnalysis)
        Me.Panel1.Controls.Add(Me.DmsBranchList1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.btnReport)
        Me.Panel1.Location = New System.Drawing.Point(9, 9)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1332, 50)
        Me.Panel1.TabIndex = 3
        '
        'chkIncludeUnscheduled
        '
        Me.chkIncludeUnscheduled.EditValue = True
        Me.chkIncludeUnscheduled.Location = New System.Drawing.Point(627, 15)
        Me.chkIncludeUnscheduled.Name = "chkIncludeUnscheduled"
        Me.chkIncludeUnscheduled.Properties.Caption = "Include Unscheduled"
        Me.chkIncludeUnscheduled.Size = New System.Drawing.Size(134, 19)
        Me.chkIncludeUnscheduled.TabIndex = 6
        '
        'chkIncludeScheduled
        '
        Me.chkIncludeScheduled.EditValue = True
        Me.chkIncludeScheduled.Location = New System.Drawing.Point(504, 15)
        Me.chkIncludeScheduled.Name = "chkIncludeScheduled"
        Me.chkIncludeScheduled.Properties.Caption = "Include Scheduled"
        Me.chkIncludeScheduled.Size = New System.Drawing.Size(117, 19)
        Me.chkIncludeScheduled.TabIndex = 5
        '
        'chkIncludeDelivered
        '
        Me.chkIncludeDelivered.EditValue = True
        Me.chkIncludeDelivered.Location = New System.Drawing.Point(385, 15)
        Me.chkIncludeDelivered.Name = "chkIncludeDelivered"
        Me.chkIncludeDelivered.Properties.Caption = "Include Delivered"
        Me.chkIncludeDelivered.Size = New System.Drawing.Size(134, 19)
        Me.chkIncludeDelivered.TabIndex = 4
        '
        'btnProfitAnalysis
        '
        Me.btnProfitAnalysis.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnProfitAnalysis.Appearance.Options.UseFont = True
        Me.btnProfitAnalysis.DefaultButton = False
        Me.btnProfitAnalysis.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnProfitAnalysis.Location = New System.Drawing.Point(898, 14)
        Me.btnProfitAnalysis.Name = "btnProfitAnalysis"
        Me.btnProfitAnalysis.Size = New System.Drawing.Size(112, 23)
        Me.btnProfitAnalysis.TabIndex = 3
        Me.btnProfitAnalysis.Text = "Profit Analysis"
        Me.btnProfitAnalysis.UseVisualStyleBackColor = False
        '
        'DmsBranchList1
        '
        Me.DmsBranchList1.Amc = 1
        Me.DmsBranchList1.DmsDataControl = Nothing
        Me.DmsBranchList1.Location = New System.Drawing.Point(87, 14)
        Me.DmsBranchList1.Name = "DmsBranchList1"
        Me.DmsBranchList1.RecordName = "BranchList"
        Me.DmsBranchList1.Size = New System.Drawing.Size(224, 24)
        Me.DmsBranchList1.SungleBranch = False
        Me.DmsBranchList1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Branches"
        Me.Label1.TextAlign = Nothing
        '
        'btnReport
        '
        Me.btnReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReport.Appearance.Options.UseFont = True
        Me.btnReport.DefaultButton = False
        Me.btnReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReport.Location = New System.Drawing.Point(810, 14)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(75, 23)
        Me.btnReport.TabIndex = 2
        Me.btnReport.Text = "Report"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'SalesOrderReport
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1350, 708)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DmsTable)
        Me.Menu = Me.MainMenu1
        Me.Name = "SalesOrderReport"
        Me.Text = "Sales Order Book"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.DmsTable, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.chkIncludeUnscheduled.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIncludeScheduled.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chkIncludeDelivered.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
