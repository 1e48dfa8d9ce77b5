Imports DorleVo

Partial Class FrmEnquiryRecommendationForm
    Inherits TalvoTia.frmDmsBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(FrmEnquiryRecommendationForm))
        DmsLookup6.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        DmsLookup6.IsCompany = False
        DmsLookup6.Location = New Point(365, 29)
        DmsLookup6.LookupAmc = "2"
        DmsLookup6.LookupFileName = "PARAMETERS"
        DmsLookup6.LookupItemName = "ENQUIRY.RECOMMENDATION.SETTINGS"
        DmsLookup6.Name = "DmsLookup6"
        DmsLookup6.Size = New Size(86, 24)
        DmsLookup6.Svmc = 0
        DmsLookup6.TabIndex = 67
        DmsLookup6.Value = Nothing
        DmsLookup6.Vmc = 3
        LabelControl36.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl36.Location = New Point(265, 123)
        LabelControl36.Name = "LabelControl36"
        LabelControl36.Size = New Size(82, 13)
        LabelControl36.TabIndex = 49
        LabelControl36.Text = "Breakdown"
        LabelControl37.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl37.Location = New Point(16, 120)
        LabelControl37.Name = "LabelControl37"
        LabelControl37.Size = New Size(77, 26)
        LabelControl37.TabIndex = 47
        LabelControl37.Text = "Total Warranty On Vehicle"
        DmsXtraTextEdit22.Amc = 11
        DmsXtraTextEdit22.DmsDataControl = Nothing
        DmsXtraTextEdit22.IsMandatory = False
        DmsXtraTextEdit22.Location = New Point(120, 120)
        DmsXtraTextEdit22.MenuManager = RibbonControl1
        DmsXtraTextEdit22.Name = "DmsXtraTextEdit22"
        DmsXtraTextEdit22.Properties.ReadOnly = True
        DmsXtraTextEdit22.QmData = Nothing
        DmsXtraTextEdit22.RecordName = "Recommendation"
        DmsXtraTextEdit22.ShowToolTips = False
        DmsXtraTextEdit22.Size = New Size(81, 20)
        DmsXtraTextEdit22.Svmc = 0
        DmsXtraTextEdit22.TabIndex = 46
        DmsXtraTextEdit22.ToolTip = vbCrLf
        DmsXtraTextEdit22.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextEdit22.Type = DmsXtraTextEdit.DataType.Currency_Type
        DmsXtraTextEdit22.Vmc = 2
        LabelControl34.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl34.Location = New Point(265, 93)
        LabelControl34.Name = "LabelControl34"
        LabelControl34.Size = New Size(82, 13)
        LabelControl34.TabIndex = 45
        LabelControl34.Text = "Per Claim"
        DmsXtraTextEdit19.Amc = 11
        DmsXtraTextEdit19.DmsDataControl = Nothing
        DmsXtraTextEdit19.IsMandatory = False
        DmsXtraTextEdit19.Location = New Point(365, 90)
        DmsXtraTextEdit19.MenuManager = RibbonControl1
        DmsXtraTextEdit19.Name = "DmsXtraTextEdit19"
        DmsXtraTextEdit19.Properties.ReadOnly = True
        DmsXtraTextEdit19.QmData = Nothing
        DmsXtraTextEdit19.RecordName = "Recommendation"
        DmsXtraTextEdit19.ShowToolTips = False
        DmsXtraTextEdit19.Size = New Size(86, 20)
        DmsXtraTextEdit19.Svmc = 0
        DmsXtraTextEdit19.TabIndex = 44
        DmsXtraTextEdit19.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextEdit19.Type = DmsXtraTextEdit.DataType.Numeric_Type
        DmsXtraTextEdit19.Vmc = 5
        LabelControl35.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl35.Location = New Point(16, 89)
        LabelControl35.Name = "LabelControl35"
        LabelControl35.Size = New Size(98, 26)
        LabelControl35.TabIndex = 43
        LabelControl35.Text = "Recommended Extended Warranty"
        DmsXtraTextEdit20.Amc = 11
        DmsXtraTextEdit20.DmsDataControl = Nothing
        DmsXtraTextEdit20.IsMandatory = False
        DmsXtraTextEdit20.Location = New Point(120, 90)
        DmsXtraTextEdit20.MenuManager = RibbonControl1
        DmsXtraTextEdit20.Name = "DmsXtraTextEdit20"
        DmsXtraTextEdit20.Properties.ReadOnly = True
        DmsXtraTextEdit20.QmData = Nothing
        DmsXtraTextEdit20.RecordName = "Recommendation"
        DmsXtraTextEdit20.ShowToolTips = False
        DmsXtraTextEdit20.Size = New Size(81, 20)
        DmsXtraTextEdit20.Svmc = 0
        DmsXtraTextEdit20.TabIndex = 42
        DmsXtraTextEdit20.ToolTip = vbCrLf
        DmsXtraTextEdit20.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextEdit20.Type = DmsXtraTextEdit.DataType.Currency_Type
        DmsXtraTextEdit20.Vmc = 1
        LabelControl32.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl32.Location = New Point(265, 63)
        LabelControl32.Name = "LabelControl32"
        LabelControl32.Size = New Size(82, 13)
        LabelControl32.TabIndex = 41
        LabelControl32.Text = "Labour Rate"
        DmsXtraTextEdit17.Amc = 11
        DmsXtraTextEdit17.DmsDataControl = Nothing
        DmsXtraTextEdit17.IsMandatory = False
        DmsXtraTextEdit17.Location = New Point(365, 60)
        DmsXtraTextEdit17.MenuManager = RibbonControl1
        DmsXtraTextEdit17.Name = "DmsXtraTextEdit17"
        DmsXtraTextEdit17.Properties.ReadOnly = True
        DmsXtraTextEdit17.QmData = Nothing
        DmsXtraTextEdit17.RecordName = "Recommendation"
        DmsXtraTextEdit17.ShowToolTips = False
        DmsXtraTextEdit17.Size = New Size(86, 20)
        DmsXtraTextEdit17.Svmc = 0
        DmsXtraTextEdit17.TabIndex = 40
        DmsXtraTextEdit17.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextEdit17.Type = DmsXtraTextEdit.DataType.Numeric_Type
        DmsXtraTextEdit17.Vmc = 4
        LabelControl33.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl33.Location = New Point(16, 63)
        LabelControl33.Name = "LabelControl33"
        LabelControl33.Size = New Size(94, 13)
        LabelControl33.TabIndex = 39
        LabelControl33.Text = "Our Warranty"
        DmsXtraTextEdit18.Amc = 10
        DmsXtraTextEdit18.DmsDataControl = Nothing
        DmsXtraTextEdit18.IsMandatory = False
        DmsXtraTextEdit18.Location = New Point(120, 60)
        DmsXtraTextEdit18.MenuManager = RibbonControl1
        DmsXtraTextEdit18.Name = "DmsXtraTextEdit18"
        DmsXtraTextEdit18.Properties.ReadOnly = True
        DmsXtraTextEdit18.QmData = Nothing
        DmsXtraTextEdit18.RecordName = "Recommendation"
        DmsXtraTextEdit18.ShowToolTips = False
        DmsXtraTextEdit18.Size = New Size(81, 20)
        DmsXtraTextEdit18.Svmc = 0
        DmsXtraTextEdit18.TabIndex = 38
        DmsXtraTextEdit18.ToolTip = vbCrLf
        DmsXtraTextEdit18.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextEdit18.Type = DmsXtraTextEdit.DataType.Currency_Type
        DmsXtraTextEdit18.Vmc = 6
        LabelControl29.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl29.Location = New Point(265, 33)
        LabelControl29.Name = "LabelControl29"
        LabelControl29.Size = New Size(82, 13)
        LabelControl29.TabIndex = 37
        LabelControl29.Text = "Type"
        LabelControl25.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl25.Location = New Point(16, 30)
        LabelControl25.Name = "LabelControl25"
        LabelControl25.Size = New Size(98, 26)
        LabelControl25.TabIndex = 33
        LabelControl25.Text = "Manufacturers Warranty"
        DmsXtraTextEdit10.Amc = 9
        DmsXtraTextEdit10.DmsDataControl = Nothing
        DmsXtraTextEdit10.IsMandatory = False
        DmsXtraTextEdit10.Location = New Point(120, 30)
        DmsXtraTextEdit10.MenuManager = RibbonControl1
        DmsXtraTextEdit10.Name = "DmsXtraTextEdit10"
        DmsXtraTextEdit10.Properties.ReadOnly = True
        DmsXtraTextEdit10.QmData = Nothing
        DmsXtraTextEdit10.RecordName = "Recommendation"
        DmsXtraTextEdit10.ShowToolTips = False
        DmsXtraTextEdit10.Size = New Size(81, 20)
        DmsXtraTextEdit10.Svmc = 0
        DmsXtraTextEdit10.TabIndex = 32
        DmsXtraTextEdit10.ToolTip = vbCrLf
        DmsXtraTextEdit10.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextEdit10.Type = DmsXtraTextEdit.DataType.Currency_Type
        DmsXtraTextEdit10.Vmc = 7
        GcActualExtendedWarranty.AppearanceCaption.Font = New Font("Tahoma", 10.0!)
        GcActualExtendedWarranty.AppearanceCaption.Options.UseFont = True
        GcActualExtendedWarranty.Controls.Add(BtnResetActualExtWarranty)
        GcActualExtendedWarranty.Controls.Add(lkpActBrkDown)
        GcActualExtendedWarranty.Controls.Add(lkpActWarrType)
        GcActualExtendedWarranty.Controls.Add(LabelControl30)
        GcActualExtendedWarranty.Controls.Add(LabelControl31)
        GcActualExtendedWarranty.Controls.Add(DmsXtraTextEdit16)
        GcActualExtendedWarranty.Controls.Add(LabelControl38)
        GcActualExtendedWarranty.Controls.Add(DmsXtraTextEdit23)
        GcActualExtendedWarranty.Controls.Add(LabelControl39)
        GcActualExtendedWarranty.Controls.Add(DmsXtraTextEdit24)
        GcActualExtendedWarranty.Controls.Add(LabelControl40)
        GcActualExtendedWarranty.Controls.Add(txtActLabRate)
        GcActualExtendedWarranty.Controls.Add(LabelControl41)
        GcActualExtendedWarranty.Controls.Add(DmsXtraTextEdit26)
        GcActualExtendedWarranty.Controls.Add(LabelControl42)
        GcActualExtendedWarranty.Controls.Add(LabelControl43)
        GcActualExtendedWarranty.Controls.Add(DmsXtraTextEdit28)
        GcActualExtendedWarranty.Dock = DockStyle.Fill
        GcActualExtendedWarranty.Location = New Point(5, 0)
        GcActualExtendedWarranty.LookAndFeel.UseDefaultLookAndFeel = False
        GcActualExtendedWarranty.Name = "GcActualExtendedWarranty"
        GcActualExtendedWarranty.Size = New Size(488, 150)
        GcActualExtendedWarranty.TabIndex = 4
        GcActualExtendedWarranty.Text = "Actual Extended Warranty"
        GcActualExtendedWarranty.Visible = False
        BtnResetActualExtWarranty.ImageOptions.Image = CType(resources.GetObject("BtnResetActualExtWarranty.ImageOptions.Image"), Image)
        BtnResetActualExtWarranty.Location = New Point(256, 2)
        BtnResetActualExtWarranty.Name = "BtnResetActualExtWarranty"
        BtnResetActualExtWarranty.Size = New Size(23, 19)
        BtnResetActualExtWarranty.TabIndex = 102
        lkpActBrkDown.AllowCreate = False
        lkpActBrkDown.Amc = 12
        lkpActBrkDown.DefaultValue = Nothing
        lkpActBrkDown.Description = Nothing
        lkpActBrkDown.DmsDataControl = Nothing
        lkpActBrkDown.DmsRecordName = "Recommendation"
        lkpActBrkDown.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        lkpActBrkDown.IsCompany = False
        lkpActBrkDown.Location = New Point(365, 120)
        lkpActBrkDown.LookupAmc = "5"
        lkpActBrkDown.LookupFileName = "PARAMETERS"
        lkpActBrkDown.LookupItemName = "ENQUIRY.RECOMMENDATION.SETTINGS"
        lkpActBrkDown.Name = "lkpActBrkDown"
        lkpActBrkDown.Size = New Size(86, 24)
        lkpActBrkDown.Svmc = 0
        lkpActBrkDown.TabIndex = 67
        lkpActBrkDown.Value = Nothing
        lkpActBrkDown.Vmc = 6
        lkpActWarrType.AllowCreate = False
        lkpActWarrType.Amc = 12
        lkpActWarrType.DefaultValue = Nothing
        lkpActWarrType.Description = Nothing
        lkpActWarrType.DmsDataControl = Nothing
        lkpActWarrType.DmsRecordName = "Recommendation"
        lkpActWarrType.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        lkpActWarrType.IsCompany = False
        lkpActWarrType.Location = New Point(365, 30)
        lkpActWarrType.LookupAmc = "2"
        lkpActWarrType.LookupFileName = "PARAMETERS"
        lkpActWarrType.LookupItemName = "ENQUIRY.RECOMMENDATION.SETTINGS"
        lkpActWarrType.Name = "lkpActWarrType"
        lkpActWarrType.Size = New Size(86, 24)
        lkpActWarrType.Svmc = 0
        lkpActWarrType.TabIndex = 66
        lkpActWarrType.Value = Nothing
        lkpActWarrType.Vmc = 3
        LabelControl30.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl30.Location = New Point(266, 122)
        LabelControl30.Name = "LabelControl30"
        LabelControl30.Size = New Size(82, 13)
        LabelControl30.TabIndex = 65
        LabelControl30.Text = "Breakdown"
        LabelControl31.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl31.Location = New Point(16, 117)
        LabelControl31.Name = "LabelControl31"
        LabelControl31.Size = New Size(77, 26)
        LabelControl31.TabIndex = 63
        LabelControl31.Text = "Total Warranty On Vehicle"
        DmsXtraTextEdit16.Amc = 12
        DmsXtraTextEdit16.DmsDataControl = Nothing
        DmsXtraTextEdit16.IsMandatory = False
        DmsXtraTextEdit16.Location = New Point(120, 120)
        DmsXtraTextEdit16.MenuManager = RibbonControl1
        DmsXtraTextEdit16.Name = "DmsXtraTextEdit16"
        DmsXtraTextEdit16.Properties.ReadOnly = True
        DmsXtraTextEdit16.QmData = Nothing
        DmsXtraTextEdit16.RecordName = "Recommendation"
        DmsXtraTextEdit16.ShowToolTips = False
        DmsXtraTextEdit16.Size = New Size(81, 20)
        DmsXtraTextEdit16.Svmc = 0
        DmsXtraTextEdit16.TabIndex = 62
        DmsXtraTextEdit16.ToolTip = vbCrLf
        DmsXtraTextEdit16.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextEdit16.Type = DmsXtraTextEdit.DataType.Currency_Type
        DmsXtraTextEdit16.Vmc = 2
        LabelControl38.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl38.Location = New Point(266, 92)
        LabelControl38.Name = "LabelControl38"
        LabelControl38.Size = New Size(82, 13)
        LabelControl38.TabIndex = 61
        LabelControl38.Text = "Per Claim"
        DmsXtraTextEdit23.Amc = 12
        DmsXtraTextEdit23.DmsDataControl = Nothing
        DmsXtraTextEdit23.IsMandatory = False
        DmsXtraTextEdit23.Location = New Point(365, 90)
        DmsXtraTextEdit23.MenuManager = RibbonControl1
        DmsXtraTextEdit23.Name = "DmsXtraTextEdit23"
        DmsXtraTextEdit23.Properties.ReadOnly = True
        DmsXtraTextEdit23.QmData = Nothing
        DmsXtraTextEdit23.RecordName = "Recommendation"
        DmsXtraTextEdit23.ShowToolTips = False
        DmsXtraTextEdit23.Size = New Size(86, 20)
        DmsXtraTextEdit23.Svmc = 0
        DmsXtraTextEdit23.TabIndex = 60
        DmsXtraTextEdit23.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextEdit23.Type = DmsXtraTextEdit.DataType.Numeric_Type
        DmsXtraTextEdit23.Vmc = 5
        LabelControl39.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl39.Location = New Point(16, 87)
        LabelControl39.Name = "LabelControl39"
        LabelControl39.Size = New Size(98, 26)
        LabelControl39.TabIndex = 59
        LabelControl39.Text = "Actual Extended Warranty"
        DmsXtraTextEdit24.Amc = 12
        DmsXtraTextEdit24.DmsDataControl = Nothing
        DmsXtraTextEdit24.IsMandatory = False
        DmsXtraTextEdit24.Location = New Point(120, 90)
        DmsXtraTextEdit24.MenuManager = RibbonControl1
        DmsXtraTextEdit24.Name = "DmsXtraTextEdit24"
        DmsXtraTextEdit24.QmData = Nothing
        DmsXtraTextEdit24.RecordName = "Recommendation"
        DmsXtraTextEdit24.ShowToolTips = False
        DmsXtraTextEdit24.Size = New Size(81, 20)
        DmsXtraTextEdit24.Svmc = 0
        DmsXtraTextEdit24.TabIndex = 58
        DmsXtraTextEdit24.ToolTip = vbCrLf
        DmsXtraTextEdit24.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextEdit24.Type = DmsXtraTextEdit.DataType.Currency_Type
        DmsXtraTextEdit24.Vmc = 1
        LabelControl40.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl40.Location = New Point(266, 62)
        LabelControl40.Name = "LabelControl40"
        LabelControl40.Size = New Size(82, 13)
        LabelControl40.TabIndex = 57
        LabelControl40.Text = "Labour Rate"
        txtActLabRate.Amc = 12
        txtActLabRate.DmsDataControl = Nothing
        txtActLabRate.Enabled = False
        txtActLabRate.IsMandatory = False
        txtActLabRate.Location = New Point(365, 60)
        txtActLabRate.MenuManager = RibbonControl1
        txtActLabRate.Name = "txtActLabRate"
        txtActLabRate.QmData = Nothing
        txtActLabRate.RecordName = "Recommendation"
        txtActLabRate.ShowToolTips = False
        txtActLabRate.Size = New Size(86, 20)
        txtActLabRate.Svmc = 0
        txtActLabRate.TabIndex = 56
        txtActLabRate.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        txtActLabRate.Type = DmsXtraTextEdit.DataType.Numeric_Type
        txtActLabRate.Vmc = 4
        LabelControl41.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl41.Location = New Point(16, 63)
        LabelControl41.Name = "LabelControl41"
        LabelControl41.Size = New Size(94, 13)
        LabelControl41.TabIndex = 55
        LabelControl41.Text = "Our Warranty"
        DmsXtraTextEdit26.Amc = 10
        DmsXtraTextEdit26.DmsDataControl = Nothing
        DmsXtraTextEdit26.IsMandatory = False
        DmsXtraTextEdit26.Location = New Point(120, 60)
        DmsXtraTextEdit26.MenuManager = RibbonControl1
        DmsXtraTextEdit26.Name = "DmsXtraTextEdit26"
        DmsXtraTextEdit26.Properties.ReadOnly = True
        DmsXtraTextEdit26.QmData = Nothing
        DmsXtraTextEdit26.RecordName = "Recommendation"
        DmsXtraTextEdit26.ShowToolTips = False
        DmsXtraTextEdit26.Size = New Size(81, 20)
        DmsXtraTextEdit26.Svmc = 0
        DmsXtraTextEdit26.TabIndex = 54
        DmsXtraTextEdit26.ToolTip = vbCrLf
        DmsXtraTextEdit26.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextEdit26.Type = DmsXtraTextEdit.DataType.Currency_Type
        DmsXtraTextEdit26.Vmc = 6
        LabelControl42.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl42.Location = New Point(266, 32)
        LabelControl42.Name = "LabelControl42"
        LabelControl42.Size = New Size(82, 13)
        LabelControl42.TabIndex = 53
        LabelControl42.Text = "Type"
        LabelControl43.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        LabelControl43.Location = New Point(16, 28)
        LabelControl43.Name = "LabelControl43"
        LabelControl43.Size = New Size(98, 26)
        LabelControl43.TabIndex = 51
        LabelControl43.Text = "Manufacturers Warranty"
        DmsXtraTextEdit28.Amc = 9
        DmsXtraTextEdit28.DmsDataControl = Nothing
        DmsXtraTextEdit28.IsMandatory = False
        DmsXtraTextEdit28.Location = New Point(120, 30)
        DmsXtraTextEdit28.MenuManager = RibbonControl1
        DmsXtraTextEdit28.Name = "DmsXtraTextEdit28"
        DmsXtraTextEdit28.Properties.ReadOnly = True
        DmsXtraTextEdit28.QmData = Nothing
        DmsXtraTextEdit28.RecordName = "Recommendation"
        DmsXtraTextEdit28.ShowToolTips = False
        DmsXtraTextEdit28.Size = New Size(81, 20)
        DmsXtraTextEdit28.Svmc = 0
        DmsXtraTextEdit28.TabIndex = 50
        DmsXtraTextEdit28.ToolTip = vbCrLf
        DmsXtraTextEdit28.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextEdit28.Type = DmsXtraTextEdit.DataType.Currency_Type
        DmsXtraTextEdit28.Vmc = 7

        ' GB1
        Gb1.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Gb1.AppearanceCaption.Font = New Font("Tahoma", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Gb1.AppearanceCaption.Options.UseFont = True
        Gb1.Controls.Add(DmsLookup5)
        Gb1.Controls.Add(DmsXtraTextBox5)
        Gb1.Controls.Add(DmsXtraTextBox4)
        Gb1.Controls.Add(DmsXtraTextBox2)
        Gb1.Controls.Add(DmsCheckBox1)
        Gb1.Controls.Add(LabelControl4)
        Gb1.Controls.Add(LabelControl3)
        Gb1.Controls.Add(DmsLookup1)
        Gb1.Controls.Add(LabelControl2)
        Gb1.Controls.Add(LabelControl1)
        Gb1.Location = New Point(9, 9)
        Gb1.MinimumSize = New Size(991, 75)
        Gb1.Name = "Gb1"
        Gb1.Size = New Size(991, 94)
        Gb1.TabIndex = 13
        Gb1.Text = "Customer Details"
        DmsLookup5.AllowCreate = False
        DmsLookup5.Amc = 7
        DmsLookup5.DefaultValue = Nothing
        DmsLookup5.Description = Nothing
        DmsLookup5.DmsDataControl = Nothing
        DmsLookup5.DmsRecordName = "Recommendation"
        DmsLookup5.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        DmsLookup5.IsCompany = False
        DmsLookup5.Location = New Point(230, 60)
        DmsLookup5.LookupAmc = "1"
        DmsLookup5.LookupFileName = "PROFILE.TABLES"
        DmsLookup5.LookupItemName = "ENQUIRY.RECOMMENDATION.BUYER.ELIGIBILITY"
        DmsLookup5.Name = "DmsLookup5"
        DmsLookup5.Size = New Size(68, 24)
        DmsLookup5.Svmc = 0
        DmsLookup5.TabIndex = 15
        DmsLookup5.Value = Nothing
        DmsLookup5.Vmc = 3
        DmsXtraTextBox5.Amc = 7
        DmsXtraTextBox5.DmsDataControl = Nothing
        DmsXtraTextBox5.IsMandatory = True
        DmsXtraTextBox5.Location = New Point(421, 30)
        DmsXtraTextBox5.MenuManager = RibbonControl1
        DmsXtraTextBox5.Name = "DmsXtraTextBox5"
        DmsXtraTextBox5.QmData = Nothing
        DmsXtraTextBox5.RecordName = "Recommendation"
        DmsXtraTextBox5.ShowToolTips = False
        DmsXtraTextBox5.Size = New Size(53, 20)
        DmsXtraTextBox5.Svmc = 0
        DmsXtraTextBox5.TabIndex = 14
        DmsXtraTextBox5.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextBox5.Type = DmsXtraTextEdit.DataType.Currency_Type
        DmsXtraTextBox5.Vmc = 5
        DmsXtraTextBox4.Amc = 7
        DmsXtraTextBox4.DmsDataControl = Nothing
        DmsXtraTextBox4.IsMandatory = True
        DmsXtraTextBox4.Location = New Point(422, 60)
        DmsXtraTextBox4.MenuManager = RibbonControl1
        DmsXtraTextBox4.Name = "DmsXtraTextBox4"
        DmsXtraTextBox4.QmData = Nothing
        DmsXtraTextBox4.RecordName = "Recommendation"
        DmsXtraTextBox4.Size = New Size(53, 20)
        DmsXtraTextBox4.Svmc = 0
        DmsXtraTextBox4.TabIndex = 13
        DmsXtraTextBox4.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextBox4.Type = DmsXtraTextEdit.DataType.Currency_Type
        DmsXtraTextBox4.Vmc = 4
        DmsXtraTextBox2.Amc = 7
        DmsXtraTextBox2.DmsDataControl = Nothing
        DmsXtraTextBox2.IsMandatory = False
        DmsXtraTextBox2.Location = New Point(116, 30)
        DmsXtraTextBox2.MenuManager = RibbonControl1
        DmsXtraTextBox2.Name = "DmsXtraTextBox2"
        DmsXtraTextBox2.Properties.ReadOnly = True
        DmsXtraTextBox2.QmData = Nothing
        DmsXtraTextBox2.RecordName = "Recommendation"
        DmsXtraTextBox2.ShowToolTips = False
        DmsXtraTextBox2.Size = New Size(182, 20)
        DmsXtraTextBox2.Svmc = 0
        DmsXtraTextBox2.TabIndex = 11
        DmsXtraTextBox2.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextBox2.Type = DmsXtraTextEdit.DataType.Text
        DmsXtraTextBox2.Vmc = 1
        DmsCheckBox1.Amc = 7
        DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        DmsCheckBox1.DmsDataControl = Nothing
        DmsCheckBox1.enabled = True
        DmsCheckBox1.FlatStyle = Nothing
        DmsCheckBox1.Location = New Point(525, 30)
        DmsCheckBox1.MenuManager = RibbonControl1
        DmsCheckBox1.Name = "DmsCheckBox1"
        DmsCheckBox1.Properties.Appearance.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        DmsCheckBox1.Properties.Caption = "Current Breakdown Cover"
        DmsCheckBox1.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        DmsCheckBox1.RecordName = "Recommendation"
        DmsCheckBox1.Size = New Size(163, 19)
        DmsCheckBox1.Svmc = 0
        DmsCheckBox1.TabIndex = 10
        DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.Default
        DmsCheckBox1.TextImageRelation = Nothing
        DmsCheckBox1.UseVisualStyleBackColor = False
        DmsCheckBox1.Vmc = 6
        LabelControl4.Location = New Point(335, 33)
        LabelControl4.Name = "LabelControl4"
        LabelControl4.Size = New Size(66, 13)
        LabelControl4.TabIndex = 9
        LabelControl4.Text = "Change Cycle"
        LabelControl3.Location = New Point(335, 63)
        LabelControl3.Name = "LabelControl3"
        LabelControl3.Size = New Size(72, 13)
        LabelControl3.TabIndex = 7
        LabelControl3.Text = "Annual Mileage"
        DmsLookup1.AllowCreate = False
        DmsLookup1.Amc = 7
        DmsLookup1.DefaultValue = Nothing
        DmsLookup1.Description = Nothing
        DmsLookup1.DmsDataControl = Nothing
        DmsLookup1.DmsRecordName = "Recommendation"
        DmsLookup1.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        DmsLookup1.IsCompany = False
        DmsLookup1.Location = New Point(116, 60)
        DmsLookup1.LookupAmc = "1"
        DmsLookup1.LookupFileName = "PROFILE.TABLES"
        DmsLookup1.LookupItemName = "ENQUIRY.RECOMMENDATION.BUYER.TYPE"
        DmsLookup1.Name = "DmsLookup1"
        DmsLookup1.Size = New Size(108, 24)
        DmsLookup1.Svmc = 0
        DmsLookup1.TabIndex = 4
        DmsLookup1.Value = Nothing
        DmsLookup1.Vmc = 2
        LabelControl2.Location = New Point(16, 63)
        LabelControl2.Name = "LabelControl2"
        LabelControl2.Size = New Size(73, 13)
        LabelControl2.TabIndex = 3
        LabelControl2.Text = "Customer Type"
        LabelControl1.Location = New Point(16, 33)
        LabelControl1.Name = "LabelControl1"
        LabelControl1.Size = New Size(27, 13)
        LabelControl1.TabIndex = 2
        LabelControl1.Text = "Name"
        ' GB2
        Gb2.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        Gb2.AppearanceCaption.Font = New Font("Tahoma", 10.0!)
        Gb2.AppearanceCaption.Options.UseFont = True
        Gb2.Controls.Add(DmsXtraDateEdit1)
        Gb2.Controls.Add(DmsLookup2)
        Gb2.Controls.Add(LabelControl10)
        Gb2.Controls.Add(DmsCheckBox2)
        Gb2.Controls.Add(LabelControl9)
        Gb2.Controls.Add(DmsXtraTextEdit1)
        Gb2.Controls.Add(LabelControl8)
        Gb2.Controls.Add(LabelControl7)
        Gb2.Controls.Add(DmsXtraTextBox6)
        Gb2.Controls.Add(DmsModel1)
        Gb2.Controls.Add(LabelControl6)
        Gb2.Controls.Add(LabelControl5)
        Gb2.Controls.Add(DmsXtraTextBox1)
        Gb2.Location = New Point(9, 115)
        Gb2.MinimumSize = New Size(991, 100)
        Gb2.Name = "Gb2"
        Gb2.Size = New Size(991, 120)
        Gb2.TabIndex = 14
        Gb2.Text = "Vehicle Details"
        DmsXtraDateEdit1.Amc = 8
        DmsXtraDateEdit1.DmsDataControl = Nothing
        DmsXtraDateEdit1.EditValue = Nothing
        DmsXtraDateEdit1.IsMandatory = False
        DmsXtraDateEdit1.Location = New Point(116, 90)
        DmsXtraDateEdit1.MenuManager = RibbonControl1
        DmsXtraDateEdit1.Name = "DmsXtraDateEdit1"
        DmsXtraDateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        DmsXtraDateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        DmsXtraDateEdit1.Properties.ReadOnly = True
        DmsXtraDateEdit1.QmData = Nothing
        DmsXtraDateEdit1.RecordName = "Recommendation"
        DmsXtraDateEdit1.Size = New Size(82, 20)
        DmsXtraDateEdit1.Svmc = 0
        DmsXtraDateEdit1.TabIndex = 15
        DmsXtraDateEdit1.Vmc = 3
        DmsLookup2.AllowCreate = False
        DmsLookup2.Amc = 8
        DmsLookup2.DefaultValue = Nothing
        DmsLookup2.Description = Nothing
        DmsLookup2.DmsDataControl = Nothing
        DmsLookup2.DmsRecordName = "Recommendation"
        DmsLookup2.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        DmsLookup2.IsCompany = False
        DmsLookup2.Location = New Point(635, 60)
        DmsLookup2.LookupAmc = "1"
        DmsLookup2.LookupFileName = "PROFILE.TABLES"
        DmsLookup2.LookupItemName = "ENQUIRY.RECOMMENDATION.SALES.TYPE"
        DmsLookup2.Name = "DmsLookup2"
        DmsLookup2.Size = New Size(107, 24)
        DmsLookup2.Svmc = 0
        DmsLookup2.TabIndex = 14
        DmsLookup2.Value = Nothing
        DmsLookup2.Vmc = 7
        LabelControl10.Location = New Point(524, 61)
        LabelControl10.Name = "LabelControl10"
        LabelControl10.Size = New Size(52, 13)
        LabelControl10.TabIndex = 13
        LabelControl10.Text = "Sales Type"
        DmsCheckBox2.Amc = 8
        DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        DmsCheckBox2.DmsDataControl = Nothing
        DmsCheckBox2.enabled = False
        DmsCheckBox2.FlatStyle = Nothing
        DmsCheckBox2.Location = New Point(522, 90)
        DmsCheckBox2.MenuManager = RibbonControl1
        DmsCheckBox2.Name = "DmsCheckBox2"
        DmsCheckBox2.Properties.Appearance.Font = New Font("Microsoft Sans Serif", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        DmsCheckBox2.Properties.Appearance.Options.UseFont = True
        DmsCheckBox2.Properties.Caption = "Vat Qualifying"
        DmsCheckBox2.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        DmsCheckBox2.RecordName = "Recommendation"
        DmsCheckBox2.Size = New Size(130, 19)
        DmsCheckBox2.Svmc = 0
        DmsCheckBox2.TabIndex = 12
        DmsCheckBox2.TextAlign = DevExpress.Utils.HorzAlignment.Default
        DmsCheckBox2.TextImageRelation = Nothing
        DmsCheckBox2.UseVisualStyleBackColor = False
        DmsCheckBox2.Vmc = 6
        LabelControl9.Location = New Point(268, 92)
        LabelControl9.Name = "LabelControl9"
        LabelControl9.Size = New Size(68, 13)
        LabelControl9.TabIndex = 11
        LabelControl9.Text = "Age in Months"
        DmsXtraTextEdit1.Amc = 8
        DmsXtraTextEdit1.DmsDataControl = Nothing
        DmsXtraTextEdit1.IsMandatory = False
        DmsXtraTextEdit1.Location = New Point(365, 90)
        DmsXtraTextEdit1.MenuManager = RibbonControl1
        DmsXtraTextEdit1.Name = "DmsXtraTextEdit1"
        DmsXtraTextEdit1.Properties.ReadOnly = True
        DmsXtraTextEdit1.QmData = Nothing
        DmsXtraTextEdit1.RecordName = "Recommendation"
        DmsXtraTextEdit1.Size = New Size(53, 20)
        DmsXtraTextEdit1.Svmc = 0
        DmsXtraTextEdit1.TabIndex = 10
        DmsXtraTextEdit1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextEdit1.Type = DmsXtraTextEdit.DataType.Currency_Type
        DmsXtraTextEdit1.Vmc = 5
        LabelControl8.Location = New Point(15, 93)
        LabelControl8.Name = "LabelControl8"
        LabelControl8.Size = New Size(45, 13)
        LabelControl8.TabIndex = 9
        LabelControl8.Text = "Reg Date"
        LabelControl7.Location = New Point(268, 61)
        LabelControl7.Name = "LabelControl7"
        LabelControl7.Size = New Size(48, 13)
        LabelControl7.TabIndex = 7
        LabelControl7.Text = "Odometer"
        DmsXtraTextBox6.Amc = 8
        DmsXtraTextBox6.DmsDataControl = Nothing
        DmsXtraTextBox6.IsMandatory = False
        DmsXtraTextBox6.Location = New Point(365, 59)
        DmsXtraTextBox6.MenuManager = RibbonControl1
        DmsXtraTextBox6.Name = "DmsXtraTextBox6"
        DmsXtraTextBox6.Properties.ReadOnly = True
        DmsXtraTextBox6.QmData = Nothing
        DmsXtraTextBox6.RecordName = "Recommendation"
        DmsXtraTextBox6.Size = New Size(53, 20)
        DmsXtraTextBox6.Svmc = 0
        DmsXtraTextBox6.TabIndex = 6
        DmsXtraTextBox6.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextBox6.Type = DmsXtraTextEdit.DataType.Currency_Type
        DmsXtraTextBox6.Vmc = 4
        DmsModel1.Amc = 8
        DmsModel1.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        DmsModel1.BackColor = Color.Transparent
        DmsModel1.Boat = False
        DmsModel1.Caravan = False
        DmsModel1.DmsDataControl = Nothing
        DmsModel1.Location = New Point(116, 30)
        DmsModel1.MultiValued = False
        DmsModel1.Name = "DmsModel1"
        DmsModel1.PriceListOnly = False
        DmsModel1.ReadOnly = False
        DmsModel1.RecordName = "Recommendation"
        DmsModel1.Size = New Size(860, 24)
        DmsModel1.Svmc = 0
        DmsModel1.TabIndex = 5
        DmsModel1.VehicleType = Nothing
        DmsModel1.ViewOnly = False
        DmsModel1.Vmc = 1
        LabelControl6.Location = New Point(15, 63)
        LabelControl6.Name = "LabelControl6"
        LabelControl6.Size = New Size(59, 13)
        LabelControl6.TabIndex = 4
        LabelControl6.Text = "Reg Number"
        LabelControl5.Location = New Point(15, 33)
        LabelControl5.Name = "LabelControl5"
        LabelControl5.Size = New Size(28, 13)
        LabelControl5.TabIndex = 3
        LabelControl5.Text = "Model"
        DmsXtraTextBox1.Amc = 8
        DmsXtraTextBox1.DmsDataControl = Nothing
        DmsXtraTextBox1.IsMandatory = False
        DmsXtraTextBox1.Location = New Point(116, 60)
        DmsXtraTextBox1.MenuManager = RibbonControl1
        DmsXtraTextBox1.Name = "DmsXtraTextBox1"
        DmsXtraTextBox1.QmData = Nothing
        DmsXtraTextBox1.RecordName = "Recommendation"
        DmsXtraTextBox1.Size = New Size(82, 20)
        DmsXtraTextBox1.Svmc = 0
        DmsXtraTextBox1.TabIndex = 0
        DmsXtraTextBox1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Information
        DmsXtraTextBox1.Type = DmsXtraTextEdit.DataType.Text
        DmsXtraTextBox1.Vmc = 2
        Appearance.Options.UseFont = True
        AutoScaleMode = AutoScaleMode.None
        ClientSize = New Size(1024, 709)
        Controls.Add(RibbonControl1)
        Controls.Add(XtraScrollableControl2)
        FormBorderStyle = FormBorderStyle.FixedSingle
        Name = "FrmEnquiryRecommendationForm"
        Text = "Recommendation Form"
        Controls.SetChildIndex(XtraScrollableControl2, 0)
        Controls.SetChildIndex(RibbonControl1, 0)
        Controls.SetChildIndex(StatusBar1, 0)
        CType(RepositoryItemTextEdit1, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemTextEdit2, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemTextEdit3, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemTextEdit4, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemTextEdit5, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemTextEdit6, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemTextEdit7, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemTextEdit8, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemTextEdit9, ComponentModel.ISupportInitialize).EndInit()
        CType(RepositoryItemTextEdit10, ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
