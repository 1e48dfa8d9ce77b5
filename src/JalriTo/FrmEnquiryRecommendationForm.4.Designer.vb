Partial Class FrmEnquiryRecommendationForm
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmEnquiryRecommendationForm))
        DmsXtraDateEdit3.MenuManager = Me.RibbonControl1
        DmsXtraDateEdit3.Name = "DmsXtraDateEdit3"
        DmsXtraDateEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        DmsXtraDateEdit3.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        DmsXtraDateEdit3.Properties.ReadOnly = True
        DmsXtraDateEdit3.QmData = Nothing
        DmsXtraDateEdit3.RecordName = "Recommendation"
        DmsXtraDateEdit3.Size = New System.Drawing.Size(96, 20)
        DmsXtraDateEdit3.Svmc = 0
        DmsXtraDateEdit3.TabIndex = 31
        DmsXtraDateEdit3.Vmc = CType(8, Short)
        DmsXtraDateEdit2.Amc = CType(9, Short)
        DmsXtraDateEdit2.DmsDataControl = Nothing
        DmsXtraDateEdit2.EditValue = Nothing
        DmsXtraDateEdit2.IsMandatory = False
        DmsXtraDateEdit2.Location = New System.Drawing.Point(365, 60)
        DmsXtraDateEdit2.MenuManager = Me.RibbonControl1
        DmsXtraDateEdit2.Name = "DmsXtraDateEdit2"
        DmsXtraDateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        DmsXtraDateEdit2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        DmsXtraDateEdit2.Properties.ReadOnly = True
        DmsXtraDateEdit2.QmData = Nothing
        DmsXtraDateEdit2.RecordName = "Recommendation"
        DmsXtraDateEdit2.Size = New System.Drawing.Size(86, 20)
        DmsXtraDateEdit2.Svmc = 0
        DmsXtraDateEdit2.TabIndex = 30
        DmsXtraDateEdit2.Vmc = CType(5, Short)
        LabelControl19.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl19.Location = New System.Drawing.Point(780, 63)
        LabelControl19.Name = "LabelControl19"
        LabelControl19.Size = New System.Drawing.Size(88, 13)
        LabelControl19.TabIndex = 29
        LabelControl19.Text = "Actual End Date"
        LabelControl18.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl18.Location = New System.Drawing.Point(780, 33)
        LabelControl18.Name = "LabelControl18"
        LabelControl18.Size = New System.Drawing.Size(81, 13)
        LabelControl18.TabIndex = 27
        LabelControl18.Text = "End Date Miles"
        LabelControl17.Location = New System.Drawing.Point(525, 63)
        LabelControl17.Name = "LabelControl17"
        LabelControl17.Size = New System.Drawing.Size(90, 13)
        LabelControl17.TabIndex = 25
        LabelControl17.Text = "Actual Months Left"
        DmsXtraTextEdit7.Amc = CType(9, Short)
        DmsXtraTextEdit7.DmsDataControl = Nothing
        DmsXtraTextEdit7.IsMandatory = False
        DmsXtraTextEdit7.Location = New System.Drawing.Point(635, 60)
        DmsXtraTextEdit7.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit7.Name = "DmsXtraTextEdit7"
        DmsXtraTextEdit7.Properties.ReadOnly = True
        DmsXtraTextEdit7.QmData = Nothing
        DmsXtraTextEdit7.RecordName = "Recommendation"
        DmsXtraTextEdit7.ShowToolTips = False
        DmsXtraTextEdit7.Size = New System.Drawing.Size(64, 20)
        DmsXtraTextEdit7.Svmc = 0
        DmsXtraTextEdit7.TabIndex = 24
        DmsXtraTextEdit7.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        DmsXtraTextEdit7.Type = DorleVo.DmsXtraTextEdit.DataType.Numeric
        DmsXtraTextEdit7.Vmc = CType(7, Short)
        LabelControl16.Location = New System.Drawing.Point(525, 33)
        LabelControl16.Name = "LabelControl16"
        LabelControl16.Size = New System.Drawing.Size(83, 13)
        LabelControl16.TabIndex = 23
        LabelControl16.Text = "Months Left Miles"
        DmsXtraTextEdit6.Amc = CType(9, Short)
        DmsXtraTextEdit6.DmsDataControl = Nothing
        DmsXtraTextEdit6.IsMandatory = False
        DmsXtraTextEdit6.Location = New System.Drawing.Point(635, 30)
        DmsXtraTextEdit6.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit6.Name = "DmsXtraTextEdit6"
        DmsXtraTextEdit6.Properties.ReadOnly = True
        DmsXtraTextEdit6.QmData = Nothing
        DmsXtraTextEdit6.RecordName = "Recommendation"
        DmsXtraTextEdit6.ShowToolTips = False
        DmsXtraTextEdit6.Size = New System.Drawing.Size(64, 20)
        DmsXtraTextEdit6.Svmc = 0
        DmsXtraTextEdit6.TabIndex = 22
        DmsXtraTextEdit6.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        DmsXtraTextEdit6.Type = DorleVo.DmsXtraTextEdit.DataType.Numeric
        DmsXtraTextEdit6.Vmc = CType(6, Short)
        LabelControl15.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl15.Location = New System.Drawing.Point(267, 62)
        LabelControl15.Name = "LabelControl15"
        LabelControl15.Size = New System.Drawing.Size(83, 13)
        LabelControl15.TabIndex = 21
        LabelControl15.Text = "End Date Time"
        LabelControl14.Location = New System.Drawing.Point(15, 93)
        LabelControl14.Name = "LabelControl14"
        LabelControl14.Size = New System.Drawing.Size(45, 13)
        LabelControl14.TabIndex = 19
        LabelControl14.Text = "Miles Left"
        DmsXtraTextEdit5.Amc = CType(9, Short)
        DmsXtraTextEdit5.DmsDataControl = Nothing
        DmsXtraTextEdit5.IsMandatory = False
        DmsXtraTextEdit5.Location = New System.Drawing.Point(120, 90)
        DmsXtraTextEdit5.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit5.Name = "DmsXtraTextEdit5"
        DmsXtraTextEdit5.Properties.ReadOnly = True
        DmsXtraTextEdit5.QmData = Nothing
        DmsXtraTextEdit5.RecordName = "Recommendation"
        DmsXtraTextEdit5.ShowToolTips = False
        DmsXtraTextEdit5.Size = New System.Drawing.Size(81, 20)
        DmsXtraTextEdit5.Svmc = 0
        DmsXtraTextEdit5.TabIndex = 18
        DmsXtraTextEdit5.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        DmsXtraTextEdit5.Type = DorleVo.DmsXtraTextEdit.DataType.Numeric
        DmsXtraTextEdit5.Vmc = CType(3, Short)
        LabelControl13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl13.Location = New System.Drawing.Point(265, 33)
        LabelControl13.Name = "LabelControl13"
        LabelControl13.Size = New System.Drawing.Size(82, 13)
        LabelControl13.TabIndex = 17
        LabelControl13.Text = "Months Left Time"
        DmsXtraTextEdit4.Amc = CType(9, Short)
        DmsXtraTextEdit4.DmsDataControl = Nothing
        DmsXtraTextEdit4.IsMandatory = False
        DmsXtraTextEdit4.Location = New System.Drawing.Point(365, 30)
        DmsXtraTextEdit4.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit4.Name = "DmsXtraTextEdit4"
        DmsXtraTextEdit4.Properties.ReadOnly = True
        DmsXtraTextEdit4.QmData = Nothing
        DmsXtraTextEdit4.RecordName = "Recommendation"
        DmsXtraTextEdit4.ShowToolTips = False
        DmsXtraTextEdit4.Size = New System.Drawing.Size(86, 20)
        DmsXtraTextEdit4.Svmc = 0
        DmsXtraTextEdit4.TabIndex = 16
        DmsXtraTextEdit4.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        DmsXtraTextEdit4.Type = DorleVo.DmsXtraTextEdit.DataType.Numeric
        DmsXtraTextEdit4.Vmc = CType(4, Short)
        LabelControl12.Location = New System.Drawing.Point(15, 63)
        LabelControl12.Name = "LabelControl12"
        LabelControl12.Size = New System.Drawing.Size(70, 13)
        LabelControl12.TabIndex = 15
        LabelControl12.Text = "Maximum Miles"
        DmsXtraTextEdit3.Amc = CType(9, Short)
        DmsXtraTextEdit3.DmsDataControl = Nothing
        DmsXtraTextEdit3.IsMandatory = False
        DmsXtraTextEdit3.Location = New System.Drawing.Point(120, 60)
        DmsXtraTextEdit3.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit3.Name = "DmsXtraTextEdit3"
        DmsXtraTextEdit3.Properties.ReadOnly = True
        DmsXtraTextEdit3.QmData = Nothing
        DmsXtraTextEdit3.RecordName = "Recommendation"
        DmsXtraTextEdit3.ShowToolTips = False
        DmsXtraTextEdit3.Size = New System.Drawing.Size(81, 20)
        DmsXtraTextEdit3.Svmc = 0
        DmsXtraTextEdit3.TabIndex = 14
        DmsXtraTextEdit3.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        DmsXtraTextEdit3.Type = DorleVo.DmsXtraTextEdit.DataType.Numeric
        DmsXtraTextEdit3.Vmc = CType(2, Short)
        LabelControl11.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl11.Location = New System.Drawing.Point(15, 33)
        LabelControl11.Name = "LabelControl11"
        LabelControl11.Size = New System.Drawing.Size(94, 13)
        LabelControl11.TabIndex = 13
        LabelControl11.Text = "Duration in Months"
        DmsXtraTextEdit2.Amc = CType(9, Short)
        DmsXtraTextEdit2.DmsDataControl = Nothing
        DmsXtraTextEdit2.IsMandatory = False
        DmsXtraTextEdit2.Location = New System.Drawing.Point(120, 30)
        DmsXtraTextEdit2.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit2.Name = "DmsXtraTextEdit2"
        DmsXtraTextEdit2.Properties.ReadOnly = True
        DmsXtraTextEdit2.QmData = Nothing
        DmsXtraTextEdit2.RecordName = "Recommendation"
        DmsXtraTextEdit2.ShowToolTips = False
        DmsXtraTextEdit2.Size = New System.Drawing.Size(81, 20)
        DmsXtraTextEdit2.Svmc = 0
        DmsXtraTextEdit2.TabIndex = 12
        DmsXtraTextEdit2.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        DmsXtraTextEdit2.Type = DorleVo.DmsXtraTextEdit.DataType.Numeric
        DmsXtraTextEdit2.Vmc = CType(1, Short)
        SplitContainerControl3.Location = New System.Drawing.Point(9, 1067)
        SplitContainerControl3.Name = "SplitContainerControl3"
        '
        'SplitContainerControl3.Panel1
        '
        SplitContainerControl3.Panel1.Controls.Add(GroupControl9)
        SplitContainerControl3.Panel1.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        SplitContainerControl3.Panel1.Text = "Panel1"
        '
        'SplitContainerControl3.Panel2
        '
        SplitContainerControl3.Panel2.Controls.Add(GcActualDeposit)
        SplitContainerControl3.Panel2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        SplitContainerControl3.Panel2.Text = "Panel2"
        SplitContainerControl3.Size = New System.Drawing.Size(991, 216)
        SplitContainerControl3.SplitterPosition = 493
        SplitContainerControl3.TabIndex = 19
        SplitContainerControl3.Text = "SplitContainerControl3"
        '
        'GroupControl9
        '
        GroupControl9.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.0!)
        GroupControl9.AppearanceCaption.Options.UseFont = True
        GroupControl9.Controls.Add(LabelControl65)
        GroupControl9.Controls.Add(DmsXtraTextEdit46)
        GroupControl9.Controls.Add(LabelControl64)
        GroupControl9.Controls.Add(DmsXtraTextEdit45)
        GroupControl9.Controls.Add(LabelControl63)
        GroupControl9.Controls.Add(DmsXtraTextEdit44)
        GroupControl9.Controls.Add(LabelControl62)
        GroupControl9.Controls.Add(DmsXtraTextEdit43)
        GroupControl9.Controls.Add(LabelControl61)
        GroupControl9.Controls.Add(DmsXtraTextEdit42)
        GroupControl9.Controls.Add(LabelControl60)
        GroupControl9.Controls.Add(DmsXtraTextEdit41)
        GroupControl9.Dock = System.Windows.Forms.DockStyle.Fill
        GroupControl9.Location = New System.Drawing.Point(0, 0)
        GroupControl9.LookAndFeel.UseDefaultLookAndFeel = False
        GroupControl9.Name = "GroupControl9"
        GroupControl9.Size = New System.Drawing.Size(488, 216)
        GroupControl9.TabIndex = 10
        GroupControl9.Text = "Recommended Deposits"
        '
        'LabelControl65
        '
        LabelControl65.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        LabelControl65.Appearance.Options.UseFont = True
        LabelControl65.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl65.Location = New System.Drawing.Point(46, 183)
        LabelControl65.Name = "LabelControl65"
        LabelControl65.Size = New System.Drawing.Size(155, 13)
        LabelControl65.TabIndex = 79
        LabelControl65.Text = "Your Total Deposit"
        '
        'DmsXtraTextEdit46
        '
        DmsXtraTextEdit46.Amc = CType(15, Short)
        DmsXtraTextEdit46.DmsDataControl = Nothing
        DmsXtraTextEdit46.IsMandatory = False
        DmsXtraTextEdit46.Location = New System.Drawing.Point(222, 180)
        DmsXtraTextEdit46.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit46.Name = "DmsXtraTextEdit46"
        DmsXtraTextEdit46.Properties.ReadOnly = True
        DmsXtraTextEdit46.QmData = Nothing
        DmsXtraTextEdit46.RecordName = "Recommendation"
        DmsXtraTextEdit46.ShowToolTips = False
        DmsXtraTextEdit46.Size = New System.Drawing.Size(97, 20)
        DmsXtraTextEdit46.Svmc = 0
        DmsXtraTextEdit46.TabIndex = 78
        DmsXtraTextEdit46.ToolTip = vbCrLf
        DmsXtraTextEdit46.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        DmsXtraTextEdit46.Type = DorleVo.DmsXtraTextEdit.DataType.Currency
        DmsXtraTextEdit46.Vmc = CType(6, Short)
        '
        'LabelControl64
        '
        LabelControl64.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl64.Location = New System.Drawing.Point(46, 153)
        LabelControl64.Name = "LabelControl64"
        LabelControl64.Size = New System.Drawing.Size(155, 13)
        LabelControl64.TabIndex = 77
        LabelControl64.Text = "Your Cash Input"
        '
        'DmsXtraTextEdit45
        '
        DmsXtraTextEdit45.Amc = CType(15, Short)
        DmsXtraTextEdit45.DmsDataControl = Nothing
        DmsXtraTextEdit45.IsMandatory = False
        DmsXtraTextEdit45.Location = New System.Drawing.Point(222, 150)
        DmsXtraTextEdit45.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit45.Name = "DmsXtraTextEdit45"
        DmsXtraTextEdit45.Properties.ReadOnly = True
        DmsXtraTextEdit45.QmData = Nothing
        DmsXtraTextEdit45.RecordName = "Recommendation"
        DmsXtraTextEdit45.ShowToolTips = False
        DmsXtraTextEdit45.Size = New System.Drawing.Size(97, 20)
        DmsXtraTextEdit45.Svmc = 0
        DmsXtraTextEdit45.TabIndex = 76
        DmsXtraTextEdit45.ToolTip = vbCrLf
        DmsXtraTextEdit45.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        DmsXtraTextEdit45.Type = DorleVo.DmsXtraTextEdit.DataType.Currency
        DmsXtraTextEdit45.Vmc = CType(5, Short)
        '
        'LabelControl63
        '
        LabelControl63.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        LabelControl63.Appearance.Options.UseFont = True
        LabelControl63.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl63.Location = New System.Drawing.Point(46, 123)
        LabelControl63.Name = "LabelControl63"
        LabelControl63.Size = New System.Drawing.Size(155, 13)
        LabelControl63.TabIndex = 75
        LabelControl63.Text = "Carry Forward"
        '
        'DmsXtraTextEdit44
        '
        DmsXtraTextEdit44.Amc = CType(15, Short)
        DmsXtraTextEdit44.DmsDataControl = Nothing
        DmsXtraTextEdit44.IsMandatory = False
        DmsXtraTextEdit44.Location = New System.Drawing.Point(222, 120)
        DmsXtraTextEdit44.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit44.Name = "DmsXtraTextEdit44"
        DmsXtraTextEdit44.Properties.ReadOnly = True
        DmsXtraTextEdit44.QmData = Nothing
        DmsXtraTextEdit44.RecordName = "Recommendation"
        DmsXtraTextEdit44.ShowToolTips = False
        DmsXtraTextEdit44.Size = New System.Drawing.Size(97, 20)
        DmsXtraTextEdit44.Svmc = 0
        DmsXtraTextEdit44.TabIndex = 74
        DmsXtraTextEdit44.ToolTip = vbCrLf
        DmsXtraTextEdit44.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        DmsXtraTextEdit44.Type = DorleVo.DmsXtraTextEdit.DataType.Currency
        DmsXtraTextEdit44.Vmc = CType(4, Short)
        '
        'LabelControl62
        '
        LabelControl62.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl62.Location = New System.Drawing.Point(46, 93)
        LabelControl62.Name = "LabelControl62"
        LabelControl62.Size = New System.Drawing.Size(155, 13)
        LabelControl62.TabIndex = 73
        LabelControl62.Text = "Cash Back To You"
        '
        'DmsXtraTextEdit43
        '
        DmsXtraTextEdit43.Amc = CType(15, Short)
        DmsXtraTextEdit43.DmsDataControl = Nothing
        DmsXtraTextEdit43.IsMandatory = False
        DmsXtraTextEdit43.Location = New System.Drawing.Point(222, 90)
        DmsXtraTextEdit43.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit43.Name = "DmsXtraTextEdit43"
        DmsXtraTextEdit43.Properties.ReadOnly = True
        DmsXtraTextEdit43.QmData = Nothing
        DmsXtraTextEdit43.RecordName = "Recommendation"
        DmsXtraTextEdit43.ShowToolTips = False
        DmsXtraTextEdit43.Size = New System.Drawing.Size(97, 20)
        DmsXtraTextEdit43.Svmc = 0
        DmsXtraTextEdit43.TabIndex = 72
        DmsXtraTextEdit43.ToolTip = vbCrLf
        DmsXtraTextEdit43.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        DmsXtraTextEdit43.Type = DorleVo.DmsXtraTextEdit.DataType.Currency
        DmsXtraTextEdit43.Vmc = CType(3, Short)
        '
        'LabelControl61
        '
        LabelControl61.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl61.Location = New System.Drawing.Point(46, 63)
        LabelControl61.Name = "LabelControl61"
        LabelControl61.Size = New System.Drawing.Size(155, 13)
        LabelControl61.TabIndex = 71
        LabelControl61.Text = "Your Settlement"
        '
        'DmsXtraTextEdit42
        '
        DmsXtraTextEdit42.Amc = CType(15, Short)
        DmsXtraTextEdit42.DmsDataControl = Nothing
        DmsXtraTextEdit42.IsMandatory = False
        DmsXtraTextEdit42.Location = New System.Drawing.Point(222, 60)
        DmsXtraTextEdit42.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit42.Name = "DmsXtraTextEdit42"
        DmsXtraTextEdit42.QmData = Nothing
        DmsXtraTextEdit42.RecordName = "Recommendation"
        DmsXtraTextEdit42.ShowToolTips = False
        DmsXtraTextEdit42.Size = New System.Drawing.Size(97, 20)
        DmsXtraTextEdit42.Svmc = 0
        DmsXtraTextEdit42.TabIndex = 70
        DmsXtraTextEdit42.ToolTip = vbCrLf
        DmsXtraTextEdit42.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        DmsXtraTextEdit42.Type = DorleVo.DmsXtraTextEdit.DataType.Currency
        DmsXtraTextEdit42.Vmc = CType(2, Short)
        '
        'LabelControl60
        '
        LabelControl60.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl60.Location = New System.Drawing.Point(46, 33)
        LabelControl60.Name = "LabelControl60"
        LabelControl60.Size = New System.Drawing.Size(155, 13)
        LabelControl60.TabIndex = 69
        LabelControl60.Text = "Your Part Exchange"
        '
        'DmsXtraTextEdit41
        '
        DmsXtraTextEdit41.Amc = CType(15, Short)
        DmsXtraTextEdit41.DmsDataControl = Nothing
        DmsXtraTextEdit41.IsMandatory = False
        DmsXtraTextEdit41.Location = New System.Drawing.Point(222, 30)
        DmsXtraTextEdit41.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit41.Name = "DmsXtraTextEdit41"
        DmsXtraTextEdit41.QmData = Nothing
        DmsXtraTextEdit41.RecordName = "Recommendation"
        DmsXtraTextEdit41.ShowToolTips = False
        DmsXtraTextEdit41.Size = New System.Drawing.Size(97, 20)
        DmsXtraTextEdit41.Svmc = 0
        DmsXtraTextEdit41.TabIndex = 68
        DmsXtraTextEdit41.ToolTip = vbCrLf
        DmsXtraTextEdit41.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        DmsXtraTextEdit41.Type = DorleVo.DmsXtraTextEdit.DataType.Currency
        DmsXtraTextEdit41.Vmc = CType(1, Short)
        '
        'GcActualDeposit
        '
        GcActualDeposit.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.0!)
        GcActualDeposit.AppearanceCaption.Options.UseFont = True
        GcActualDeposit.Controls.Add(BtnResetActualDeposit)
        GcActualDeposit.Controls.Add(txtDepositDifference)
        GcActualDeposit.Controls.Add(LabelControl66)
        GcActualDeposit.Controls.Add(DmsXtraTextEdit47)
        GcActualDeposit.Controls.Add(LabelControl67)
        GcActualDeposit.Controls.Add(DmsXtraTextEdit48)
        GcActualDeposit.Controls.Add(LabelControl68)
        GcActualDeposit.Controls.Add(DmsXtraTextEdit49)
        GcActualDeposit.Controls.Add(LabelControl69)
        GcActualDeposit.Controls.Add(DmsXtraTextEdit50)
        GcActualDeposit.Controls.Add(LabelControl70)
        GcActualDeposit.Controls.Add(DmsXtraTextEdit51)
        GcActualDeposit.Controls.Add(LabelControl71)
        GcActualDeposit.Controls.Add(DmsXtraTextEdit52)
        GcActualDeposit.Dock = System.Windows.Forms.DockStyle.Fill
        GcActualDeposit.Location = New System.Drawing.Point(5, 0)
        GcActualDeposit.LookAndFeel.UseDefaultLookAndFeel = False
        GcActualDeposit.Name = "GcActualDeposit"
        GcActualDeposit.Size = New System.Drawing.Size(488, 216)
        GcActualDeposit.TabIndex = 4
        GcActualDeposit.Text = "Actual Deposit"
        GcActualDeposit.Visible = False
        '
        'BtnResetActualDeposit
        '
        BtnResetActualDeposit.ImageOptions.Image = CType(resources.GetObject("BtnResetActualDeposit.ImageOptions.Image"), System.Drawing.Image)
        BtnResetActualDeposit.Location = New System.Drawing.Point(256, 2)
        BtnResetActualDeposit.Name = "BtnResetActualDeposit"
        BtnResetActualDeposit.Size = New System.Drawing.Size(23, 19)
        BtnResetActualDeposit.TabIndex = 102
        '
        'txtDepositDifference
        '
        txtDepositDifference.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        txtDepositDifference.Appearance.ForeColor = System.Drawing.Color.Red
        txtDepositDifference.Appearance.Options.UseFont = True
        txtDepositDifference.Appearance.Options.UseForeColor = True
        txtDepositDifference.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        txtDepositDifference.Location = New System.Drawing.Point(328, 183)
        txtDepositDifference.Name = "txtDepositDifference"
        txtDepositDifference.Size = New System.Drawing.Size(155, 13)
        txtDepositDifference.TabIndex = 92
        txtDepositDifference.Text = "More Than 20%"
        txtDepositDifference.Visible = False
        '
        'LabelControl66
        '
        LabelControl66.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        LabelControl66.Appearance.Options.UseFont = True
        LabelControl66.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl66.Location = New System.Drawing.Point(46, 183)
        LabelControl66.Name = "LabelControl66"
        LabelControl66.Size = New System.Drawing.Size(155, 13)
        LabelControl66.TabIndex = 91
        LabelControl66.Text = "Your Total Deposit"
        '
        'DmsXtraTextEdit47
        '
        DmsXtraTextEdit47.Amc = CType(16, Short)
        DmsXtraTextEdit47.DmsDataControl = Nothing
        DmsXtraTextEdit47.IsMandatory = False
        DmsXtraTextEdit47.Location = New System.Drawing.Point(222, 180)
        DmsXtraTextEdit47.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit47.Name = "DmsXtraTextEdit47"
        DmsXtraTextEdit47.Properties.ReadOnly = True
        DmsXtraTextEdit47.QmData = Nothing
        DmsXtraTextEdit47.RecordName = "Recommendation"
        DmsXtraTextEdit47.ShowToolTips = False
        DmsXtraTextEdit47.Size = New System.Drawing.Size(97, 20)
        DmsXtraTextEdit47.Svmc = 0
        DmsXtraTextEdit47.TabIndex = 90
        DmsXtraTextEdit47.ToolTip = vbCrLf
        DmsXtraTextEdit47.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        DmsXtraTextEdit47.Type = DorleVo.DmsXtraTextEdit.DataType.Currency
        DmsXtraTextEdit47.Vmc = CType(6, Short)
        '
        'LabelControl67
        '
        LabelControl67.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl67.Location = New System.Drawing.Point(46, 153)
        LabelControl67.Name = "LabelControl67"
        LabelControl67.Size = New System.Drawing.Size(155, 13)
        LabelControl67.TabIndex = 89
        LabelControl67.Text = "Your Cash Input"
        '
        'DmsXtraTextEdit48
        '
        DmsXtraTextEdit48.Amc = CType(16, Short)
        DmsXtraTextEdit48.DmsDataControl = Nothing
        DmsXtraTextEdit48.IsMandatory = False
        DmsXtraTextEdit48.Location = New System.Drawing.Point(222, 150)
        DmsXtraTextEdit48.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit48.Name = "DmsXtraTextEdit48"
        DmsXtraTextEdit48.QmData = Nothing
        DmsXtraTextEdit48.RecordName = "Recommendation"
        DmsXtraTextEdit48.ShowToolTips = False
        DmsXtraTextEdit48.Size = New System.Drawing.Size(97, 20)
        DmsXtraTextEdit48.Svmc = 0
        DmsXtraTextEdit48.TabIndex = 88
        DmsXtraTextEdit48.ToolTip = vbCrLf
        DmsXtraTextEdit48.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        DmsXtraTextEdit48.Type = DorleVo.DmsXtraTextEdit.DataType.Currency
        DmsXtraTextEdit48.Vmc = CType(5, Short)
        '
        'LabelControl68
        '
        LabelControl68.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        LabelControl68.Appearance.Options.UseFont = True
        LabelControl68.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl68.Location = New System.Drawing.Point(46, 123)
        LabelControl68.Name = "LabelControl68"
        LabelControl68.Size = New System.Drawing.Size(155, 13)
        LabelControl68.TabIndex = 87
        LabelControl68.Text = "Carry Forward"
        '
        'DmsXtraTextEdit49
        '
        DmsXtraTextEdit49.Amc = CType(16, Short)
        DmsXtraTextEdit49.DmsDataControl = Nothing
        DmsXtraTextEdit49.IsMandatory = False
        DmsXtraTextEdit49.Location = New System.Drawing.Point(222, 120)
        DmsXtraTextEdit49.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit49.Name = "DmsXtraTextEdit49"
        DmsXtraTextEdit49.Properties.ReadOnly = True
        DmsXtraTextEdit49.QmData = Nothing
        DmsXtraTextEdit49.RecordName = "Recommendation"
        DmsXtraTextEdit49.ShowToolTips = False
        DmsXtraTextEdit49.Size = New System.Drawing.Size(97, 20)
        DmsXtraTextEdit49.Svmc = 0
        DmsXtraTextEdit49.TabIndex = 86
        DmsXtraTextEdit49.ToolTip = vbCrLf
        DmsXtraTextEdit49.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        DmsXtraTextEdit49.Type = DorleVo.DmsXtraTextEdit.DataType.Currency
        DmsXtraTextEdit49.Vmc = CType(4, Short)
        '
        'LabelControl69
        '
        LabelControl69.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl69.Location = New System.Drawing.Point(46, 93)
        LabelControl69.Name = "LabelControl69"
        LabelControl69.Size = New System.Drawing.Size(155, 13)
        LabelControl69.TabIndex = 85
        LabelControl69.Text = "Cash Back To You"
        '
        'DmsXtraTextEdit50
        '
        DmsXtraTextEdit50.Amc = CType(16, Short)
        DmsXtraTextEdit50.DmsDataControl = Nothing
        DmsXtraTextEdit50.IsMandatory = False
        DmsXtraTextEdit50.Location = New System.Drawing.Point(222, 90)
        DmsXtraTextEdit50.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit50.Name = "DmsXtraTextEdit50"
        DmsXtraTextEdit50.QmData = Nothing
        DmsXtraTextEdit50.RecordName = "Recommendation"
        DmsXtraTextEdit50.ShowToolTips = False
        DmsXtraTextEdit50.Size = New System.Drawing.Size(97, 20)
        DmsXtraTextEdit50.Svmc = 0
        DmsXtraTextEdit50.TabIndex = 84
        DmsXtraTextEdit50.ToolTip = vbCrLf
        DmsXtraTextEdit50.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        DmsXtraTextEdit50.Type = DorleVo.DmsXtraTextEdit.DataType.Currency
        DmsXtraTextEdit50.Vmc = CType(3, Short)
        '
        'LabelControl70
        '
        LabelControl70.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl70.Location = New System.Drawing.Point(46, 63)
        LabelControl70.Name = "LabelControl70"
        LabelControl70.Size = New System.Drawing.Size(155, 13)
        LabelControl70.TabIndex = 83
        LabelControl70.Text = "Your Settlement"
        '
        'DmsXtraTextEdit51
        '
        DmsXtraTextEdit51.Amc = CType(16, Short)
        DmsXtraTextEdit51.DmsDataControl = Nothing
        DmsXtraTextEdit51.IsMandatory = False
        DmsXtraTextEdit51.Location = New System.Drawing.Point(222, 60)
        DmsXtraTextEdit51.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit51.Name = "DmsXtraTextEdit51"
        DmsXtraTextEdit51.QmData = Nothing
        DmsXtraTextEdit51.RecordName = "Recommendation"
        DmsXtraTextEdit51.ShowToolTips = False
        DmsXtraTextEdit51.Size = New System.Drawing.Size(97, 20)
        DmsXtraTextEdit51.Svmc = 0
        DmsXtraTextEdit51.TabIndex = 82
        DmsXtraTextEdit51.ToolTip = vbCrLf
        DmsXtraTextEdit51.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        DmsXtraTextEdit51.Type = DorleVo.DmsXtraTextEdit.DataType.Currency
        DmsXtraTextEdit51.Vmc = CType(2, Short)
        '
        'LabelControl71
        '
        LabelControl71.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl71.Location = New System.Drawing.Point(46, 33)
        LabelControl71.Name = "LabelControl71"
        LabelControl71.Size = New System.Drawing.Size(155, 13)
        LabelControl71.TabIndex = 81
        LabelControl71.Text = "Your Part Exchange"
        '
        'DmsXtraTextEdit52
        '
        DmsXtraTextEdit52.Amc = CType(16, Short)
        DmsXtraTextEdit52.DmsDataControl = Nothing
        DmsXtraTextEdit52.IsMandatory = False
        DmsXtraTextEdit52.Location = New System.Drawing.Point(222, 30)
        DmsXtraTextEdit52.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit52.Name = "DmsXtraTextEdit52"
        DmsXtraTextEdit52.QmData = Nothing
        DmsXtraTextEdit52.RecordName = "Recommendation"
        DmsXtraTextEdit52.ShowToolTips = False
        DmsXtraTextEdit52.Size = New System.Drawing.Size(97, 20)
        DmsXtraTextEdit52.Svmc = 0
        DmsXtraTextEdit52.TabIndex = 80
        DmsXtraTextEdit52.ToolTip = vbCrLf
        DmsXtraTextEdit52.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        DmsXtraTextEdit52.Type = DorleVo.DmsXtraTextEdit.DataType.Currency
        DmsXtraTextEdit52.Vmc = CType(1, Short)
        '
        'SplitContainerControl2
        '
        SplitContainerControl2.Location = New System.Drawing.Point(9, 656)
        SplitContainerControl2.MinimumSize = New System.Drawing.Size(991, 100)
        SplitContainerControl2.Name = "SplitContainerControl2"
        '
        'SplitContainerControl2.Panel1
        '
        SplitContainerControl2.Panel1.Controls.Add(GroupControl2)
        SplitContainerControl2.Panel1.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        SplitContainerControl2.Panel1.Text = "Panel1"
        '
        'SplitContainerControl2.Panel2
        '
        SplitContainerControl2.Panel2.Controls.Add(GcActualPurchases)
        SplitContainerControl2.Panel2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        SplitContainerControl2.Panel2.Text = "Panel2"
        SplitContainerControl2.Size = New System.Drawing.Size(991, 392)
        SplitContainerControl2.SplitterPosition = 493
        SplitContainerControl2.TabIndex = 18
        SplitContainerControl2.Text = "SplitContainerControl2"
        '
        'GroupControl2
        '
        GroupControl2.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.0!)
        GroupControl2.AppearanceCaption.Options.UseFont = True
        GroupControl2.Controls.Add(LabelControl49)
        GroupControl2.Controls.Add(LabelControl46)
        GroupControl2.Controls.Add(DmsXtraTextEdit25)
        GroupControl2.Controls.Add(BtnClearAccessoriesRec)
        GroupControl2.Controls.Add(BtnClearNonVatAccessoriesRec)
        GroupControl2.Controls.Add(btnChangeServicePlan)
        GroupControl2.Controls.Add(lblServicePlan)
        GroupControl2.Controls.Add(txtServicePlan)
        GroupControl2.Controls.Add(BtnAddAccessoryRecNonVat)
        GroupControl2.Controls.Add(BtnAddAccessoryRec)
        GroupControl2.Controls.Add(LabelControl102)
        GroupControl2.Controls.Add(TxtAccessoryTot)
        GroupControl2.Controls.Add(LabelControl101)
        GroupControl2.Controls.Add(TxtAccessoriesNonVatTot)
        GroupControl2.Controls.Add(lbRecBrkCover)
        GroupControl2.Controls.Add(DmsXtraTextEdit14)
        GroupControl2.Controls.Add(LabelControl50)
        GroupControl2.Controls.Add(DmsXtraTextEdit33)
        GroupControl2.Controls.Add(lblRecGap)
        GroupControl2.Controls.Add(DmsXtraTextEdit32)
        GroupControl2.Controls.Add(LabelControl48)
        GroupControl2.Controls.Add(DmsXtraTextEdit31)
        GroupControl2.Controls.Add(LabelControl47)
        GroupControl2.Controls.Add(DmsXtraTextEdit30)
        GroupControl2.Controls.Add(lblRecExtWarr)
        GroupControl2.Controls.Add(DmsXtraTextEdit29)
        GroupControl2.Controls.Add(LabelControl45)
        GroupControl2.Controls.Add(DmsXtraTextEdit27)
        GroupControl2.Controls.Add(LabelControl44)
        GroupControl2.Controls.Add(DmsXtraTextEdit15)
        GroupControl2.Dock = System.Windows.Forms.DockStyle.Fill
        GroupControl2.Location = New System.Drawing.Point(0, 0)
        GroupControl2.LookAndFeel.UseDefaultLookAndFeel = False
        GroupControl2.Name = "GroupControl2"
        GroupControl2.Size = New System.Drawing.Size(488, 392)
        GroupControl2.TabIndex = 10
        GroupControl2.Text = "Recommended Purchases"
        '
        'LabelControl49
        '
        LabelControl49.Appearance.ForeColor = System.Drawing.Color.Red
        LabelControl49.Appearance.Options.UseForeColor = True
        LabelControl49.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl49.Location = New System.Drawing.Point(350, 304)
        LabelControl49.Name = "LabelControl49"
        LabelControl49.Size = New System.Drawing.Size(97, 13)
        LabelControl49.TabIndex = 98
        LabelControl49.Text = "Subject To Eligibility"
        '
        'LabelControl46
        '
        LabelControl46.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        LabelControl46.Location = New System.Drawing.Point(46, 304)
        LabelControl46.Name = "LabelControl46"
        LabelControl46.Size = New System.Drawing.Size(155, 13)
        LabelControl46.TabIndex = 97
        LabelControl46.Text = "5 Day's Free Vehicle Insurance"
        '
        'DmsXtraTextEdit25
        '
        DmsXtraTextEdit25.Amc = CType(13, Short)
        DmsXtraTextEdit25.DmsDataControl = Nothing
        DmsXtraTextEdit25.IsMandatory = False
        DmsXtraTextEdit25.Location = New System.Drawing.Point(222, 301)
        DmsXtraTextEdit25.MenuManager = Me.RibbonControl1
        DmsXtraTextEdit25.Name = "DmsXtraTextEdit25"
        DmsXtraTextEdit25.Properties.ReadOnly = True
        DmsXtraTextEdit25.QmData = Nothing
        DmsXtraTextEdit25.RecordName = "Recommendation"
        DmsXtraTextEdit25.ShowToolTips = False
        DmsXtraTextEdit25.Size = New System.Drawing.Size(97, 20)
        DmsXtraTextEdit25.Svmc = 0
        DmsXtraTextEdit25.TabIndex = 96
        DmsXtraTextEdit25.ToolTip = vbCrLf
        DmsXtraTextEdit25.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        DmsXtraTextEdit25.Type = DorleVo.DmsXtraTextEdit.DataType.Currency
        DmsXtraTextEdit25.Vmc = CType(11, Short)
        '
        'BtnClearAccessoriesRec
        '
        BtnClearAccessoriesRec.Location = New System.Drawing.Point(404, 181)
        BtnClearAccessoriesRec.Name = "BtnClearAccessoriesRec"
        BtnClearAccessoriesRec.Size = New System.Drawing.Size(47, 20)
        BtnClearAccessoriesRec.TabIndex = 95
        BtnClearAccessoriesRec.Text = "Clear"
        '
        'BtnClearNonVatAccessoriesRec
        '
        BtnClearNonVatAccessoriesRec.Location = New System.Drawing.Point(404, 332)
        BtnClearNonVatAccessoriesRec.Name = "BtnClearNonVatAccessoriesRec"
        BtnClearNonVatAccessoriesRec.Size = New System.Drawing.Size(47, 20)
        BtnClearNonVatAccessoriesRec.TabIndex = 94
        BtnClearNonVatAccessoriesRec.Text = "Clear"
        '
        'btnChangeServicePlan
        '
        btnChangeServicePlan.Location = New System.Drawing.Point(343, 151)
        btnChangeServicePlan.Name = "btnChangeServicePlan"
        btnChangeServicePlan.Size = New System.Drawing.Size(108, 20)
        btnChangeServicePlan.TabIndex = 80
        btnChangeServicePlan.Text = "Change"
        btnChangeServicePlan.Visible = False
        '
        'lblServicePlan
        '
        lblServicePlan.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        lblServicePlan.Location = New System.Drawing.Point(46, 154)
        lblServicePlan.Name = "lblServicePlan"
        lblServicePlan.Size = New System.Drawing.Size(155, 13)
        lblServicePlan.TabIndex = 79
        lblServicePlan.Text = "Service Plan"
        lblServicePlan.Visible = False
        '
        'txtServicePlan
        '
        txtServicePlan.Amc = CType(99, Short)
        txtServicePlan.DmsDataControl = Nothing
        txtServicePlan.IsMandatory = False
        txtServicePlan.Location = New System.Drawing.Point(222, 150)
        txtServicePlan.MenuManager = Me.RibbonControl1
        txtServicePlan.Name = "txtServicePlan"
        txtServicePlan.Properties.ReadOnly = True
        txtServicePlan.QmData = Nothing
        txtServicePlan.RecordName = "Recommendation"
        txtServicePlan.ShowToolTips = False
        txtServicePlan.Size = New System.Drawing.Size(97, 20)
        txtServicePlan.Svmc = 0
        txtServicePlan.TabIndex = 78
        txtServicePlan.ToolTip = vbCrLf
        txtServicePlan.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        txtServicePlan.Type = DorleVo.DmsXtraTextEdit.DataType.Currency
        txtServicePlan.Visible = False
        txtServicePlan.Vmc = CType(0, Short)
        '
        'BtnAddAccessoryRecNonVat
        '
        BtnAddAccessoryRecNonVat.Location = New System.Drawing.Point(343, 331)
        BtnAddAccessoryRecNonVat.Name = "BtnAddAccessoryRecNonVat"
        BtnAddAccessoryRecNonVat.Size = New System.Drawing.Size(47, 20)
        BtnAddAccessoryRecNonVat.TabIndex = 77
        BtnAddAccessoryRecNonVat.Text = "Add"
        '
        'BtnAddAccessoryRec
        '
        BtnAddAccessoryRec.Location = New System.Drawing.Point(343, 181)
        BtnAddAccessoryRec.Name = "BtnAddAccessoryRec"
        BtnAddAccessoryRec.Size = New System.Drawing.Size(47, 20)
        BtnAddAccessoryRec.TabIndex = 76
        BtnAddAccessoryRec.Text = "Add"
    End Sub

End Class
