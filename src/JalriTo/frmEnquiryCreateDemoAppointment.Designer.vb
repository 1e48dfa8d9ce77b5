<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEnquiryCreateDemoAppointment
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
        Me.components = New ComponentModel.Container()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmEnquiryCreateDemoAppointment))
        Dim TimeRuler4 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim TimeRuler1 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim TimeRuler2 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim DmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.calTestDrive = New DevExpress.XtraScheduler.SchedulerControl()
        Me.rptTestDrive = New DorleVo.DmsReport()
        Me.calTestDriveStorage = New DevExpress.XtraScheduler.SchedulerStorage(Me.components)
        CType(Me.calTestDrive, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calTestDriveStorage, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'calTestDrive
        '
        Me.calTestDrive.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.Gantt
        Me.calTestDrive.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.calTestDrive.DataStorage = Me.calTestDriveStorage
        Me.calTestDrive.Enabled = False
        Me.calTestDrive.Location = New System.Drawing.Point(2, 355)
        Me.calTestDrive.Name = "calTestDrive"
        Me.calTestDrive.Size = New System.Drawing.Size(1018, 382)
        Me.calTestDrive.Start = New Date(2017, 8, 21, 0, 0, 0, 0)
        Me.calTestDrive.TabIndex = 3
        Me.calTestDrive.Text = "SchedulerControl1"
        Me.calTestDrive.Views.DayView.TimeRulers.Add(TimeRuler4)
        Me.calTestDrive.Views.FullWeekView.Enabled = True
        Me.calTestDrive.Views.FullWeekView.TimeRulers.Add(TimeRuler1)
        Me.calTestDrive.Views.WeekView.Enabled = False
        Me.calTestDrive.Views.WorkWeekView.Enabled = False
        Me.calTestDrive.Views.WorkWeekView.TimeRulers.Add(TimeRuler2)
        '
        'rptTestDrive
        '
        Me.rptTestDrive.AllowColumnMove = True
        Me.rptTestDrive.AllowSort = True
        Me.rptTestDrive.AllowUpdate = False
        Me.rptTestDrive.AllowUpdateOnBlur = False
        Me.rptTestDrive.AlternatingRows = False
        Me.rptTestDrive.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.rptTestDrive.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rptTestDrive.Appearance.Options.UseFont = True
        Me.rptTestDrive.AutoFilter = True
        Me.rptTestDrive.CaptionHeight = 0
        Me.rptTestDrive.CollapseColor = System.Drawing.Color.Empty
        Me.rptTestDrive.ComboBoxSource = Nothing
        Me.rptTestDrive.Cursor = System.Windows.Forms.Cursors.Default
        Me.rptTestDrive.DataMember = ""
        Me.rptTestDrive.DataSource = Nothing
        Me.rptTestDrive.DataView = Nothing
        DmsData1.NoEvents = False
        DmsData1.OperatingSilent = False
        DmsData1.SessionId = ""
        Me.rptTestDrive.DmsDataControl = DmsData1
        Me.rptTestDrive.ExpandColor = System.Drawing.Color.Empty
        Me.rptTestDrive.ExportInProgress = False
        Me.rptTestDrive.FetchRowStyles = False
        Me.rptTestDrive.FilterBar = False
        Me.rptTestDrive.GroupBar = False
        Me.rptTestDrive.GroupByCaption = Nothing
        Me.rptTestDrive.GroupSummary = DorleVo.DmsReport.GroupFooterMode.[Empty]
        Me.rptTestDrive.Heading = Nothing
        Me.rptTestDrive.Location = New System.Drawing.Point(2, -1)
        Me.rptTestDrive.LookupDataSource = Nothing
        Me.rptTestDrive.MainViewStyle = DorleVo.DmsReport.ViewStyles.Default
        Me.rptTestDrive.MarqueeStyle = Nothing
        Me.rptTestDrive.MultiSelect = False
        Me.rptTestDrive.Name = "rptTestDrive"
        Me.rptTestDrive.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rptTestDrive.ScrollTrack = False
        Me.rptTestDrive.ShowSelectedCell = True
        Me.rptTestDrive.Size = New System.Drawing.Size(1018, 350)
        Me.rptTestDrive.SourceDataView = Nothing
        Me.rptTestDrive.TabIndex = 2
        Me.rptTestDrive.ToolTipController = Nothing
        Me.rptTestDrive.WrapCellPointer = False
        '
        'frmEnquiryCreateDemoAppointment
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1022, 736)
        Me.Controls.Add(Me.calTestDrive)
        Me.Controls.Add(Me.rptTestDrive)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmEnquiryCreateDemoAppointment.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmEnquiryCreateDemoAppointment"
        Me.Text = "Book Demo Appointment"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.rptTestDrive, 0)
        Me.Controls.SetChildIndex(Me.calTestDrive, 0)
        CType(Me.calTestDrive, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calTestDriveStorage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents calTestDrive As DevExpress.XtraScheduler.SchedulerControl
    Friend WithEvents rptTestDrive As DorleVo.DmsReport
    Friend WithEvents calTestDriveStorage As DevExpress.XtraScheduler.SchedulerStorage
End Class
