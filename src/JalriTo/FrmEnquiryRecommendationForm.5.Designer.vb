Partial Class FrmEnquiryRecommendationForm
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmEnquiryRecommendationForm))
        Me.LabelControl102.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl102.Location = New System.Drawing.Point(46, 184)
        Me.LabelControl102.Name = "LabelControl102"
        Me.LabelControl102.Size = New System.Drawing.Size(155, 13)
        Me.LabelControl102.TabIndex = 75
        Me.LabelControl102.Text = "Accessories"
        Me.TxtAccessoryTot.Amc = 13
        Me.TxtAccessoryTot.DmsDataControl = Nothing
        Me.TxtAccessoryTot.IsMandatory = False
        Me.TxtAccessoryTot.Location = New System.Drawing.Point(222, 181)
        Me.TxtAccessoryTot.MenuManager = Me.RibbonControl1
        Me.TxtAccessoryTot.Name = "TxtAccessoryTot"
        Me.TxtAccessoryTot.Properties.ReadOnly = True
        Me.TxtAccessoryTot.QmData = Nothing
        Me.TxtAccessoryTot.RecordName = "Recommendation"
        Me.TxtAccessoryTot.Size = New System.Drawing.Size(97, 20)
        Me.TxtAccessoryTot.Svmc = 0
        Me.TxtAccessoryTot.TabIndex = 74
        Me.TxtAccessoryTot.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.TxtAccessoryTot.Type = DorleVo.DmsXtraTextEdit.DataType.Number
        Me.TxtAccessoryTot.Vmc = 9
        '
        'LabelControl101
        '
        Me.LabelControl101.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl101.Location = New System.Drawing.Point(46, 334)
        Me.LabelControl101.Name = "LabelControl101"
        Me.LabelControl101.Size = New System.Drawing.Size(155, 13)
        Me.LabelControl101.TabIndex = 73
        Me.LabelControl101.Text = "Accessories (Non Vatable)"
        Me.TxtAccessoriesNonVatTot.Amc = 13
        Me.TxtAccessoriesNonVatTot.DmsDataControl = Nothing
        Me.TxtAccessoriesNonVatTot.IsMandatory = False
        Me.TxtAccessoriesNonVatTot.Location = New System.Drawing.Point(222, 331)
        Me.TxtAccessoriesNonVatTot.MenuManager = Me.RibbonControl1
        Me.TxtAccessoriesNonVatTot.Name = "TxtAccessoriesNonVatTot"
        Me.TxtAccessoriesNonVatTot.Properties.ReadOnly = True
        Me.TxtAccessoriesNonVatTot.QmData = Nothing
        Me.TxtAccessoriesNonVatTot.RecordName = "Recommendation"
        Me.TxtAccessoriesNonVatTot.Size = New System.Drawing.Size(97, 20)
        Me.TxtAccessoriesNonVatTot.Svmc = 0
        Me.TxtAccessoriesNonVatTot.TabIndex = 72
        Me.TxtAccessoriesNonVatTot.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.TxtAccessoriesNonVatTot.Type = DorleVo.DmsXtraTextEdit.DataType.Number
        Me.TxtAccessoriesNonVatTot.Vmc = 10
        '
        'lbRecBrkCover
        '
        Me.lbRecBrkCover.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbRecBrkCover.Location = New System.Drawing.Point(46, 123)
        Me.lbRecBrkCover.Name = "lbRecBrkCover"
        Me.lbRecBrkCover.Size = New System.Drawing.Size(155, 13)
        Me.lbRecBrkCover.TabIndex = 71
        Me.lbRecBrkCover.Text = "Breakdown Cover"
        Me.DmsXtraTextEdit14.Amc = 13
        Me.DmsXtraTextEdit14.DmsDataControl = Nothing
        Me.DmsXtraTextEdit14.IsMandatory = False
        Me.DmsXtraTextEdit14.Location = New System.Drawing.Point(222, 119)
        Me.DmsXtraTextEdit14.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit14.Name = "DmsXtraTextEdit14"
        Me.DmsXtraTextEdit14.Properties.ReadOnly = True
        Me.DmsXtraTextEdit14.QmData = Nothing
        Me.DmsXtraTextEdit14.RecordName = "Recommendation"
        Me.DmsXtraTextEdit14.ShowToolTips = False
        Me.DmsXtraTextEdit14.Size = New System.Drawing.Size(97, 20)
        Me.DmsXtraTextEdit14.Svmc = 0
        Me.DmsXtraTextEdit14.TabIndex = 70
        Me.DmsXtraTextEdit14.ToolTip = vbCrLf
        Me.DmsXtraTextEdit14.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.DmsXtraTextEdit14.Type = DorleVo.DmsXtraTextEdit.DataType.Number
        Me.DmsXtraTextEdit14.Vmc = 8
        '
        'LabelControl50
        '
        Me.LabelControl50.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl50.Appearance.Options.UseFont = True
        Me.LabelControl50.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl50.Location = New System.Drawing.Point(46, 364)
        Me.LabelControl50.Name = "LabelControl50"
        Me.LabelControl50.Size = New System.Drawing.Size(155, 13)
        Me.LabelControl50.TabIndex = 69
        Me.LabelControl50.Text = "Grand Total"
        Me.DmsXtraTextEdit33.Amc = 13
        Me.DmsXtraTextEdit33.DmsDataControl = Nothing
        Me.DmsXtraTextEdit33.IsMandatory = False
        Me.DmsXtraTextEdit33.Location = New System.Drawing.Point(222, 361)
        Me.DmsXtraTextEdit33.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit33.Name = "DmsXtraTextEdit33"
        Me.DmsXtraTextEdit33.Properties.ReadOnly = True
        Me.DmsXtraTextEdit33.QmData = Nothing
        Me.DmsXtraTextEdit33.RecordName = "Recommendation"
        Me.DmsXtraTextEdit33.ShowToolTips = False
        Me.DmsXtraTextEdit33.Size = New System.Drawing.Size(97, 20)
        Me.DmsXtraTextEdit33.Svmc = 0
        Me.DmsXtraTextEdit33.TabIndex = 68
        Me.DmsXtraTextEdit33.ToolTip = vbCrLf
        Me.DmsXtraTextEdit33.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.DmsXtraTextEdit33.Type = DorleVo.DmsXtraTextEdit.DataType.Number
        Me.DmsXtraTextEdit33.Vmc = 7
        '
        'lblRecGap
        '
        Me.lblRecGap.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRecGap.Location = New System.Drawing.Point(46, 275)
        Me.lblRecGap.Name = "lblRecGap"
        Me.lblRecGap.Size = New System.Drawing.Size(155, 13)
        Me.lblRecGap.TabIndex = 67
        Me.lblRecGap.Text = "1 Month's Free GAP Insurance"
        Me.DmsXtraTextEdit32.Amc = 13
        Me.DmsXtraTextEdit32.DmsDataControl = Nothing
        Me.DmsXtraTextEdit32.IsMandatory = False
        Me.DmsXtraTextEdit32.Location = New System.Drawing.Point(222, 272)
        Me.DmsXtraTextEdit32.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit32.Name = "DmsXtraTextEdit32"
        Me.DmsXtraTextEdit32.Properties.ReadOnly = True
        Me.DmsXtraTextEdit32.QmData = Nothing
        Me.DmsXtraTextEdit32.RecordName = "Recommendation"
        Me.DmsXtraTextEdit32.ShowToolTips = False
        Me.DmsXtraTextEdit32.Size = New System.Drawing.Size(97, 20)
        Me.DmsXtraTextEdit32.Svmc = 0
        Me.DmsXtraTextEdit32.TabIndex = 66
        Me.DmsXtraTextEdit32.ToolTip = vbCrLf
        Me.DmsXtraTextEdit32.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.DmsXtraTextEdit32.Type = DorleVo.DmsXtraTextEdit.DataType.Number
        Me.DmsXtraTextEdit32.Vmc = 6
        '
        'LabelControl48
        '
        Me.LabelControl48.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl48.Location = New System.Drawing.Point(46, 245)
        Me.LabelControl48.Name = "LabelControl48"
        Me.LabelControl48.Size = New System.Drawing.Size(155, 13)
        Me.LabelControl48.TabIndex = 65
        Me.LabelControl48.Text = "Vat"
        Me.DmsXtraTextEdit31.Amc = 13
        Me.DmsXtraTextEdit31.DmsDataControl = Nothing
        Me.DmsXtraTextEdit31.IsMandatory = False
        Me.DmsXtraTextEdit31.Location = New System.Drawing.Point(222, 242)
        Me.DmsXtraTextEdit31.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit31.Name = "DmsXtraTextEdit31"
        Me.DmsXtraTextEdit31.Properties.ReadOnly = True
        Me.DmsXtraTextEdit31.QmData = Nothing
        Me.DmsXtraTextEdit31.RecordName = "Recommendation"
        Me.DmsXtraTextEdit31.ShowToolTips = False
        Me.DmsXtraTextEdit31.Size = New System.Drawing.Size(97, 20)
        Me.DmsXtraTextEdit31.Svmc = 0
        Me.DmsXtraTextEdit31.TabIndex = 64
        Me.DmsXtraTextEdit31.ToolTip = vbCrLf
        Me.DmsXtraTextEdit31.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.DmsXtraTextEdit31.Type = DorleVo.DmsXtraTextEdit.DataType.Number
        Me.DmsXtraTextEdit31.Vmc = 5
        '
        'LabelControl47
        '
        Me.LabelControl47.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl47.Appearance.Options.UseFont = True
        Me.LabelControl47.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl47.Location = New System.Drawing.Point(46, 214)
        Me.LabelControl47.Name = "LabelControl47"
        Me.LabelControl47.Size = New System.Drawing.Size(155, 13)
        Me.LabelControl47.TabIndex = 63
        Me.LabelControl47.Text = "Total Of Vatable Items"
        Me.DmsXtraTextEdit30.Amc = 13
        Me.DmsXtraTextEdit30.DmsDataControl = Nothing
        Me.DmsXtraTextEdit30.IsMandatory = False
        Me.DmsXtraTextEdit30.Location = New System.Drawing.Point(222, 211)
        Me.DmsXtraTextEdit30.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit30.Name = "DmsXtraTextEdit30"
        Me.DmsXtraTextEdit30.Properties.ReadOnly = True
        Me.DmsXtraTextEdit30.QmData = Nothing
        Me.DmsXtraTextEdit30.RecordName = "Recommendation"
        Me.DmsXtraTextEdit30.Size = New System.Drawing.Size(97, 20)
        Me.DmsXtraTextEdit30.Svmc = 0
        Me.DmsXtraTextEdit30.TabIndex = 62
        Me.DmsXtraTextEdit30.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.DmsXtraTextEdit30.Type = DorleVo.DmsXtraTextEdit.DataType.Number
        Me.DmsXtraTextEdit30.Vmc = 4
        '
        'lblRecExtWarr
        '
        Me.lblRecExtWarr.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblRecExtWarr.Location = New System.Drawing.Point(46, 93)
        Me.lblRecExtWarr.Name = "lblRecExtWarr"
        Me.lblRecExtWarr.Size = New System.Drawing.Size(155, 13)
        Me.lblRecExtWarr.TabIndex = 61
        Me.lblRecExtWarr.Text = "Extended Warranty"
        Me.DmsXtraTextEdit29.Amc = 13
        Me.DmsXtraTextEdit29.DmsDataControl = Nothing
        Me.DmsXtraTextEdit29.IsMandatory = False
        Me.DmsXtraTextEdit29.Location = New System.Drawing.Point(222, 90)
        Me.DmsXtraTextEdit29.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit29.Name = "DmsXtraTextEdit29"
        Me.DmsXtraTextEdit29.Properties.ReadOnly = True
        Me.DmsXtraTextEdit29.QmData = Nothing
        Me.DmsXtraTextEdit29.RecordName = "Recommendation"
        Me.DmsXtraTextEdit29.ShowToolTips = False
        Me.DmsXtraTextEdit29.Size = New System.Drawing.Size(97, 20)
        Me.DmsXtraTextEdit29.Svmc = 0
        Me.DmsXtraTextEdit29.TabIndex = 60
        Me.DmsXtraTextEdit29.ToolTip = vbCrLf
        Me.DmsXtraTextEdit29.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.DmsXtraTextEdit29.Type = DorleVo.DmsXtraTextEdit.DataType.Number
        Me.DmsXtraTextEdit29.Vmc = 3
        '
        'LabelControl45
        '
        Me.LabelControl45.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl45.Location = New System.Drawing.Point(46, 63)
        Me.LabelControl45.Name = "LabelControl45"
        Me.LabelControl45.Size = New System.Drawing.Size(94, 13)
        Me.LabelControl45.TabIndex = 59
        Me.LabelControl45.Text = "Administration Fee"
        Me.DmsXtraTextEdit27.Amc = 13
        Me.DmsXtraTextEdit27.DmsDataControl = Nothing
        Me.DmsXtraTextEdit27.IsMandatory = False
        Me.DmsXtraTextEdit27.Location = New System.Drawing.Point(222, 60)
        Me.DmsXtraTextEdit27.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit27.Name = "DmsXtraTextEdit27"
        Me.DmsXtraTextEdit27.Properties.ReadOnly = True
        Me.DmsXtraTextEdit27.QmData = Nothing
        Me.DmsXtraTextEdit27.RecordName = "Recommendation"
        Me.DmsXtraTextEdit27.ShowToolTips = False
        Me.DmsXtraTextEdit27.Size = New System.Drawing.Size(97, 20)
        Me.DmsXtraTextEdit27.Svmc = 0
        Me.DmsXtraTextEdit27.TabIndex = 58
        Me.DmsXtraTextEdit27.ToolTip = vbCrLf
        Me.DmsXtraTextEdit27.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.DmsXtraTextEdit27.Type = DorleVo.DmsXtraTextEdit.DataType.Number
        Me.DmsXtraTextEdit27.Vmc = 2
        '
        'LabelControl44
        '
        Me.LabelControl44.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl44.Location = New System.Drawing.Point(46, 33)
        Me.LabelControl44.Name = "LabelControl44"
        Me.LabelControl44.Size = New System.Drawing.Size(94, 13)
        Me.LabelControl44.TabIndex = 57
        Me.LabelControl44.Text = "Vehicle Price"
        Me.DmsXtraTextEdit15.Amc = 13
        Me.DmsXtraTextEdit15.DmsDataControl = Nothing
        Me.DmsXtraTextEdit15.IsMandatory = True
        Me.DmsXtraTextEdit15.Location = New System.Drawing.Point(222, 30)
        Me.DmsXtraTextEdit15.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit15.Name = "DmsXtraTextEdit15"
        Me.DmsXtraTextEdit15.QmData = Nothing
        Me.DmsXtraTextEdit15.RecordName = "Recommendation"
        Me.DmsXtraTextEdit15.ShowToolTips = False
        Me.DmsXtraTextEdit15.Size = New System.Drawing.Size(97, 20)
        Me.DmsXtraTextEdit15.Svmc = 0
        Me.DmsXtraTextEdit15.TabIndex = 56
        Me.DmsXtraTextEdit15.ToolTip = vbCrLf
        Me.DmsXtraTextEdit15.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.DmsXtraTextEdit15.Type = DorleVo.DmsXtraTextEdit.DataType.Number
        Me.DmsXtraTextEdit15.Vmc = 1
        '
        'GcActualPurchases
        '
        Me.GcActualPurchases.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GcActualPurchases.AppearanceCaption.Options.UseFont = True
        Me.GcActualPurchases.Controls.Add(Me.BtnResetActualPurchase)
        Me.GcActualPurchases.Controls.Add(Me.DmsLookup4)
        Me.GcActualPurchases.Controls.Add(Me.lblActFreeInsurance)
        Me.GcActualPurchases.Controls.Add(Me.DmsXtraTextEdit82)
        Me.GcActualPurchases.Controls.Add(Me.DmsLookup3)
        Me.GcActualPurchases.Controls.Add(Me.btnChangeActualServicePlan)
        Me.GcActualPurchases.Controls.Add(Me.lblActualServicePlan)
        Me.GcActualPurchases.Controls.Add(Me.txtActualServicePlan)
        Me.GcActualPurchases.Controls.Add(Me.BtnClearAccessoriesNonVat)
        Me.GcActualPurchases.Controls.Add(Me.BtnClearAccessories)
        Me.GcActualPurchases.Controls.Add(Me.BtnAddAccessoryActNonVat)
        Me.GcActualPurchases.Controls.Add(Me.BtnAddAccessoryAct)
        Me.GcActualPurchases.Controls.Add(Me.LabelControl104)
        Me.GcActualPurchases.Controls.Add(Me.TxtAccessoriesActTot)
        Me.GcActualPurchases.Controls.Add(Me.LabelControl103)
        Me.GcActualPurchases.Controls.Add(Me.TxtAccessoriesActNonVatTot)
        Me.GcActualPurchases.Controls.Add(Me.lbActBrkCover)
        Me.GcActualPurchases.Controls.Add(Me.DmsXtraTextEdit21)
        Me.GcActualPurchases.Controls.Add(Me.LabelControl51)
        Me.GcActualPurchases.Controls.Add(Me.DmsXtraTextEdit34)
        Me.GcActualPurchases.Controls.Add(Me.lblActGap)
        Me.GcActualPurchases.Controls.Add(Me.DmsXtraTextEdit35)
        Me.GcActualPurchases.Controls.Add(Me.LabelControl53)
        Me.GcActualPurchases.Controls.Add(Me.DmsXtraTextEdit36)
        Me.GcActualPurchases.Controls.Add(Me.LabelControl54)
        Me.GcActualPurchases.Controls.Add(Me.DmsXtraTextEdit37)
        Me.GcActualPurchases.Controls.Add(Me.lblActExtWarr)
        Me.GcActualPurchases.Controls.Add(Me.DmsXtraTextEdit38)
        Me.GcActualPurchases.Controls.Add(Me.LabelControl56)
        Me.GcActualPurchases.Controls.Add(Me.DmsXtraTextEdit39)
        Me.GcActualPurchases.Controls.Add(Me.LabelControl57)
        Me.GcActualPurchases.Controls.Add(Me.DmsXtraTextEdit40)
        Me.GcActualPurchases.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GcActualPurchases.Location = New System.Drawing.Point(5, 0)
        Me.GcActualPurchases.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GcActualPurchases.Name = "GcActualPurchases"
        Me.GcActualPurchases.Size = New System.Drawing.Size(488, 392)
        Me.GcActualPurchases.TabIndex = 4
        Me.GcActualPurchases.Text = "Actual Purchases"
        Me.GcActualPurchases.Visible = False
        '
        'BtnResetActualPurchase
        '
        Me.BtnResetActualPurchase.ImageOptions.Image = CType(resources.GetObject("BtnResetActualPurchase.ImageOptions.Image"), System.Drawing.Image)
        Me.BtnResetActualPurchase.Location = New System.Drawing.Point(256, 2)
        Me.BtnResetActualPurchase.Name = "BtnResetActualPurchase"
        Me.BtnResetActualPurchase.Size = New System.Drawing.Size(23, 19)
        Me.BtnResetActualPurchase.TabIndex = 101
        '
        'DmsLookup4
        '
        Me.DmsLookup4.AllowCreate = False
        Me.DmsLookup4.Amc = 36
        Me.DmsLookup4.DefaultValue = Nothing
        Me.DmsLookup4.Description = New String() {"Accepted By Customer", "Declined By Customer", "Not Eligible"}
        Me.DmsLookup4.DmsDataControl = Nothing
        Me.DmsLookup4.DmsRecordName = "Recommendation"
        Me.DmsLookup4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup4.IsCompany = False
        Me.DmsLookup4.Location = New System.Drawing.Point(342, 301)
        Me.DmsLookup4.LookupAmc = "0"
        Me.DmsLookup4.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup4.LookupItemName = ""
        Me.DmsLookup4.Name = "DmsLookup4"
        Me.DmsLookup4.Size = New System.Drawing.Size(109, 24)
        Me.DmsLookup4.Svmc = 0
        Me.DmsLookup4.TabIndex = 100
        Me.DmsLookup4.Value = New String() {"1", "2", "3"}
        Me.DmsLookup4.Vmc = 0
        '
        'lblActFreeInsurance
        '
        Me.lblActFreeInsurance.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblActFreeInsurance.Location = New System.Drawing.Point(46, 304)
        Me.lblActFreeInsurance.Name = "lblActFreeInsurance"
        Me.lblActFreeInsurance.Size = New System.Drawing.Size(155, 13)
        Me.lblActFreeInsurance.TabIndex = 99
        Me.lblActFreeInsurance.Text = "5 Day's Free Vehicle Insurance"
        '
        'DmsXtraTextEdit82
        '
        Me.DmsXtraTextEdit82.Amc = 14
        Me.DmsXtraTextEdit82.DmsDataControl = Nothing
        Me.DmsXtraTextEdit82.IsMandatory = False
        Me.DmsXtraTextEdit82.Location = New System.Drawing.Point(222, 301)
        Me.DmsXtraTextEdit82.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit82.Name = "DmsXtraTextEdit82"
        Me.DmsXtraTextEdit82.Properties.ReadOnly = True
        Me.DmsXtraTextEdit82.QmData = Nothing
        Me.DmsXtraTextEdit82.RecordName = "Recommendation"
        Me.DmsXtraTextEdit82.ShowToolTips = False
        Me.DmsXtraTextEdit82.Size = New System.Drawing.Size(97, 20)
        Me.DmsXtraTextEdit82.Svmc = 0
        Me.DmsXtraTextEdit82.TabIndex = 98
        Me.DmsXtraTextEdit82.ToolTip = vbCrLf
        Me.DmsXtraTextEdit82.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.DmsXtraTextEdit82.Type = DorleVo.DmsXtraTextEdit.DataType.Number
        Me.DmsXtraTextEdit82.Vmc = 11
        '
        'DmsLookup3
        '
        Me.DmsLookup3.AllowCreate = False
        Me.DmsLookup3.Amc = 35
        Me.DmsLookup3.DefaultValue = Nothing
        Me.DmsLookup3.Description = New String() {"Accepted By Customer", "Declined By Customer"}
        Me.DmsLookup3.DmsDataControl = Nothing
        Me.DmsLookup3.DmsRecordName = "Recommendation"
        Me.DmsLookup3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup3.IsCompany = False
        Me.DmsLookup3.Location = New System.Drawing.Point(342, 270)
        Me.DmsLookup3.LookupAmc = "0"
        Me.DmsLookup3.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup3.LookupItemName = ""
        Me.DmsLookup3.Name = "DmsLookup3"
        Me.DmsLookup3.Size = New System.Drawing.Size(109, 24)
        Me.DmsLookup3.Svmc = 0
        Me.DmsLookup3.TabIndex = 97
        Me.DmsLookup3.Value = New String() {"1", "2"}
        Me.DmsLookup3.Vmc = 0
        '
        'btnChangeActualServicePlan
        '
        Me.btnChangeActualServicePlan.Location = New System.Drawing.Point(342, 150)
        Me.btnChangeActualServicePlan.Name = "btnChangeActualServicePlan"
        Me.btnChangeActualServicePlan.Size = New System.Drawing.Size(109, 20)
        Me.btnChangeActualServicePlan.TabIndex = 96
        Me.btnChangeActualServicePlan.Text = "Change"
        Me.btnChangeActualServicePlan.Visible = False
        '
        'lblActualServicePlan
        '
        Me.lblActualServicePlan.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblActualServicePlan.Location = New System.Drawing.Point(46, 154)
        Me.lblActualServicePlan.Name = "lblActualServicePlan"
        Me.lblActualServicePlan.Size = New System.Drawing.Size(155, 13)
        Me.lblActualServicePlan.TabIndex = 95
        Me.lblActualServicePlan.Text = "Service Plan"
        Me.lblActualServicePlan.Visible = False
        '
        'txtActualServicePlan
        '
        Me.txtActualServicePlan.Amc = 99
        Me.txtActualServicePlan.DmsDataControl = Nothing
        Me.txtActualServicePlan.IsMandatory = False
        Me.txtActualServicePlan.Location = New System.Drawing.Point(222, 150)
        Me.txtActualServicePlan.MenuManager = Me.RibbonControl1
        Me.txtActualServicePlan.Name = "txtActualServicePlan"
        Me.txtActualServicePlan.Properties.ReadOnly = True
        Me.txtActualServicePlan.QmData = Nothing
        Me.txtActualServicePlan.RecordName = "Recommendation"
        Me.txtActualServicePlan.ShowToolTips = False
        Me.txtActualServicePlan.Size = New System.Drawing.Size(97, 20)
        Me.txtActualServicePlan.Svmc = 0
        Me.txtActualServicePlan.TabIndex = 94
        Me.txtActualServicePlan.ToolTip = vbCrLf
        Me.txtActualServicePlan.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.txtActualServicePlan.Type = DorleVo.DmsXtraTextEdit.DataType.Number
        Me.txtActualServicePlan.Visible = False
        Me.txtActualServicePlan.Vmc = 0
        '
        'BtnClearAccessoriesNonVat
        '
        Me.BtnClearAccessoriesNonVat.Location = New System.Drawing.Point(404, 332)
        Me.BtnClearAccessoriesNonVat.Name = "BtnClearAccessoriesNonVat"
        Me.BtnClearAccessoriesNonVat.Size = New System.Drawing.Size(47, 20)
        Me.BtnClearAccessoriesNonVat.TabIndex = 93
        Me.BtnClearAccessoriesNonVat.Text = "Clear"
        Me.BtnClearAccessoriesNonVat.Visible = False
        '
        'BtnClearAccessories
        '
        Me.BtnClearAccessories.Location = New System.Drawing.Point(404, 181)
        Me.BtnClearAccessories.Name = "BtnClearAccessories"
        Me.BtnClearAccessories.Size = New System.Drawing.Size(47, 20)
        Me.BtnClearAccessories.TabIndex = 92
        Me.BtnClearAccessories.Text = "Clear"
        Me.BtnClearAccessories.Visible = False
        '
        'BtnAddAccessoryActNonVat
        '
        Me.BtnAddAccessoryActNonVat.Location = New System.Drawing.Point(342, 332)
        Me.BtnAddAccessoryActNonVat.Name = "BtnAddAccessoryActNonVat"
        Me.BtnAddAccessoryActNonVat.Size = New System.Drawing.Size(47, 20)
        Me.BtnAddAccessoryActNonVat.TabIndex = 91
        Me.BtnAddAccessoryActNonVat.Text = "Add"
        Me.BtnAddAccessoryActNonVat.Visible = False
        '
        'BtnAddAccessoryAct
        '
        Me.BtnAddAccessoryAct.Location = New System.Drawing.Point(342, 181)
        Me.BtnAddAccessoryAct.Name = "BtnAddAccessoryAct"
        Me.BtnAddAccessoryAct.Size = New System.Drawing.Size(47, 20)
        Me.BtnAddAccessoryAct.TabIndex = 90
        Me.BtnAddAccessoryAct.Text = "Add"
        Me.BtnAddAccessoryAct.Visible = False
        '
        'LabelControl104
        '
        Me.LabelControl104.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl104.Location = New System.Drawing.Point(46, 184)
        Me.LabelControl104.Name = "LabelControl104"
        Me.LabelControl104.Size = New System.Drawing.Size(155, 13)
        Me.LabelControl104.TabIndex = 89
        Me.LabelControl104.Text = "Accessories"
        '
        'TxtAccessoriesActTot
        '
        Me.TxtAccessoriesActTot.Amc = 14
        Me.TxtAccessoriesActTot.DmsDataControl = Nothing
        Me.TxtAccessoriesActTot.IsMandatory = False
        Me.TxtAccessoriesActTot.Location = New System.Drawing.Point(222, 181)
        Me.TxtAccessoriesActTot.MenuManager = Me.RibbonControl1
        Me.TxtAccessoriesActTot.Name = "TxtAccessoriesActTot"
        Me.TxtAccessoriesActTot.Properties.ReadOnly = True
        Me.TxtAccessoriesActTot.QmData = Nothing
        Me.TxtAccessoriesActTot.RecordName = "Recommendation"
        Me.TxtAccessoriesActTot.Size = New System.Drawing.Size(97, 20)
        Me.TxtAccessoriesActTot.Svmc = 0
        Me.TxtAccessoriesActTot.TabIndex = 88
        Me.TxtAccessoriesActTot.ToolTip = vbCrLf
        Me.TxtAccessoriesActTot.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.TxtAccessoriesActTot.Type = DorleVo.DmsXtraTextEdit.DataType.Number
        Me.TxtAccessoriesActTot.Vmc = 9
        '
        'LabelControl103
        '
        Me.LabelControl103.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl103.Location = New System.Drawing.Point(46, 334)
        Me.LabelControl103.Name = "LabelControl103"
        Me.LabelControl103.Size = New System.Drawing.Size(155, 13)
        Me.LabelControl103.TabIndex = 87
        Me.LabelControl103.Text = "Accessories (Non Vatable)"
        '
        'TxtAccessoriesActNonVatTot
        '
        Me.TxtAccessoriesActNonVatTot.Amc = 14
        Me.TxtAccessoriesActNonVatTot.DmsDataControl = Nothing
        Me.TxtAccessoriesActNonVatTot.IsMandatory = False
        Me.TxtAccessoriesActNonVatTot.Location = New System.Drawing.Point(222, 331)
        Me.TxtAccessoriesActNonVatTot.MenuManager = Me.RibbonControl1
        Me.TxtAccessoriesActNonVatTot.Name = "TxtAccessoriesActNonVatTot"
        Me.TxtAccessoriesActNonVatTot.Properties.ReadOnly = True
        Me.TxtAccessoriesActNonVatTot.QmData = Nothing
        Me.TxtAccessoriesActNonVatTot.RecordName = "Recommendation"
        Me.TxtAccessoriesActNonVatTot.Size = New System.Drawing.Size(97, 20)
        Me.TxtAccessoriesActNonVatTot.Svmc = 0
        Me.TxtAccessoriesActNonVatTot.TabIndex = 86
        Me.TxtAccessoriesActNonVatTot.ToolTip = vbCrLf
        Me.TxtAccessoriesActNonVatTot.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.TxtAccessoriesActNonVatTot.Type = DorleVo.DmsXtraTextEdit.DataType.Number
        Me.TxtAccessoriesActNonVatTot.Vmc = 10
        '
        'lbActBrkCover
        '
        Me.lbActBrkCover.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbActBrkCover.Location = New System.Drawing.Point(46, 122)
        Me.lbActBrkCover.Name = "lbActBrkCover"
        Me.lbActBrkCover.Size = New System.Drawing.Size(155, 13)
        Me.lbActBrkCover.TabIndex = 85
        Me.lbActBrkCover.Text = "Breakdown Cover"
        '
        'DmsXtraTextEdit21
        '
        Me.DmsXtraTextEdit21.Amc = 14
        Me.DmsXtraTextEdit21.DmsDataControl = Nothing
        Me.DmsXtraTextEdit21.IsMandatory = False
        Me.DmsXtraTextEdit21.Location = New System.Drawing.Point(222, 118)
        Me.DmsXtraTextEdit21.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit21.Name = "DmsXtraTextEdit21"
        Me.DmsXtraTextEdit21.Properties.ReadOnly = True
        Me.DmsXtraTextEdit21.QmData = Nothing
        Me.DmsXtraTextEdit21.RecordName = "Recommendation"
        Me.DmsXtraTextEdit21.ShowToolTips = False
        Me.DmsXtraTextEdit21.Size = New System.Drawing.Size(97, 20)
        Me.DmsXtraTextEdit21.Svmc = 0
        Me.DmsXtraTextEdit21.TabIndex = 84
        Me.DmsXtraTextEdit21.ToolTip = vbCrLf
        Me.DmsXtraTextEdit21.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.DmsXtraTextEdit21.Type = DorleVo.DmsXtraTextEdit.DataType.Number
        Me.DmsXtraTextEdit21.Vmc = 8
        '
        'LabelControl51
        '
        Me.LabelControl51.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl51.Appearance.Options.UseFont = True
        Me.LabelControl51.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl51.Location = New System.Drawing.Point(46, 364)
        Me.LabelControl51.Name = "LabelControl51"
        Me.LabelControl51.Size = New System.Drawing.Size(155, 13)
        Me.LabelControl51.TabIndex = 83
        Me.LabelControl51.Text = "Grand Total"
        '
        'DmsXtraTextEdit34
        '
        Me.DmsXtraTextEdit34.Amc = 14
        Me.DmsXtraTextEdit34.DmsDataControl = Nothing
        Me.DmsXtraTextEdit34.IsMandatory = False
        Me.DmsXtraTextEdit34.Location = New System.Drawing.Point(222, 361)
        Me.DmsXtraTextEdit34.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit34.Name = "DmsXtraTextEdit34"
        Me.DmsXtraTextEdit34.Properties.ReadOnly = True
        Me.DmsXtraTextEdit34.QmData = Nothing
        Me.DmsXtraTextEdit34.RecordName = "Recommendation"
        Me.DmsXtraTextEdit34.ShowToolTips = False
        Me.DmsXtraTextEdit34.Size = New System.Drawing.Size(97, 20)
        Me.DmsXtraTextEdit34.Svmc = 0
        Me.DmsXtraTextEdit34.TabIndex = 82
        Me.DmsXtraTextEdit34.ToolTip = vbCrLf
        Me.DmsXtraTextEdit34.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.DmsXtraTextEdit34.Type = DorleVo.DmsXtraTextEdit.DataType.Number
        Me.DmsXtraTextEdit34.Vmc = 7
        '
        'lblActGap
        '
        Me.lblActGap.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblActGap.Location = New System.Drawing.Point(46, 274)
        Me.lblActGap.Name = "lblActGap"
        Me.lblActGap.Size = New System.Drawing.Size(155, 13)
        Me.lblActGap.TabIndex = 81
        Me.lblActGap.Text = "1 Month's Free GAP Insurance"
        '
        'DmsXtraTextEdit35
        '
        Me.DmsXtraTextEdit35.Amc = 14
        Me.DmsXtraTextEdit35.DmsDataControl = Nothing
        Me.DmsXtraTextEdit35.IsMandatory = False
        Me.DmsXtraTextEdit35.Location = New System.Drawing.Point(222, 271)
        Me.DmsXtraTextEdit35.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit35.Name = "DmsXtraTextEdit35"
        Me.DmsXtraTextEdit35.QmData = Nothing
        Me.DmsXtraTextEdit35.RecordName = "Recommendation"
        Me.DmsXtraTextEdit35.ShowToolTips = False
        Me.DmsXtraTextEdit35.Size = New System.Drawing.Size(97, 20)
        Me.DmsXtraTextEdit35.Svmc = 0
        Me.DmsXtraTextEdit35.TabIndex = 80
        Me.DmsXtraTextEdit35.ToolTip = vbCrLf
        Me.DmsXtraTextEdit35.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.DmsXtraTextEdit35.Type = DorleVo.DmsXtraTextEdit.DataType.Number
        Me.DmsXtraTextEdit35.Vmc = 6
        '
        'LabelControl53
        '
        Me.LabelControl53.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl53.Location = New System.Drawing.Point(46, 244)
        Me.LabelControl53.Name = "LabelControl53"
        Me.LabelControl53.Size = New System.Drawing.Size(155, 13)
        Me.LabelControl53.TabIndex = 79
        Me.LabelControl53.Text = "Vat"
        '
        'DmsXtraTextEdit36
        '
        Me.DmsXtraTextEdit36.Amc = 14
        Me.DmsXtraTextEdit36.DmsDataControl = Nothing
        Me.DmsXtraTextEdit36.IsMandatory = False
        Me.DmsXtraTextEdit36.Location = New System.Drawing.Point(222, 241)
        Me.DmsXtraTextEdit36.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit36.Name = "DmsXtraTextEdit36"
        Me.DmsXtraTextEdit36.Properties.ReadOnly = True
        Me.DmsXtraTextEdit36.QmData = Nothing
        Me.DmsXtraTextEdit36.RecordName = "Recommendation"
        Me.DmsXtraTextEdit36.ShowToolTips = False
        Me.DmsXtraTextEdit36.Size = New System.Drawing.Size(97, 20)
        Me.DmsXtraTextEdit36.Svmc = 0
        Me.DmsXtraTextEdit36.TabIndex = 78
        Me.DmsXtraTextEdit36.ToolTip = vbCrLf
        Me.DmsXtraTextEdit36.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.DmsXtraTextEdit36.Type = DorleVo.DmsXtraTextEdit.DataType.Number
        Me.DmsXtraTextEdit36.Vmc = 5
        '
        'LabelControl54
        '
        Me.LabelControl54.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LabelControl54.Appearance.Options.UseFont = True
        Me.LabelControl54.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl54.Location = New System.Drawing.Point(46, 214)
        Me.LabelControl54.Name = "LabelControl54"
        Me.LabelControl54.Size = New System.Drawing.Size(155, 13)
        Me.LabelControl54.TabIndex = 77
        Me.LabelControl54.Text = "Total Of Vatable Items"
        '
        'DmsXtraTextEdit37
        '
        Me.DmsXtraTextEdit37.Amc = 14
        Me.DmsXtraTextEdit37.DmsDataControl = Nothing
        Me.DmsXtraTextEdit37.IsMandatory = False
        Me.DmsXtraTextEdit37.Location = New System.Drawing.Point(222, 211)
        Me.DmsXtraTextEdit37.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit37.Name = "DmsXtraTextEdit37"
        Me.DmsXtraTextEdit37.Properties.ReadOnly = True
        Me.DmsXtraTextEdit37.QmData = Nothing
        Me.DmsXtraTextEdit37.RecordName = "Recommendation"
        Me.DmsXtraTextEdit37.ShowToolTips = False
        Me.DmsXtraTextEdit37.Size = New System.Drawing.Size(97, 20)
        Me.DmsXtraTextEdit37.Svmc = 0
        Me.DmsXtraTextEdit37.TabIndex = 76
        Me.DmsXtraTextEdit37.ToolTip = vbCrLf
        Me.DmsXtraTextEdit37.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.DmsXtraTextEdit37.Type = DorleVo.DmsXtraTextEdit.DataType.Number
        Me.DmsXtraTextEdit37.Vmc = 4
        '
        'lblActExtWarr
        '
        Me.lblActExtWarr.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lblActExtWarr.Location = New System.Drawing.Point(46, 93)
        Me.lblActExtWarr.Name = "lblActExtWarr"
        Me.lblActExtWarr.Size = New System.Drawing.Size(155, 13)
        Me.lblActExtWarr.TabIndex = 75
        Me.lblActExtWarr.Text = "Extended Warranty"
        '
        'DmsXtraTextEdit38
        '
        Me.DmsXtraTextEdit38.Amc = 14
        Me.DmsXtraTextEdit38.DmsDataControl = Nothing
        Me.DmsXtraTextEdit38.IsMandatory = False
        Me.DmsXtraTextEdit38.Location = New System.Drawing.Point(222, 90)
        Me.DmsXtraTextEdit38.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit38.Name = "DmsXtraTextEdit38"
        Me.DmsXtraTextEdit38.Properties.ReadOnly = True
        Me.DmsXtraTextEdit38.QmData = Nothing
        Me.DmsXtraTextEdit38.RecordName = "Recommendation"
        Me.DmsXtraTextEdit38.ShowToolTips = False
        Me.DmsXtraTextEdit38.Size = New System.Drawing.Size(97, 20)
        Me.DmsXtraTextEdit38.Svmc = 0
        Me.DmsXtraTextEdit38.TabIndex = 74
        Me.DmsXtraTextEdit38.ToolTip = vbCrLf
        Me.DmsXtraTextEdit38.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.DmsXtraTextEdit38.Type = DorleVo.DmsXtraTextEdit.DataType.Number
        Me.DmsXtraTextEdit38.Vmc = 3
        '
        'LabelControl56
        '
        Me.LabelControl56.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl56.Location = New System.Drawing.Point(46, 63)
        Me.LabelControl56.Name = "LabelControl56"
        Me.LabelControl56.Size = New System.Drawing.Size(94, 13)
        Me.LabelControl56.TabIndex = 73
        Me.LabelControl56.Text = "Administration Fee"
        '
        'DmsXtraTextEdit39
        '
        Me.DmsXtraTextEdit39.Amc = 14
        Me.DmsXtraTextEdit39.DmsDataControl = Nothing
        Me.DmsXtraTextEdit39.IsMandatory = False
        Me.DmsXtraTextEdit39.Location = New System.Drawing.Point(222, 60)
        Me.DmsXtraTextEdit39.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit39.Name = "DmsXtraTextEdit39"
        Me.DmsXtraTextEdit39.QmData = Nothing
        Me.DmsXtraTextEdit39.RecordName = "Recommendation"
        Me.DmsXtraTextEdit39.ShowToolTips = False
        Me.DmsXtraTextEdit39.Size = New System.Drawing.Size(97, 20)
        Me.DmsXtraTextEdit39.Svmc = 0
        Me.DmsXtraTextEdit39.TabIndex = 72
        Me.DmsXtraTextEdit39.ToolTip = vbCrLf
        Me.DmsXtraTextEdit39.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.DmsXtraTextEdit39.Type = DorleVo.DmsXtraTextEdit.DataType.Number
        Me.DmsXtraTextEdit39.Vmc = 2
        '
        'LabelControl57
        '
        Me.LabelControl57.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LabelControl57.Location = New System.Drawing.Point(46, 33)
        Me.LabelControl57.Name = "LabelControl57"
        Me.LabelControl57.Size = New System.Drawing.Size(94, 13)
        Me.LabelControl57.TabIndex = 71
        Me.LabelControl57.Text = "Vehicle Price"
        '
        'DmsXtraTextEdit40
        '
        Me.DmsXtraTextEdit40.Amc = 14
        Me.DmsXtraTextEdit40.DmsDataControl = Nothing
        Me.DmsXtraTextEdit40.IsMandatory = False
        Me.DmsXtraTextEdit40.Location = New System.Drawing.Point(222, 30)
        Me.DmsXtraTextEdit40.MenuManager = Me.RibbonControl1
        Me.DmsXtraTextEdit40.Name = "DmsXtraTextEdit40"
        Me.DmsXtraTextEdit40.Properties.ReadOnly = True
        Me.DmsXtraTextEdit40.QmData = Nothing
        Me.DmsXtraTextEdit40.RecordName = "Recommendation"
        Me.DmsXtraTextEdit40.ShowToolTips = False
        Me.DmsXtraTextEdit40.Size = New System.Drawing.Size(97, 20)
        Me.DmsXtraTextEdit40.Svmc = 0
        Me.DmsXtraTextEdit40.TabIndex = 70
        Me.DmsXtraTextEdit40.ToolTip = vbCrLf
        Me.DmsXtraTextEdit40.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        Me.DmsXtraTextEdit40.Type = DorleVo.DmsXtraTextEdit.DataType.Number
        Me.DmsXtraTextEdit40.Vmc = 1
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl1.Collapsed = True
        Me.SplitContainerControl1.Location = New System.Drawing.Point(9, 490)
        Me.SplitContainerControl1.MinimumSize = New System.Drawing.Size(991, 100)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GroupControl7)
        Me.SplitContainerControl1.Panel1.Padding = New System.Windows.Forms.Padding(0, 0, 5, 0)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GcActualExtendedWarranty)
        Me.SplitContainerControl1.Panel2.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(991, 150)
        Me.SplitContainerControl1.SplitterPosition = 493
        Me.SplitContainerControl1.TabIndex = 17
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'GroupControl7
        '
        Me.GroupControl7.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 10.0!)
        Me.GroupControl7.AppearanceCaption.Options.UseFont = True
        Me.GroupControl7.Controls.Add(Me.DmsLookup7)
        Me.GroupControl7.Controls.Add(Me.DmsLookup6)
        Me.GroupControl7.Controls.Add(Me.LabelControl36)
        Me.GroupControl7.Controls.Add(Me.LabelControl37)
        Me.GroupControl7.Controls.Add(Me.DmsXtraTextEdit22)
        Me.GroupControl7.Controls.Add(Me.LabelControl34)
        Me.GroupControl7.Controls.Add(Me.DmsXtraTextEdit19)
        Me.GroupControl7.Controls.Add(Me.LabelControl35)
        Me.GroupControl7.Controls.Add(Me.DmsXtraTextEdit20)
        Me.GroupControl7.Controls.Add(Me.LabelControl32)
        Me.GroupControl7.Controls.Add(Me.DmsXtraTextEdit17)
        Me.GroupControl7.Controls.Add(Me.LabelControl33)
        Me.GroupControl7.Controls.Add(Me.DmsXtraTextEdit18)
        Me.GroupControl7.Controls.Add(Me.LabelControl29)
        Me.GroupControl7.Controls.Add(Me.LabelControl25)
        Me.GroupControl7.Controls.Add(Me.DmsXtraTextEdit10)
        Me.GroupControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl7.Location = New System.Drawing.Point(0, 0)
        Me.GroupControl7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(488, 150)
        Me.GroupControl7.TabIndex = 10
        Me.GroupControl7.Text = "Recommended Extended Warranty"
        '
        'DmsLookup7
        '
        Me.DmsLookup7.AllowCreate = False
        Me.DmsLookup7.Amc = 11
        Me.DmsLookup7.DefaultValue = Nothing
        Me.DmsLookup7.Description = Nothing
        Me.DmsLookup7.DmsDataControl = Nothing
        Me.DmsLookup7.DmsRecordName = "Recommendation"
        Me.DmsLookup7.Enabled = False
        Me.DmsLookup7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup7.IsCompany = False
        Me.DmsLookup7.Location = New System.Drawing.Point(365, 119)
        Me.DmsLookup7.LookupAmc = "5"
        Me.DmsLookup7.LookupFileName = "PARAMETERS"
        Me.DmsLookup7.LookupItemName = "ENQUIRY.RECOMMENDATION.SETTINGS"
        Me.DmsLookup7.Name = "DmsLookup7"
        Me.DmsLookup7.Size = New System.Drawing.Size(86, 24)
        Me.DmsLookup7.Svmc = 0
        Me.DmsLookup7.TabIndex = 68
        Me.DmsLookup7.Value = Nothing
        Me.DmsLookup7.Vmc = 6
        '
        'DmsLookup6
        '
        Me.DmsLookup6.AllowCreate = False
        Me.DmsLookup6.Amc = 11
        Me.DmsLookup6.DefaultValue = Nothing
        Me.DmsLookup6.Description = Nothing
        Me.DmsLookup6.DmsDataControl = Nothing
        Me.DmsLookup6.DmsRecordName = "Recommendation"
        Me.DmsLookup6.Enabled = False
    End Sub


End Class
