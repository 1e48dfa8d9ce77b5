<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLoanCarCalendar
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLoanCarCalendar))
        Dim TimeRuler1 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim TimeRuler2 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Dim TimeRuler3 As DevExpress.XtraScheduler.TimeRuler = New DevExpress.XtraScheduler.TimeRuler()
        Me.txtReturnTime = New DorleVo.DmsTextBox()
        Me.txtReturnDate = New DorleVo.DmsTextBox()
        Me.txtBookTime = New DorleVo.DmsTextBox()
        Me.txtBookDate = New DorleVo.DmsTextBox()
        Me.lblReturnDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblBookDate = New DevExpress.XtraEditors.LabelControl()
        Me.SchedulerControl1 = New DevExpress.XtraScheduler.SchedulerControl()
        Me.SchedulerDataStorage1 = New DevExpress.XtraScheduler.SchedulerDataStorage(Me.components)
        Me.btnTemp = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.btnConfirm = New DorleVo.DmsButton()
        Me.lblSelectedVehicle = New DorleVo.DmsLabel()
        Me.txtSelectedVehicle = New DorleVo.DmsTextBox()
        CType(Me.SchedulerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SchedulerDataStorage1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'txtReturnTime
        '
        Me.txtReturnTime.AIPrompt = ""
        Me.txtReturnTime.Amc = 4
        Me.txtReturnTime.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtReturnTime.DmsDataControl = Nothing
        Me.txtReturnTime.HintText = ""
        Me.txtReturnTime.IsModified = False
        Me.txtReturnTime.IsSage = False
        Me.txtReturnTime.Location = New System.Drawing.Point(207, 39)
        Me.txtReturnTime.MultiLine = False
        Me.txtReturnTime.MultiLineSeperator = "ü"
        Me.txtReturnTime.Name = "txtReturnTime"
        Me.txtReturnTime.Padding = New System.Windows.Forms.Padding(1)
        Me.txtReturnTime.Password = False
        Me.txtReturnTime.ReadOnly = False
        Me.txtReturnTime.RecordName = "DateTime"
        Me.txtReturnTime.SelectionStart = CType(0, Object)
        Me.txtReturnTime.Size = New System.Drawing.Size(90, 26)
        Me.txtReturnTime.Svmc = 0
        Me.txtReturnTime.TabIndex = 23
        Me.txtReturnTime.Type = DorleVo.DmsTextBox.DataType.TimeOnly
        Me.txtReturnTime.Vmc = 0
        Me.txtReturnTime.WordWrap = False
        '
        'txtReturnDate
        '
        Me.txtReturnDate.AIPrompt = ""
        Me.txtReturnDate.Amc = 3
        Me.txtReturnDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtReturnDate.DmsDataControl = Nothing
        Me.txtReturnDate.HintText = ""
        Me.txtReturnDate.IsModified = False
        Me.txtReturnDate.IsSage = False
        Me.txtReturnDate.Location = New System.Drawing.Point(208, 7)
        Me.txtReturnDate.MultiLine = False
        Me.txtReturnDate.MultiLineSeperator = "ü"
        Me.txtReturnDate.Name = "txtReturnDate"
        Me.txtReturnDate.Padding = New System.Windows.Forms.Padding(1)
        Me.txtReturnDate.Password = False
        Me.txtReturnDate.ReadOnly = False
        Me.txtReturnDate.RecordName = "DateTime"
        Me.txtReturnDate.SelectionStart = CType(0, Object)
        Me.txtReturnDate.Size = New System.Drawing.Size(90, 26)
        Me.txtReturnDate.Svmc = 0
        Me.txtReturnDate.TabIndex = 22
        Me.txtReturnDate.Type = DorleVo.DmsTextBox.DataType.DateOnly
        Me.txtReturnDate.Vmc = 0
        Me.txtReturnDate.WordWrap = False
        '
        'txtBookTime
        '
        Me.txtBookTime.AIPrompt = ""
        Me.txtBookTime.Amc = 2
        Me.txtBookTime.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtBookTime.DmsDataControl = Nothing
        Me.txtBookTime.HintText = ""
        Me.txtBookTime.IsModified = False
        Me.txtBookTime.IsSage = False
        Me.txtBookTime.Location = New System.Drawing.Point(46, 39)
        Me.txtBookTime.MultiLine = False
        Me.txtBookTime.MultiLineSeperator = "ü"
        Me.txtBookTime.Name = "txtBookTime"
        Me.txtBookTime.Padding = New System.Windows.Forms.Padding(1)
        Me.txtBookTime.Password = False
        Me.txtBookTime.ReadOnly = False
        Me.txtBookTime.RecordName = "DateTime"
        Me.txtBookTime.SelectionStart = CType(0, Object)
        Me.txtBookTime.Size = New System.Drawing.Size(90, 26)
        Me.txtBookTime.Svmc = 0
        Me.txtBookTime.TabIndex = 21
        Me.txtBookTime.Type = DorleVo.DmsTextBox.DataType.TimeOnly
        Me.txtBookTime.Vmc = 0
        Me.txtBookTime.WordWrap = False
        '
        'txtBookDate
        '
        Me.txtBookDate.AIPrompt = ""
        Me.txtBookDate.Amc = 1
        Me.txtBookDate.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtBookDate.DmsDataControl = Nothing
        Me.txtBookDate.HintText = ""
        Me.txtBookDate.IsModified = False
        Me.txtBookDate.IsSage = False
        Me.txtBookDate.Location = New System.Drawing.Point(47, 7)
        Me.txtBookDate.MultiLine = False
        Me.txtBookDate.MultiLineSeperator = "ü"
        Me.txtBookDate.Name = "txtBookDate"
        Me.txtBookDate.Padding = New System.Windows.Forms.Padding(1)
        Me.txtBookDate.Password = False
        Me.txtBookDate.ReadOnly = False
        Me.txtBookDate.RecordName = "DateTime"
        Me.txtBookDate.SelectionStart = CType(0, Object)
        Me.txtBookDate.Size = New System.Drawing.Size(90, 26)
        Me.txtBookDate.Svmc = 0
        Me.txtBookDate.TabIndex = 20
        Me.txtBookDate.Type = DorleVo.DmsTextBox.DataType.DateOnly
        Me.txtBookDate.Vmc = 0
        Me.txtBookDate.WordWrap = False
        '
        'lblReturnDate
        '
        Me.lblReturnDate.Location = New System.Drawing.Point(169, 9)
        Me.lblReturnDate.Name = "lblReturnDate"
        Me.lblReturnDate.Size = New System.Drawing.Size(33, 13)
        Me.lblReturnDate.TabIndex = 19
        Me.lblReturnDate.Text = "Return"
        '
        'lblBookDate
        '
        Me.lblBookDate.Location = New System.Drawing.Point(18, 7)
        Me.lblBookDate.Name = "lblBookDate"
        Me.lblBookDate.Size = New System.Drawing.Size(23, 13)
        Me.lblBookDate.TabIndex = 18
        Me.lblBookDate.Text = "Book"
        '
        'SchedulerControl1
        '
        Me.SchedulerControl1.ActiveViewType = DevExpress.XtraScheduler.SchedulerViewType.FullWeek
        Me.SchedulerControl1.DataStorage = Me.SchedulerDataStorage1
        Me.SchedulerControl1.Location = New System.Drawing.Point(14, 71)
        Me.SchedulerControl1.Name = "SchedulerControl1"
        Me.SchedulerControl1.Size = New System.Drawing.Size(1696, 799)
        Me.SchedulerControl1.Start = New Date(2026, 5, 11, 0, 0, 0, 0)
        Me.SchedulerControl1.TabIndex = 25
        Me.SchedulerControl1.Text = "SchedulerControl1"
        Me.SchedulerControl1.ToolTipController = Me.BaseClassToolTip
        Me.SchedulerControl1.Views.AgendaView.Enabled = False
        Me.SchedulerControl1.Views.DayView.Enabled = False
        Me.SchedulerControl1.Views.DayView.TimeRulers.Add(TimeRuler1)
        Me.SchedulerControl1.Views.FullWeekView.Enabled = True
        Me.SchedulerControl1.Views.FullWeekView.TimeRulers.Add(TimeRuler2)
        Me.SchedulerControl1.Views.GanttView.Enabled = False
        Me.SchedulerControl1.Views.MonthView.Enabled = False
        Me.SchedulerControl1.Views.TimelineView.Enabled = False
        Me.SchedulerControl1.Views.WeekView.Enabled = False
        Me.SchedulerControl1.Views.WorkWeekView.Enabled = False
        Me.SchedulerControl1.Views.WorkWeekView.TimeRulers.Add(TimeRuler3)
        Me.SchedulerControl1.Views.YearView.UseOptimizedScrolling = False
        '
        'SchedulerDataStorage1
        '
        Me.SchedulerDataStorage1.AppointmentDependencies.AutoReload = False
        Me.SchedulerDataStorage1.Appointments.Labels.CreateNewLabel(0, "None", "&None", System.Drawing.SystemColors.Window)
        Me.SchedulerDataStorage1.Appointments.Labels.CreateNewLabel(1, "Important", "&Important", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(194, Byte), Integer), CType(CType(190, Byte), Integer)))
        Me.SchedulerDataStorage1.Appointments.Labels.CreateNewLabel(2, "Business", "&Business", System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(255, Byte), Integer)))
        Me.SchedulerDataStorage1.Appointments.Labels.CreateNewLabel(3, "Personal", "&Personal", System.Drawing.Color.FromArgb(CType(CType(193, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(156, Byte), Integer)))
        Me.SchedulerDataStorage1.Appointments.Labels.CreateNewLabel(4, "Vacation", "&Vacation", System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(199, Byte), Integer)))
        Me.SchedulerDataStorage1.Appointments.Labels.CreateNewLabel(5, "Must Attend", "Must &Attend", System.Drawing.Color.FromArgb(CType(CType(244, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(147, Byte), Integer)))
        Me.SchedulerDataStorage1.Appointments.Labels.CreateNewLabel(6, "Travel Required", "&Travel Required", System.Drawing.Color.FromArgb(CType(CType(199, Byte), Integer), CType(CType(244, Byte), Integer), CType(CType(255, Byte), Integer)))
        Me.SchedulerDataStorage1.Appointments.Labels.CreateNewLabel(7, "Needs Preparation", "&Needs Preparation", System.Drawing.Color.FromArgb(CType(CType(207, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(152, Byte), Integer)))
        Me.SchedulerDataStorage1.Appointments.Labels.CreateNewLabel(8, "Birthday", "&Birthday", System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(207, Byte), Integer), CType(CType(233, Byte), Integer)))
        Me.SchedulerDataStorage1.Appointments.Labels.CreateNewLabel(9, "Anniversary", "&Anniversary", System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(223, Byte), Integer)))
        Me.SchedulerDataStorage1.Appointments.Labels.CreateNewLabel(10, "Phone Call", "Phone &Call", System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(247, Byte), Integer), CType(CType(165, Byte), Integer)))
        '
        'btnTemp
        '
        Me.btnTemp.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnTemp.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnTemp.Appearance.Options.UseBackColor = True
        Me.btnTemp.Appearance.Options.UseForeColor = True
        Me.btnTemp.DefaultButton = False
        Me.btnTemp.DmsDataControl = Nothing
        Me.btnTemp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnTemp.Location = New System.Drawing.Point(350, 7)
        Me.btnTemp.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnTemp.Name = "btnTemp"
        Me.btnTemp.Size = New System.Drawing.Size(92, 23)
        Me.btnTemp.TabIndex = 26
        Me.btnTemp.Text = "Temp Vehicle"
        Me.btnTemp.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Appearance.Options.UseBackColor = True
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.Appearance.Options.UseForeColor = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DmsDataControl = Nothing
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(1635, 10)
        Me.btnCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 28
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnConfirm
        '
        Me.btnConfirm.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnConfirm.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnConfirm.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnConfirm.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnConfirm.Appearance.Options.UseBackColor = True
        Me.btnConfirm.Appearance.Options.UseFont = True
        Me.btnConfirm.Appearance.Options.UseForeColor = True
        Me.btnConfirm.DefaultButton = False
        Me.btnConfirm.DmsDataControl = Nothing
        Me.btnConfirm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnConfirm.Location = New System.Drawing.Point(1539, 10)
        Me.btnConfirm.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnConfirm.Name = "btnConfirm"
        Me.btnConfirm.Size = New System.Drawing.Size(75, 23)
        Me.btnConfirm.TabIndex = 27
        Me.btnConfirm.Text = "Confirm"
        Me.btnConfirm.UseVisualStyleBackColor = False
        '
        'lblSelectedVehicle
        '
        Me.lblSelectedVehicle.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblSelectedVehicle.ImageAlign = Nothing
        Me.lblSelectedVehicle.Location = New System.Drawing.Point(605, 29)
        Me.lblSelectedVehicle.Name = "lblSelectedVehicle"
        Me.lblSelectedVehicle.Size = New System.Drawing.Size(77, 13)
        Me.lblSelectedVehicle.TabIndex = 29
        Me.lblSelectedVehicle.Text = "Selected Vehicle"
        Me.lblSelectedVehicle.TextAlign = Nothing
        '
        'txtSelectedVehicle
        '
        Me.txtSelectedVehicle.AIPrompt = ""
        Me.txtSelectedVehicle.Amc = 1
        Me.txtSelectedVehicle.DmsDataControl = Nothing
        Me.txtSelectedVehicle.HintText = ""
        Me.txtSelectedVehicle.IsModified = False
        Me.txtSelectedVehicle.IsSage = False
        Me.txtSelectedVehicle.Location = New System.Drawing.Point(688, 24)
        Me.txtSelectedVehicle.MultiLine = False
        Me.txtSelectedVehicle.MultiLineSeperator = "ü"
        Me.txtSelectedVehicle.Name = "txtSelectedVehicle"
        Me.txtSelectedVehicle.Padding = New System.Windows.Forms.Padding(1)
        Me.txtSelectedVehicle.Password = False
        Me.txtSelectedVehicle.ReadOnly = True
        Me.txtSelectedVehicle.RecordName = "Selected"
        Me.txtSelectedVehicle.SelectionStart = CType(0, Object)
        Me.txtSelectedVehicle.Size = New System.Drawing.Size(310, 26)
        Me.txtSelectedVehicle.Svmc = 0
        Me.txtSelectedVehicle.TabIndex = 30
        Me.txtSelectedVehicle.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtSelectedVehicle.Vmc = 0
        Me.txtSelectedVehicle.WordWrap = False
        '
        'frmLoanCarCalendar
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1722, 895)
        Me.Controls.Add(Me.txtSelectedVehicle)
        Me.Controls.Add(Me.lblSelectedVehicle)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnConfirm)
        Me.Controls.Add(Me.btnTemp)
        Me.Controls.Add(Me.SchedulerControl1)
        Me.Controls.Add(Me.txtReturnTime)
        Me.Controls.Add(Me.txtReturnDate)
        Me.Controls.Add(Me.txtBookTime)
        Me.Controls.Add(Me.txtBookDate)
        Me.Controls.Add(Me.lblReturnDate)
        Me.Controls.Add(Me.lblBookDate)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmLoanCarCalendar.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmLoanCarCalendar.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmLoanCarCalendar"
        Me.Text = "frmLoanCarCalendar [BR: 0 CO: ]"
        Me.Controls.SetChildIndex(Me.lblBookDate, 0)
        Me.Controls.SetChildIndex(Me.lblReturnDate, 0)
        Me.Controls.SetChildIndex(Me.txtBookDate, 0)
        Me.Controls.SetChildIndex(Me.txtBookTime, 0)
        Me.Controls.SetChildIndex(Me.txtReturnDate, 0)
        Me.Controls.SetChildIndex(Me.txtReturnTime, 0)
        Me.Controls.SetChildIndex(Me.SchedulerControl1, 0)
        Me.Controls.SetChildIndex(Me.btnTemp, 0)
        Me.Controls.SetChildIndex(Me.btnConfirm, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.lblSelectedVehicle, 0)
        Me.Controls.SetChildIndex(Me.txtSelectedVehicle, 0)
        CType(Me.SchedulerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SchedulerDataStorage1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents txtReturnTime As DorleVo.DmsTextBox
    Friend WithEvents txtReturnDate As DorleVo.DmsTextBox
    Friend WithEvents txtBookTime As DorleVo.DmsTextBox
    Friend WithEvents txtBookDate As DorleVo.DmsTextBox
    Friend WithEvents lblReturnDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblBookDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SchedulerControl1 As DevExpress.XtraScheduler.SchedulerControl
    Friend WithEvents SchedulerDataStorage1 As DevExpress.XtraScheduler.SchedulerDataStorage
    Friend WithEvents btnTemp As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents btnConfirm As DorleVo.DmsButton
    Friend WithEvents lblSelectedVehicle As DorleVo.DmsLabel
    Friend WithEvents txtSelectedVehicle As DorleVo.DmsTextBox
End Class
