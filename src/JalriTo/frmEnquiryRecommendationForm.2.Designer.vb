Partial Class FrmEnquiryRecommendationForm
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()

        Me.GroupControl14.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl14.Name = "GroupControl14"
        Me.GroupControl14.Size = New System.Drawing.Size(627, 154)
        Me.GroupControl14.TabIndex = 10
        Me.GroupControl14.Text = "Notes For This Customer"
        Me.DmsXtraMemoEdit1.Amc = 27
        Me.DmsXtraMemoEdit1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DmsXtraMemoEdit1.DmsDataControl = Nothing
        Me.DmsXtraMemoEdit1.IsMandatory = False
        Me.DmsXtraMemoEdit1.Location = New System.Drawing.Point(9, 30)
        Me.DmsXtraMemoEdit1.MenuManager = Me.RibbonControl1
        Me.DmsXtraMemoEdit1.MultiLineSeperator = "ü"
        Me.DmsXtraMemoEdit1.Name = "DmsXtraMemoEdit1"
        Me.DmsXtraMemoEdit1.QmData = Nothing
        Me.DmsXtraMemoEdit1.RecordName = "Recommendation"
        Me.DmsXtraMemoEdit1.Size = New System.Drawing.Size(607, 114)
        Me.DmsXtraMemoEdit1.Svmc = 0
        Me.DmsXtraMemoEdit1.TabIndex = 0
        Me.DmsXtraMemoEdit1.Vmc = 1
        Me.GcActualTerms.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GcActualTerms.AppearanceCaption.Options.UseFont = True
        Me.GcActualTerms.Controls.Add(Me.DmsXtraTextEdit90)
        Me.GcActualTerms.Controls.Add(Me.LabelControl109)
        Me.GcActualTerms.Controls.Add(Me.DmsXtraTextEdit88)
        Me.GcActualTerms.Controls.Add(Me.LabelControl107)
        Me.GcActualTerms.Controls.Add(Me.DmsXtraTextEdit89)
        Me.GcActualTerms.Controls.Add(Me.LabelControl108)
        Me.GcActualTerms.Controls.Add(Me.DmsXtraTextEdit58)
        Me.GcActualTerms.Controls.Add(Me.DmsXtraTextEdit55)
        Me.GcActualTerms.Controls.Add(Me.LabelControl74)
        Me.GcActualTerms.Controls.Add(Me.DmsXtraTextEdit56)
        Me.GcActualTerms.Controls.Add(Me.LabelControl75)
        Me.GcActualTerms.Controls.Add(Me.DmsXtraTextEdit57)
        Me.GcActualTerms.Controls.Add(Me.LabelControl76)
        Me.GcActualTerms.Controls.Add(Me.LabelControl77)
        Me.GcActualTerms.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GcActualTerms.Location = New System.Drawing.Point(5, 0)
        Me.GcActualTerms.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GcActualTerms.Name = "GcActualTerms"
        Me.GcActualTerms.Size = New System.Drawing.Size(349, 154)
        Me.GcActualTerms.TabIndex = 4
        Me.GcActualTerms.Text = "Actual Terms"
        Me.DmsXtraTextEdit90.Amc = 26
        Me.DmsXtraTextEdit90.DmsDataControl = Nothing
        Me.DmsXtraTextEdit90.IsMandatory = False
        Me.DmsXtraTextEdit90.Location = New System.Drawing.Point(256, 60)
        Me.DmsXtraTextEdit90.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit90.Name = "DmsXtraTextEdit90"
        Me.DmsXtraTextEdit90.QmData = Nothing
        Me.DmsXtraTextEdit90.RecordName = "Recommendation"
        Me.DmsXtraTextEdit90.ShowToolTips = False
        Me.DmsXtraTextEdit90.Size = New System.Drawing.Size(61, 20)
        Me.DmsXtraTextEdit90.Svmc = 0
        Me.DmsXtraTextEdit90.TabIndex = 83
        Me.DmsXtraTextEdit90.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DmsXtraTextEdit90.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.DmsXtraTextEdit90.Type = DorleVo.DmsXtraTextEdit.DataType.Currency
        Me.DmsXtraTextEdit90.Vmc = 6
        Me.LabelControl109.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl109.Location = New System.Drawing.Point(203, 63)
        Me.LabelControl109.Name = "LabelControl109"
        Me.LabelControl109.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl109.TabIndex = 84
        Me.LabelControl109.Text = "F.R.P.A."
        Me.DmsXtraTextEdit88.Amc = 26
        Me.DmsXtraTextEdit88.DmsDataControl = Nothing
        Me.DmsXtraTextEdit88.IsMandatory = False
        Me.DmsXtraTextEdit88.Location = New System.Drawing.Point(256, 90)
        Me.DmsXtraTextEdit88.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit88.Name = "DmsXtraTextEdit88"
        Me.DmsXtraTextEdit88.Properties.ReadOnly = True
        Me.DmsXtraTextEdit88.QmData = Nothing
        Me.DmsXtraTextEdit88.RecordName = "Recommendation"
        Me.DmsXtraTextEdit88.ShowToolTips = False
        Me.DmsXtraTextEdit88.Size = New System.Drawing.Size(61, 20)
        Me.DmsXtraTextEdit88.Svmc = 0
        Me.DmsXtraTextEdit88.TabIndex = 79
        Me.DmsXtraTextEdit88.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DmsXtraTextEdit88.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.DmsXtraTextEdit88.Type = DorleVo.DmsXtraTextEdit.DataType.Int
        Me.DmsXtraTextEdit88.Vmc = 7
        Me.LabelControl107.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl107.Location = New System.Drawing.Point(203, 87)
        Me.LabelControl107.Name = "LabelControl107"
        Me.LabelControl107.Size = New System.Drawing.Size(47, 26)
        Me.LabelControl107.TabIndex = 80
        Me.LabelControl107.Text = "Annual Mileage"
        Me.DmsXtraTextEdit89.Amc = 26
        Me.DmsXtraTextEdit89.DmsDataControl = Nothing
        Me.DmsXtraTextEdit89.IsMandatory = False
        Me.DmsXtraTextEdit89.Location = New System.Drawing.Point(256, 120)
        Me.DmsXtraTextEdit89.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit89.Name = "DmsXtraTextEdit89"
        Me.DmsXtraTextEdit89.Properties.ReadOnly = True
        Me.DmsXtraTextEdit89.QmData = Nothing
        Me.DmsXtraTextEdit89.RecordName = "Recommendation"
        Me.DmsXtraTextEdit89.ShowToolTips = False
        Me.DmsXtraTextEdit89.Size = New System.Drawing.Size(61, 20)
        Me.DmsXtraTextEdit89.Svmc = 0
        Me.DmsXtraTextEdit89.TabIndex = 81
        Me.DmsXtraTextEdit89.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DmsXtraTextEdit89.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.DmsXtraTextEdit89.Type = DorleVo.DmsXtraTextEdit.DataType.Decimal
        Me.DmsXtraTextEdit89.Vmc = 8
        Me.LabelControl108.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl108.Location = New System.Drawing.Point(203, 118)
        Me.LabelControl108.Name = "LabelControl108"
        Me.LabelControl108.Size = New System.Drawing.Size(47, 26)
        Me.LabelControl108.TabIndex = 82
        Me.LabelControl108.Text = "Excess per mile"
        Me.DmsXtraTextEdit58.Amc = 26
        Me.DmsXtraTextEdit58.DmsDataControl = Nothing
        Me.DmsXtraTextEdit58.IsMandatory = False
        Me.DmsXtraTextEdit58.Location = New System.Drawing.Point(86, 30)
        Me.DmsXtraTextEdit58.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit58.Name = "DmsXtraTextEdit58"
        Me.DmsXtraTextEdit58.QmData = Nothing
        Me.DmsXtraTextEdit58.RecordName = "Recommendation"
        Me.DmsXtraTextEdit58.ShowToolTips = False
        Me.DmsXtraTextEdit58.Size = New System.Drawing.Size(35, 20)
        Me.DmsXtraTextEdit58.Svmc = 0
        Me.DmsXtraTextEdit58.TabIndex = 77
        Me.DmsXtraTextEdit58.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DmsXtraTextEdit58.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.DmsXtraTextEdit58.Type = DorleVo.DmsXtraTextEdit.DataType.Int
        Me.DmsXtraTextEdit58.Vmc = 2
        Me.DmsXtraTextEdit55.Amc = 26
        Me.DmsXtraTextEdit55.DmsDataControl = Nothing
        Me.DmsXtraTextEdit55.IsMandatory = False
        Me.DmsXtraTextEdit55.Location = New System.Drawing.Point(86, 60)
        Me.DmsXtraTextEdit55.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit55.Name = "DmsXtraTextEdit55"
        Me.DmsXtraTextEdit55.Properties.ReadOnly = True
        Me.DmsXtraTextEdit55.QmData = Nothing
        Me.DmsXtraTextEdit55.RecordName = "Recommendation"
        Me.DmsXtraTextEdit55.ShowToolTips = False
        Me.DmsXtraTextEdit55.Size = New System.Drawing.Size(61, 20)
        Me.DmsXtraTextEdit55.Svmc = 0
        Me.DmsXtraTextEdit55.TabIndex = 70
        Me.DmsXtraTextEdit55.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DmsXtraTextEdit55.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.DmsXtraTextEdit55.Type = DorleVo.DmsXtraTextEdit.DataType.Decimal
        Me.DmsXtraTextEdit55.Vmc = 3
        Me.LabelControl74.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl74.Location = New System.Drawing.Point(33, 63)
        Me.LabelControl74.Name = "LabelControl74"
        Me.LabelControl74.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl74.TabIndex = 71
        Me.LabelControl74.Text = "Weekly"
        Me.DmsXtraTextEdit56.Amc = 26
        Me.DmsXtraTextEdit56.DmsDataControl = Nothing
        Me.DmsXtraTextEdit56.IsMandatory = False
        Me.DmsXtraTextEdit56.Location = New System.Drawing.Point(86, 90)
        Me.DmsXtraTextEdit56.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit56.Name = "DmsXtraTextEdit56"
        Me.DmsXtraTextEdit56.QmData = Nothing
        Me.DmsXtraTextEdit56.RecordName = "Recommendation"
        Me.DmsXtraTextEdit56.ShowToolTips = False
        Me.DmsXtraTextEdit56.Size = New System.Drawing.Size(61, 20)
        Me.DmsXtraTextEdit56.Svmc = 0
        Me.DmsXtraTextEdit56.TabIndex = 73
        Me.DmsXtraTextEdit56.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DmsXtraTextEdit56.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.DmsXtraTextEdit56.Type = DorleVo.DmsXtraTextEdit.DataType.Decimal
        Me.DmsXtraTextEdit56.Vmc = 4
        Me.LabelControl75.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl75.Location = New System.Drawing.Point(33, 93)
        Me.LabelControl75.Name = "LabelControl75"
        Me.LabelControl75.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl75.TabIndex = 74
        Me.LabelControl75.Text = "Monthly"
        Me.DmsXtraTextEdit57.Amc = 26
        Me.DmsXtraTextEdit57.DmsDataControl = Nothing
        Me.DmsXtraTextEdit57.IsMandatory = False
        Me.DmsXtraTextEdit57.Location = New System.Drawing.Point(86, 120)
        Me.DmsXtraTextEdit57.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit57.Name = "DmsXtraTextEdit57"
        Me.DmsXtraTextEdit57.Properties.ReadOnly = True
        Me.DmsXtraTextEdit57.QmData = Nothing
        Me.DmsXtraTextEdit57.RecordName = "Recommendation"
        Me.DmsXtraTextEdit57.ShowToolTips = False
        Me.DmsXtraTextEdit57.Size = New System.Drawing.Size(61, 20)
        Me.DmsXtraTextEdit57.Svmc = 0
        Me.DmsXtraTextEdit57.TabIndex = 75
        Me.DmsXtraTextEdit57.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DmsXtraTextEdit57.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.DmsXtraTextEdit57.Type = DorleVo.DmsXtraTextEdit.DataType.Decimal
        Me.DmsXtraTextEdit57.Vmc = 5
        Me.LabelControl76.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl76.Location = New System.Drawing.Point(33, 123)
        Me.LabelControl76.Name = "LabelControl76"
        Me.LabelControl76.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl76.TabIndex = 76
        Me.LabelControl76.Text = "Balloon"
        Me.LabelControl77.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl77.Location = New System.Drawing.Point(33, 33)
        Me.LabelControl77.Name = "LabelControl77"
        Me.LabelControl77.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl77.TabIndex = 78
        Me.LabelControl77.Text = "Term"
        Me.SplitContainerControl6.Location = New System.Drawing.Point(9, 1583)
        Me.SplitContainerControl6.Name = "SplitContainerControl6"
        Me.SplitContainerControl6.Panel1.Controls.Add(Me.GroupControl5)
        Me.SplitContainerControl6.Panel1.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.SplitContainerControl6.Panel1.Text = "Panel1"
        Me.SplitContainerControl6.Panel2.Controls.Add(Me.GroupControl13)
        Me.SplitContainerControl6.Panel2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.SplitContainerControl6.Panel2.Text = "Panel2"
        Me.SplitContainerControl6.Size = New System.Drawing.Size(991, 151)
        Me.SplitContainerControl6.SplitterPosition = 632
        Me.SplitContainerControl6.TabIndex = 22
        Me.SplitContainerControl6.Text = "SplitContainerControl6"
        Me.GroupControl5.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupControl5.AppearanceCaption.Options.UseFont = True
        Me.GroupControl5.Controls.Add(Me.LabelControl98)
        Me.GroupControl5.Controls.Add(Me.DmsXtraTextEdit79)
        Me.GroupControl5.Controls.Add(Me.LabelControl86)
        Me.GroupControl5.Controls.Add(Me.DmsXtraTextEdit67)
        Me.GroupControl5.Controls.Add(Me.LabelControl88)
        Me.GroupControl5.Controls.Add(Me.DmsXtraTextEdit69)
        Me.GroupControl5.Controls.Add(Me.DmsCheckBox7)
        Me.GroupControl5.Controls.Add(Me.LabelControl89)
        Me.GroupControl5.Controls.Add(Me.DmsXtraTextEdit70)
        Me.GroupControl5.Controls.Add(Me.LabelControl90)
        Me.GroupControl5.Controls.Add(Me.DmsXtraTextEdit71)
        Me.GroupControl5.Controls.Add(Me.LabelControl92)
        Me.GroupControl5.Controls.Add(Me.DmsXtraTextEdit73)
        Me.GroupControl5.Controls.Add(Me.DmsCheckBox8)
        Me.GroupControl5.Controls.Add(Me.LabelControl93)
        Me.GroupControl5.Controls.Add(Me.DmsXtraTextEdit74)
        Me.GroupControl5.Controls.Add(Me.LabelControl94)
        Me.GroupControl5.Controls.Add(Me.DmsXtraTextEdit75)
        Me.GroupControl5.Controls.Add(Me.LabelControl96)
        Me.GroupControl5.Controls.Add(Me.DmsXtraTextEdit77)
        Me.GroupControl5.Controls.Add(Me.DmsCheckBox9)
        Me.GroupControl5.Controls.Add(Me.LabelControl97)
        Me.GroupControl5.Controls.Add(Me.DmsXtraTextEdit78)
        Me.GroupControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl5.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(627, 151)
        Me.GroupControl5.TabIndex = 10
        Me.GroupControl5.Text = "Recommended Repayments"
        Me.LabelControl98.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.LabelControl98.Appearance.Options.UseFont = True
        Me.LabelControl98.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl98.Location = New System.Drawing.Point(546, 6)
        Me.LabelControl98.Name = "LabelControl98"
        Me.LabelControl98.Size = New System.Drawing.Size(40, 11)
        Me.LabelControl98.TabIndex = 98
        Me.LabelControl98.Text = "F.R.P.A."
        Me.DmsXtraTextEdit79.Amc = 22
        Me.DmsXtraTextEdit79.DmsDataControl = Nothing
        Me.DmsXtraTextEdit79.IsMandatory = False
        Me.DmsXtraTextEdit79.Location = New System.Drawing.Point(589, 3)
        Me.DmsXtraTextEdit79.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit79.Name = "DmsXtraTextEdit79"
        Me.DmsXtraTextEdit79.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 7.0!)
        Me.DmsXtraTextEdit79.Properties.Appearance.Options.UseFont = True
        Me.DmsXtraTextEdit79.QmData = Nothing
        Me.DmsXtraTextEdit79.RecordName = "Recommendation"
        Me.DmsXtraTextEdit79.ShowToolTips = False
        Me.DmsXtraTextEdit79.Size = New System.Drawing.Size(35, 18)
        Me.DmsXtraTextEdit79.Svmc = 0
        Me.DmsXtraTextEdit79.TabIndex = 97
        Me.DmsXtraTextEdit79.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DmsXtraTextEdit79.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.DmsXtraTextEdit79.Type = DorleVo.DmsXtraTextEdit.DataType.Decimal
        Me.DmsXtraTextEdit79.Vmc = 2
        Me.LabelControl86.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl86.Location = New System.Drawing.Point(337, 49)
        Me.LabelControl86.Name = "LabelControl86"
        Me.LabelControl86.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl86.TabIndex = 96
        Me.LabelControl86.Text = "Term"
        Me.DmsXtraTextEdit67.Amc = 25
        Me.DmsXtraTextEdit67.DmsDataControl = Nothing
        Me.DmsXtraTextEdit67.IsMandatory = False
        Me.DmsXtraTextEdit67.Location = New System.Drawing.Point(390, 46)
        Me.DmsXtraTextEdit67.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit67.Name = "DmsXtraTextEdit67"
        Me.DmsXtraTextEdit67.QmData = Nothing
        Me.DmsXtraTextEdit67.RecordName = "Recommendation"
        Me.DmsXtraTextEdit67.ShowToolTips = False
        Me.DmsXtraTextEdit67.Size = New System.Drawing.Size(35, 20)
        Me.DmsXtraTextEdit67.Svmc = 0
        Me.DmsXtraTextEdit67.TabIndex = 95
        Me.DmsXtraTextEdit67.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DmsXtraTextEdit67.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.DmsXtraTextEdit67.Type = DorleVo.DmsXtraTextEdit.DataType.Int
        Me.DmsXtraTextEdit67.Vmc = 1
        Me.LabelControl88.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl88.Location = New System.Drawing.Point(337, 109)
        Me.LabelControl88.Name = "LabelControl88"
        Me.LabelControl88.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl88.TabIndex = 92
        Me.LabelControl88.Text = "Monthly"
        Me.DmsXtraTextEdit69.Amc = 25
        Me.DmsXtraTextEdit69.DmsDataControl = Nothing
        Me.DmsXtraTextEdit69.IsMandatory = False
        Me.DmsXtraTextEdit69.Location = New System.Drawing.Point(390, 106)
        Me.DmsXtraTextEdit69.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit69.Name = "DmsXtraTextEdit69"
        Me.DmsXtraTextEdit69.Properties.ReadOnly = True
        Me.DmsXtraTextEdit69.QmData = Nothing
        Me.DmsXtraTextEdit69.RecordName = "Recommendation"
        Me.DmsXtraTextEdit69.ShowToolTips = False
        Me.DmsXtraTextEdit69.Size = New System.Drawing.Size(61, 20)
        Me.DmsXtraTextEdit69.Svmc = 0
        Me.DmsXtraTextEdit69.TabIndex = 91
        Me.DmsXtraTextEdit69.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DmsXtraTextEdit69.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.DmsXtraTextEdit69.Type = DorleVo.DmsXtraTextEdit.DataType.Decimal
        Me.DmsXtraTextEdit69.Vmc = 3
        Me.DmsCheckBox7.Amc = 25
        Me.DmsCheckBox7.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox7.DmsDataControl = Nothing
        Me.DmsCheckBox7.enabled = True
        Me.DmsCheckBox7.FlatStyle = Nothing
        Me.DmsCheckBox7.Location = New System.Drawing.Point(489, 46)
        Me.DmsCheckBox7.MenuManager = Me.RibbonControl1
        Me.DmsCheckBox7.Name = "DmsCheckBox7"
        Me.DmsCheckBox7.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox7.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox7.Properties.Caption = "Conditional Sale"
        Me.DmsCheckBox7.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox7.RecordName = "Recommendation"
        Me.DmsCheckBox7.Size = New System.Drawing.Size(123, 19)
        Me.DmsCheckBox7.Svmc = 0
        Me.DmsCheckBox7.TabIndex = 90
        Me.DmsCheckBox7.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox7.TextImageRelation = Nothing
        Me.DmsCheckBox7.UseVisualStyleBackColor = False
        Me.DmsCheckBox7.Vmc = 4
        Me.LabelControl89.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl89.Location = New System.Drawing.Point(337, 79)
        Me.LabelControl89.Name = "LabelControl89"
        Me.LabelControl89.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl89.TabIndex = 89
        Me.LabelControl89.Text = "Weekly"
        Me.DmsXtraTextEdit70.Amc = 25
        Me.DmsXtraTextEdit70.DmsDataControl = Nothing
        Me.DmsXtraTextEdit70.IsMandatory = False
        Me.DmsXtraTextEdit70.Location = New System.Drawing.Point(390, 76)
        Me.DmsXtraTextEdit70.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit70.Name = "DmsXtraTextEdit70"
        Me.DmsXtraTextEdit70.Properties.ReadOnly = True
        Me.DmsXtraTextEdit70.QmData = Nothing
        Me.DmsXtraTextEdit70.RecordName = "Recommendation"
        Me.DmsXtraTextEdit70.ShowToolTips = False
        Me.DmsXtraTextEdit70.Size = New System.Drawing.Size(61, 20)
        Me.DmsXtraTextEdit70.Svmc = 0
        Me.DmsXtraTextEdit70.TabIndex = 88
        Me.DmsXtraTextEdit70.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DmsXtraTextEdit70.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.DmsXtraTextEdit70.Type = DorleVo.DmsXtraTextEdit.DataType.Decimal
        Me.DmsXtraTextEdit70.Vmc = 2
        Me.LabelControl90.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl90.Location = New System.Drawing.Point(184, 49)
        Me.LabelControl90.Name = "LabelControl90"
        Me.LabelControl90.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl90.TabIndex = 87
        Me.LabelControl90.Text = "Term"
        Me.DmsXtraTextEdit71.Amc = 24
        Me.DmsXtraTextEdit71.DmsDataControl = Nothing
        Me.DmsXtraTextEdit71.IsMandatory = False
        Me.DmsXtraTextEdit71.Location = New System.Drawing.Point(237, 46)
        Me.DmsXtraTextEdit71.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit71.Name = "DmsXtraTextEdit71"
        Me.DmsXtraTextEdit71.QmData = Nothing
        Me.DmsXtraTextEdit71.RecordName = "Recommendation"
        Me.DmsXtraTextEdit71.ShowToolTips = False
        Me.DmsXtraTextEdit71.Size = New System.Drawing.Size(35, 20)
        Me.DmsXtraTextEdit71.Svmc = 0
        Me.DmsXtraTextEdit71.TabIndex = 86
        Me.DmsXtraTextEdit71.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DmsXtraTextEdit71.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.DmsXtraTextEdit71.Type = DorleVo.DmsXtraTextEdit.DataType.Int
        Me.DmsXtraTextEdit71.Vmc = 1
        Me.LabelControl92.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl92.Location = New System.Drawing.Point(184, 109)
        Me.LabelControl92.Name = "LabelControl92"
        Me.LabelControl92.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl92.TabIndex = 83
        Me.LabelControl92.Text = "Monthly"
        Me.DmsXtraTextEdit73.Amc = 24
        Me.DmsXtraTextEdit73.DmsDataControl = Nothing
        Me.DmsXtraTextEdit73.IsMandatory = False
        Me.DmsXtraTextEdit73.Location = New System.Drawing.Point(237, 106)
        Me.DmsXtraTextEdit73.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit73.Name = "DmsXtraTextEdit73"
        Me.DmsXtraTextEdit73.Properties.ReadOnly = True
        Me.DmsXtraTextEdit73.QmData = Nothing
        Me.DmsXtraTextEdit73.RecordName = "Recommendation"
        Me.DmsXtraTextEdit73.ShowToolTips = False
        Me.DmsXtraTextEdit73.Size = New System.Drawing.Size(61, 20)
        Me.DmsXtraTextEdit73.Svmc = 0
        Me.DmsXtraTextEdit73.TabIndex = 82
        Me.DmsXtraTextEdit73.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DmsXtraTextEdit73.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.DmsXtraTextEdit73.Type = DorleVo.DmsXtraTextEdit.DataType.Decimal
        Me.DmsXtraTextEdit73.Vmc = 3
        Me.DmsCheckBox8.Amc = 24
        Me.DmsCheckBox8.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox8.DmsDataControl = Nothing
        Me.DmsCheckBox8.enabled = True
        Me.DmsCheckBox8.FlatStyle = Nothing
        Me.DmsCheckBox8.Location = New System.Drawing.Point(489, 76)
        Me.DmsCheckBox8.MenuManager = Me.RibbonControl1
        Me.DmsCheckBox8.Name = "DmsCheckBox8"
        Me.DmsCheckBox8.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox8.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox8.Properties.Caption = "Personal Loan"
        Me.DmsCheckBox8.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox8.RecordName = "Recommendation"
        Me.DmsCheckBox8.Size = New System.Drawing.Size(123, 19)
        Me.DmsCheckBox8.Svmc = 0
        Me.DmsCheckBox8.TabIndex = 81
        Me.DmsCheckBox8.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox8.TextImageRelation = Nothing
        Me.DmsCheckBox8.UseVisualStyleBackColor = False
        Me.DmsCheckBox8.Vmc = 4
        Me.LabelControl93.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl93.Location = New System.Drawing.Point(184, 79)
        Me.LabelControl93.Name = "LabelControl93"
        Me.LabelControl93.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl93.TabIndex = 80
        Me.LabelControl93.Text = "Weekly"
        Me.DmsXtraTextEdit74.Amc = 24
        Me.DmsXtraTextEdit74.DmsDataControl = Nothing
        Me.DmsXtraTextEdit74.IsMandatory = False
        Me.DmsXtraTextEdit74.Location = New System.Drawing.Point(237, 76)
        Me.DmsXtraTextEdit74.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit74.Name = "DmsXtraTextEdit74"
        Me.DmsXtraTextEdit74.Properties.ReadOnly = True
        Me.DmsXtraTextEdit74.QmData = Nothing
        Me.DmsXtraTextEdit74.RecordName = "Recommendation"
        Me.DmsXtraTextEdit74.ShowToolTips = False
        Me.DmsXtraTextEdit74.Size = New System.Drawing.Size(61, 20)
        Me.DmsXtraTextEdit74.Svmc = 0
        Me.DmsXtraTextEdit74.TabIndex = 79
        Me.DmsXtraTextEdit74.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DmsXtraTextEdit74.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.DmsXtraTextEdit74.Type = DorleVo.DmsXtraTextEdit.DataType.Decimal
        Me.DmsXtraTextEdit74.Vmc = 2
        Me.LabelControl94.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl94.Location = New System.Drawing.Point(26, 49)
        Me.LabelControl94.Name = "LabelControl94"
        Me.LabelControl94.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl94.TabIndex = 78
        Me.LabelControl94.Text = "Term"
        Me.DmsXtraTextEdit75.Amc = 23
        Me.DmsXtraTextEdit75.DmsDataControl = Nothing
        Me.DmsXtraTextEdit75.IsMandatory = False
        Me.DmsXtraTextEdit75.Location = New System.Drawing.Point(79, 46)
        Me.DmsXtraTextEdit75.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit75.Name = "DmsXtraTextEdit75"
        Me.DmsXtraTextEdit75.QmData = Nothing
        Me.DmsXtraTextEdit75.RecordName = "Recommendation"
        Me.DmsXtraTextEdit75.ShowToolTips = False
        Me.DmsXtraTextEdit75.Size = New System.Drawing.Size(35, 20)
        Me.DmsXtraTextEdit75.Svmc = 0
        Me.DmsXtraTextEdit75.TabIndex = 77
        Me.DmsXtraTextEdit75.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DmsXtraTextEdit75.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.DmsXtraTextEdit75.Type = DorleVo.DmsXtraTextEdit.DataType.Int
        Me.DmsXtraTextEdit75.Vmc = 1
        Me.LabelControl96.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl96.Location = New System.Drawing.Point(26, 109)
        Me.LabelControl96.Name = "LabelControl96"
        Me.LabelControl96.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl96.TabIndex = 74
        Me.LabelControl96.Text = "Monthly"
        Me.DmsXtraTextEdit77.Amc = 23
        Me.DmsXtraTextEdit77.DmsDataControl = Nothing
        Me.DmsXtraTextEdit77.IsMandatory = False
        Me.DmsXtraTextEdit77.Location = New System.Drawing.Point(79, 106)
        Me.DmsXtraTextEdit77.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit77.Name = "DmsXtraTextEdit77"
        Me.DmsXtraTextEdit77.Properties.ReadOnly = True
        Me.DmsXtraTextEdit77.QmData = Nothing
        Me.DmsXtraTextEdit77.RecordName = "Recommendation"
        Me.DmsXtraTextEdit77.ShowToolTips = False
        Me.DmsXtraTextEdit77.Size = New System.Drawing.Size(61, 20)
        Me.DmsXtraTextEdit77.Svmc = 0
        Me.DmsXtraTextEdit77.TabIndex = 73
        Me.DmsXtraTextEdit77.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DmsXtraTextEdit77.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.DmsXtraTextEdit77.Type = DorleVo.DmsXtraTextEdit.DataType.Decimal
        Me.DmsXtraTextEdit77.Vmc = 3
        Me.DmsCheckBox9.Amc = 23
        Me.DmsCheckBox9.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox9.DmsDataControl = Nothing
        Me.DmsCheckBox9.enabled = True
        Me.DmsCheckBox9.FlatStyle = Nothing
        Me.DmsCheckBox9.Location = New System.Drawing.Point(489, 106)
        Me.DmsCheckBox9.MenuManager = Me.RibbonControl1
        Me.DmsCheckBox9.Name = "DmsCheckBox9"
        Me.DmsCheckBox9.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox9.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox9.Properties.Caption = "Hire Purchase"
        Me.DmsCheckBox9.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox9.RecordName = "Recommendation"
        Me.DmsCheckBox9.Size = New System.Drawing.Size(123, 19)
        Me.DmsCheckBox9.Svmc = 0
        Me.DmsCheckBox9.TabIndex = 72
        Me.DmsCheckBox9.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox9.TextImageRelation = Nothing
        Me.DmsCheckBox9.UseVisualStyleBackColor = False
        Me.DmsCheckBox9.Vmc = 4
        Me.LabelControl97.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl97.Location = New System.Drawing.Point(26, 79)
        Me.LabelControl97.Name = "LabelControl97"
        Me.LabelControl97.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl97.TabIndex = 71
        Me.LabelControl97.Text = "Weekly"
        Me.DmsXtraTextEdit78.Amc = 23
        Me.DmsXtraTextEdit78.DmsDataControl = Nothing
        Me.DmsXtraTextEdit78.IsMandatory = False
        Me.DmsXtraTextEdit78.Location = New System.Drawing.Point(79, 76)
        Me.DmsXtraTextEdit78.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit78.Name = "DmsXtraTextEdit78"
        Me.DmsXtraTextEdit78.Properties.ReadOnly = True
        Me.DmsXtraTextEdit78.QmData = Nothing
        Me.DmsXtraTextEdit78.RecordName = "Recommendation"
        Me.DmsXtraTextEdit78.ShowToolTips = False
        Me.DmsXtraTextEdit78.Size = New System.Drawing.Size(61, 20)
        Me.DmsXtraTextEdit78.Svmc = 0
        Me.DmsXtraTextEdit78.TabIndex = 70
        Me.DmsXtraTextEdit78.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DmsXtraTextEdit78.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.DmsXtraTextEdit78.Type = DorleVo.DmsXtraTextEdit.DataType.Decimal
        Me.DmsXtraTextEdit78.Vmc = 2
        Me.GroupControl13.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupControl13.AppearanceCaption.Options.UseFont = True
        Me.GroupControl13.Controls.Add(Me.rdgActualFundingType)
        Me.GroupControl13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl13.Location = New System.Drawing.Point(5, 0)
        Me.GroupControl13.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.Size = New System.Drawing.Size(349, 151)
        Me.GroupControl13.TabIndex = 4
        Me.GroupControl13.Text = "Actual Funding Type"
        Me.rdgActualFundingType.Location = New System.Drawing.Point(22, 42)
        Me.rdgActualFundingType.MenuManager = Me.RibbonControl1
        Me.rdgActualFundingType.Name = "rdgActualFundingType"
        Me.rdgActualFundingType.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(1, Short), "Hire Purchase"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(2, Short), "Personal Loan"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(3, Short), "Conditional Sale"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(4, Short), "Lease Purchase"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(5, Short), "Finance Lease"), New DevExpress.XtraEditors.Controls.RadioGroupItem(CType(6, Short), "Contract Hire")})
        Me.rdgActualFundingType.Size = New System.Drawing.Size(306, 90)
        Me.rdgActualFundingType.TabIndex = 17
        Me.SplitContainerControl5.Location = New System.Drawing.Point(9, 1382)
        Me.SplitContainerControl5.Name = "SplitContainerControl5"
        Me.SplitContainerControl5.Panel1.Controls.Add(Me.GroupControl3)
        Me.SplitContainerControl5.Panel1.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.SplitContainerControl5.Panel1.Text = "Panel1"
        Me.SplitContainerControl5.Panel2.Controls.Add(Me.GroupControl4)
        Me.SplitContainerControl5.Panel2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.SplitContainerControl5.Panel2.Text = "Panel2"
        Me.SplitContainerControl5.Size = New System.Drawing.Size(991, 182)
        Me.SplitContainerControl5.SplitterPosition = 631
        Me.SplitContainerControl5.TabIndex = 21
        Me.SplitContainerControl5.Text = "SplitContainerControl5"
        Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupControl3.AppearanceCaption.Options.UseFont = True
        Me.GroupControl3.Controls.Add(Me.DmsXtraTextEdit68)
        Me.GroupControl3.Controls.Add(Me.DmsXtraTextEdit72)
        Me.GroupControl3.Controls.Add(Me.LabelControl87)
        Me.GroupControl3.Controls.Add(Me.DmsXtraTextEdit76)
        Me.GroupControl3.Controls.Add(Me.LabelControl91)
        Me.GroupControl3.Controls.Add(Me.DmsXtraTextEdit81)
        Me.GroupControl3.Controls.Add(Me.LabelControl95)
        Me.GroupControl3.Controls.Add(Me.LabelControl100)
        Me.GroupControl3.Controls.Add(Me.LabelControl99)
        Me.GroupControl3.Controls.Add(Me.DmsXtraTextEdit80)
        Me.GroupControl3.Controls.Add(Me.LabelControl82)
        Me.GroupControl3.Controls.Add(Me.DmsXtraTextEdit63)
        Me.GroupControl3.Controls.Add(Me.LabelControl83)
        Me.GroupControl3.Controls.Add(Me.DmsXtraTextEdit64)
        Me.GroupControl3.Controls.Add(Me.LabelControl84)
        Me.GroupControl3.Controls.Add(Me.DmsXtraTextEdit65)
        Me.GroupControl3.Controls.Add(Me.DmsCheckBox6)
        Me.GroupControl3.Controls.Add(Me.LabelControl85)
        Me.GroupControl3.Controls.Add(Me.DmsXtraTextEdit66)
        Me.GroupControl3.Controls.Add(Me.LabelControl78)
        Me.GroupControl3.Controls.Add(Me.DmsXtraTextEdit59)
        Me.GroupControl3.Controls.Add(Me.LabelControl79)
        Me.GroupControl3.Controls.Add(Me.DmsXtraTextEdit60)
        Me.GroupControl3.Controls.Add(Me.LabelControl80)
        Me.GroupControl3.Controls.Add(Me.DmsXtraTextEdit61)
        Me.GroupControl3.Controls.Add(Me.DmsCheckBox5)
        Me.GroupControl3.Controls.Add(Me.LabelControl81)
        Me.GroupControl3.Controls.Add(Me.DmsXtraTextEdit62)
        Me.GroupControl3.Controls.Add(Me.DmsCheckBox4)
        Me.GroupControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl3.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(626, 182)
        Me.GroupControl3.TabIndex = 10
        Me.GroupControl3.Text = "Recommended Rentals/Repayments"
        Me.DmsXtraTextEdit68.Amc = 19
        Me.DmsXtraTextEdit68.DmsDataControl = Nothing
        Me.DmsXtraTextEdit68.IsMandatory = False
        Me.DmsXtraTextEdit68.Location = New System.Drawing.Point(79, 60)
        Me.DmsXtraTextEdit68.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit68.Name = "DmsXtraTextEdit68"
        Me.DmsXtraTextEdit68.Properties.ReadOnly = True
        Me.DmsXtraTextEdit68.QmData = Nothing
        Me.DmsXtraTextEdit68.RecordName = "Recommendation"
        Me.DmsXtraTextEdit68.ShowToolTips = False
        Me.DmsXtraTextEdit68.Size = New System.Drawing.Size(35, 20)
        Me.DmsXtraTextEdit68.Svmc = 0
        Me.DmsXtraTextEdit68.TabIndex = 107
        Me.DmsXtraTextEdit68.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DmsXtraTextEdit68.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.DmsXtraTextEdit68.Type = DorleVo.DmsXtraTextEdit.DataType.Int
        Me.DmsXtraTextEdit68.Vmc = 1
        Me.DmsXtraTextEdit72.Amc = 19
        Me.DmsXtraTextEdit72.DmsDataControl = Nothing
        Me.DmsXtraTextEdit72.IsMandatory = False
        Me.DmsXtraTextEdit72.Location = New System.Drawing.Point(79, 90)
        Me.DmsXtraTextEdit72.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit72.Name = "DmsXtraTextEdit72"
        Me.DmsXtraTextEdit72.Properties.ReadOnly = True
        Me.DmsXtraTextEdit72.QmData = Nothing
        Me.DmsXtraTextEdit72.RecordName = "Recommendation"
        Me.DmsXtraTextEdit72.ShowToolTips = False
        Me.DmsXtraTextEdit72.Size = New System.Drawing.Size(61, 20)
        Me.DmsXtraTextEdit72.Svmc = 0
        Me.DmsXtraTextEdit72.TabIndex = 101
        Me.DmsXtraTextEdit72.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DmsXtraTextEdit72.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.DmsXtraTextEdit72.Type = DorleVo.DmsXtraTextEdit.DataType.Decimal
        Me.DmsXtraTextEdit72.Vmc = 2
        Me.LabelControl87.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl87.Location = New System.Drawing.Point(26, 93)
        Me.LabelControl87.Name = "LabelControl87"
        Me.LabelControl87.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl87.TabIndex = 102
        Me.LabelControl87.Text = "Weekly"
        Me.DmsXtraTextEdit76.Amc = 19
        Me.DmsXtraTextEdit76.DmsDataControl = Nothing
        Me.DmsXtraTextEdit76.IsMandatory = False
        Me.DmsXtraTextEdit76.Location = New System.Drawing.Point(79, 120)
        Me.DmsXtraTextEdit76.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit76.Name = "DmsXtraTextEdit76"
        Me.DmsXtraTextEdit76.Properties.ReadOnly = True
        Me.DmsXtraTextEdit76.QmData = Nothing
        Me.DmsXtraTextEdit76.RecordName = "Recommendation"
        Me.DmsXtraTextEdit76.ShowToolTips = False
        Me.DmsXtraTextEdit76.Size = New System.Drawing.Size(61, 20)
        Me.DmsXtraTextEdit76.Svmc = 0
        Me.DmsXtraTextEdit76.TabIndex = 103
        Me.DmsXtraTextEdit76.ToolTip = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.DmsXtraTextEdit76.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.DmsXtraTextEdit76.Type = DorleVo.DmsXtraTextEdit.DataType.Decimal
        Me.DmsXtraTextEdit76.Vmc = 3
        Me.LabelControl91.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
    End Sub

End Class
