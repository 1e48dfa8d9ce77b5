Partial Class frmEnquiry
    Inherits TalvoTia.frmDmsBase

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'Label43
        '
        Me.Label43.TabIndex = 130
        Me.Label43.Text = "Boat Name"
        Me.Label43.TextAlign = "MiddleRight"
        Me.Label43.Visible = False
        '
        'DmsTextBox24
        '
        Me.DmsTextBox24.Amc = 100
        Me.DmsTextBox24.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox24.Appearance.Options.UseFont = True
        Me.DmsTextBox24.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox24.DmsDataControl = Nothing
        Me.DmsTextBox24.IsModified = False
        Me.DmsTextBox24.IsSage = False
        Me.DmsTextBox24.Location = New System.Drawing.Point(442, 108)
        Me.DmsTextBox24.MultiLine = False
        Me.DmsTextBox24.MultiLineSeperator = "ü"
        Me.DmsTextBox24.Name = "DmsTextBox24"
        Me.DmsTextBox24.Password = False
        Me.DmsTextBox24.RecordName = "Enquiry"
        Me.DmsTextBox24.SelectionStart = 0
        Me.DmsTextBox24.Size = New System.Drawing.Size(216, 24)
        Me.DmsTextBox24.Svmc = CType(0, Short)
        Me.DmsTextBox24.TabIndex = 129
        Me.DmsTextBox24.Type = DorleVo.DmsTextBox.DataType.Dms_String
        Me.DmsTextBox24.Visible = False
        Me.DmsTextBox24.Vmc = CType(0, Short)
        '
        'dmsBtnVehicleRequiredImages
        '
        Me.dmsBtnVehicleRequiredImages.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnVehicleRequiredImages.Appearance.Options.UseFont = True
        Me.dmsBtnVehicleRequiredImages.Appearance.Options.UseForeColor = True
        Me.dmsBtnVehicleRequiredImages.DefaultButton = False
        Me.dmsBtnVehicleRequiredImages.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnVehicleRequiredImages.Location = New System.Drawing.Point(570, 78)
        Me.dmsBtnVehicleRequiredImages.Name = "dmsBtnVehicleRequiredImages"
        Me.dmsBtnVehicleRequiredImages.Size = New System.Drawing.Size(88, 24)
        Me.dmsBtnVehicleRequiredImages.TabIndex = 25
        Me.dmsBtnVehicleRequiredImages.Text = "Images"
        Me.dmsBtnVehicleRequiredImages.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label17.ImageAlign = Nothing
        Me.Label17.Location = New System.Drawing.Point(394, 81)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(31, 13)
        Me.Label17.TabIndex = 31
        Me.Label17.Text = "Colour"
        Me.Label17.TextAlign = "MiddleRight"
        '
        'btnPriceList
        '
        Me.btnPriceList.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPriceList.Appearance.Options.UseFont = True
        Me.btnPriceList.Appearance.Options.UseForeColor = True
        Me.btnPriceList.DefaultButton = False
        Me.btnPriceList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPriceList.Location = New System.Drawing.Point(932, 18)
        Me.btnPriceList.Name = "btnPriceList"
        Me.btnPriceList.Size = New System.Drawing.Size(88, 24)
        Me.btnPriceList.TabIndex = 27
        Me.btnPriceList.Text = "Price List"
        Me.btnPriceList.UseVisualStyleBackColor = False
        '
        'btnSearchstock
        '
        Me.btnSearchstock.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearchstock.Appearance.Options.UseFont = True
        Me.btnSearchstock.Appearance.Options.UseForeColor = True
        Me.btnSearchstock.DefaultButton = False
        Me.btnSearchstock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearchstock.Location = New System.Drawing.Point(570, 48)
        Me.btnSearchstock.Name = "btnSearchstock"
        Me.btnSearchstock.Size = New System.Drawing.Size(88, 24)
        Me.btnSearchstock.TabIndex = 24
        Me.btnSearchstock.Text = "Search"
        Me.btnSearchstock.UseVisualStyleBackColor = False
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.Amc = 13
        Me.DmsTextBox10.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.Appearance.Options.UseFont = True
        Me.DmsTextBox10.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox10.DmsDataControl = Nothing
        Me.DmsTextBox10.Enabled = False
        Me.DmsTextBox10.IsModified = False
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(442, 48)
        Me.DmsTextBox10.MultiLine = False
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.RecordName = "Enquiry"
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(111, 24)
        Me.DmsTextBox10.Svmc = CType(0, Short)
        Me.DmsTextBox10.TabIndex = 23
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.Dms_String
        Me.DmsTextBox10.Vmc = CType(0, Short)
        '
        'Label15
        '
        Me.Label15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label15.ImageAlign = Nothing
        Me.Label15.Location = New System.Drawing.Point(383, 52)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(42, 13)
        Me.Label15.TabIndex = 27
        Me.Label15.Text = "Stock No"
        Me.Label15.TextAlign = "MiddleRight"
        '
        'DmsTextBox14
        '
        Me.DmsTextBox14.Amc = 20
        Me.DmsTextBox14.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox14.Appearance.Options.UseFont = True
        Me.DmsTextBox14.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox14.DmsDataControl = Nothing
        Me.DmsTextBox14.IsModified = False
        Me.DmsTextBox14.IsSage = False
        Me.DmsTextBox14.Location = New System.Drawing.Point(118, 78)
        Me.DmsTextBox14.MultiLine = True
        Me.DmsTextBox14.MultiLineSeperator = "ü"
        Me.DmsTextBox14.Name = "DmsTextBox14"
        Me.DmsTextBox14.Password = False
        Me.DmsTextBox14.RecordName = "Enquiry"
        Me.DmsTextBox14.SelectionStart = 0
        Me.DmsTextBox14.Size = New System.Drawing.Size(192, 83)
        Me.DmsTextBox14.Svmc = CType(0, Short)
        Me.DmsTextBox14.TabIndex = 21
        Me.DmsTextBox14.Type = DorleVo.DmsTextBox.DataType.Dms_String
        Me.DmsTextBox14.Vmc = CType(0, Short)
        '
        'Label21
        '
        Me.Label21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label21.ImageAlign = Nothing
        Me.Label21.Location = New System.Drawing.Point(72, 80)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(28, 13)
        Me.Label21.TabIndex = 25
        Me.Label21.Text = "Notes"
        Me.Label21.TextAlign = "MiddleRight"
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = Nothing
        Me.Label11.Location = New System.Drawing.Point(40, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 13)
        Me.Label11.TabIndex = 5
        Me.Label11.Text = "Vehicle Type"
        Me.Label11.TextAlign = "MiddleLeft"
        '
        'DmsLookup3
        '
        Me.DmsLookup3.AllowCreate = False
        Me.DmsLookup3.Amc = 12
        Me.DmsLookup3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup3.Appearance.Options.UseFont = True
        Me.DmsLookup3.DefaultValue = ""
        Me.DmsLookup3.Description = New String() {"New", "Used", "Demo"}
        Me.DmsLookup3.DmsDataControl = Nothing
        Me.DmsLookup3.DmsRecordName = "Enquiry"
        Me.DmsLookup3.IsCompany = False
        Me.DmsLookup3.Location = New System.Drawing.Point(118, 46)
        Me.DmsLookup3.LookupAmc = "0"
        Me.DmsLookup3.LookupFileName = ""
        Me.DmsLookup3.LookupItemName = Nothing
        Me.DmsLookup3.Name = "DmsLookup3"
        Me.DmsLookup3.Size = New System.Drawing.Size(192, 24)
        Me.DmsLookup3.Svmc = CType(0, Short)
        Me.DmsLookup3.TabIndex = 20
        Me.DmsLookup3.Value = New String() {"1", "2", "3"}
        Me.DmsLookup3.Vmc = CType(0, Short)
        '
        'Label13
        '
        Me.Label13.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Appearance.Options.UseBackColor = True
        Me.Label13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label13.ImageAlign = Nothing
        Me.Label13.Location = New System.Drawing.Point(20, 50)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 13)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "New/Used/Demo"
        Me.Label13.TextAlign = "MiddleLeft"
        '
        'DmsModel1
        '
        Me.DmsModel1.Amc = 11
        Me.DmsModel1.BackColor = System.Drawing.Color.Transparent
        Me.DmsModel1.Boat = False
        Me.DmsModel1.Caravan = False
        Me.DmsModel1.DmsDataControl = Nothing
        Me.DmsModel1.Location = New System.Drawing.Point(442, 18)
        Me.DmsModel1.MultiValued = True
        Me.DmsModel1.Name = "DmsModel1"
        Me.DmsModel1.PriceListOnly = False
        Me.DmsModel1.ReadOnly = True
        Me.DmsModel1.RecordName = "Enquiry"
        Me.DmsModel1.Size = New System.Drawing.Size(468, 24)
        Me.DmsModel1.Svmc = CType(0, Short)
        Me.DmsModel1.TabIndex = 22
        Me.DmsModel1.VehicleType = Nothing
        Me.DmsModel1.ViewOnly = True
        Me.DmsModel1.Vmc = CType(0, Short)
        '
        'Label12
        '
        Me.Label12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label12.ImageAlign = Nothing
        Me.Label12.Location = New System.Drawing.Point(389, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(36, 13)
        Me.Label12.TabIndex = 7
        Me.Label12.Text = "Vehicle "
        Me.Label12.TextAlign = "MiddleRight"
        '
        'tabInformation
        '
        Me.tabInformation.Controls.Add(Me.cbMotability)
        Me.tabInformation.Controls.Add(Me.DmsTextBox19)
        Me.tabInformation.Controls.Add(Me.Label36)
        Me.tabInformation.Controls.Add(Me.DmsTextBox13)
        Me.tabInformation.Controls.Add(Me.Label35)
        Me.tabInformation.Controls.Add(Me.DmsTextBox12)
        Me.tabInformation.Controls.Add(Me.DmsTextBox11)
        Me.tabInformation.Controls.Add(Me.DmsTextBox9)
        Me.tabInformation.Controls.Add(Me.Label20)
        Me.tabInformation.Controls.Add(Me.Label19)
        Me.tabInformation.Controls.Add(Me.Label18)
        Me.tabInformation.Name = "tabInformation"
        Me.tabInformation.Size = New System.Drawing.Size(1330, 195)
        Me.tabInformation.Text = "Information"
        '
        'cbMotability
        '
        Me.cbMotability.Amc = 17
        Me.cbMotability.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.cbMotability.DmsDataControl = Nothing
        Me.cbMotability.enabled = True
        Me.cbMotability.FlatStyle = "Flat"
        Me.cbMotability.Location = New System.Drawing.Point(360, 82)
        Me.cbMotability.Name = "cbMotability"
        Me.cbMotability.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbMotability.Properties.Appearance.Options.UseFont = True
        Me.cbMotability.Properties.Caption = "Motability"
        Me.cbMotability.RecordName = "Enquiry"
        Me.cbMotability.Size = New System.Drawing.Size(67, 20)
        Me.cbMotability.Svmc = CType(0, Short)
        Me.cbMotability.TabIndex = 34
        Me.cbMotability.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.cbMotability.TextImageRelation = Nothing
        Me.cbMotability.UseVisualStyleBackColor = True
        Me.cbMotability.Vmc = CType(0, Short)
        '
        'DmsTextBox19
        '
        Me.DmsTextBox19.Amc = 23
        Me.DmsTextBox19.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox19.Appearance.Options.UseFont = True
        Me.DmsTextBox19.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox19.DmsDataControl = Nothing
        Me.DmsTextBox19.IsModified = False
        Me.DmsTextBox19.IsSage = False
        Me.DmsTextBox19.Location = New System.Drawing.Point(496, 46)
        Me.DmsTextBox19.MultiLine = False
        Me.DmsTextBox19.MultiLineSeperator = "ü"
        Me.DmsTextBox19.Name = "DmsTextBox19"
        Me.DmsTextBox19.Password = False
        Me.DmsTextBox19.RecordName = "Enquiry"
        Me.DmsTextBox19.SelectionStart = 0
        Me.DmsTextBox19.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox19.Svmc = CType(0, Short)
        Me.DmsTextBox19.TabIndex = 33
        Me.DmsTextBox19.Type = DorleVo.DmsTextBox.DataType.Dms_CurrencyYn
        Me.DmsTextBox19.Vmc = CType(0, Short)
        '
        'Label36
        '
        Me.Label36.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label36.ImageAlign = Nothing
        Me.Label36.Location = New System.Drawing.Point(360, 48)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(118, 13)
        Me.Label36.TabIndex = 8
        Me.Label36.Text = "Expected Purchase Date"
        Me.Label36.TextAlign = Nothing
        '
        'DmsTextBox13
        '
        Me.DmsTextBox13.Amc = 22
        Me.DmsTextBox13.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox13.Appearance.Options.UseFont = True
        Me.DmsTextBox13.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox13.DmsDataControl = Nothing
        Me.DmsTextBox13.IsModified = False
        Me.DmsTextBox13.IsSage = False
        Me.DmsTextBox13.Location = New System.Drawing.Point(496, 17)
        Me.DmsTextBox13.MultiLine = False
        Me.DmsTextBox13.MultiLineSeperator = "ü"
        Me.DmsTextBox13.Name = "DmsTextBox13"
        Me.DmsTextBox13.Password = False
        Me.DmsTextBox13.RecordName = "Enquiry"
        Me.DmsTextBox13.SelectionStart = 0
        Me.DmsTextBox13.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox13.Svmc = CType(0, Short)
        Me.DmsTextBox13.TabIndex = 32
        Me.DmsTextBox13.Type = DorleVo.DmsTextBox.DataType.Dms_Date
        Me.DmsTextBox13.Vmc = CType(0, Short)
        '
        'Label35
        '
        Me.Label35.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label35.ImageAlign = Nothing
        Me.Label35.Location = New System.Drawing.Point(366, 19)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(112, 13)
        Me.Label35.TabIndex = 6
        Me.Label35.Text = "Change Cycle (Months)"
        Me.Label35.TextAlign = Nothing
        '
        'DmsTextBox12
        '
        Me.DmsTextBox12.Amc = 16
        Me.DmsTextBox12.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox12.Appearance.Options.UseFont = True
        Me.DmsTextBox12.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox12.DmsDataControl = Nothing
        Me.DmsTextBox12.IsModified = False
        Me.DmsTextBox12.IsSage = False
        Me.DmsTextBox12.Location = New System.Drawing.Point(119, 77)
        Me.DmsTextBox12.MultiLine = False
        Me.DmsTextBox12.MultiLineSeperator = "ü"
        Me.DmsTextBox12.Name = "DmsTextBox12"
        Me.DmsTextBox12.Password = False
        Me.DmsTextBox12.RecordName = "Enquiry"
        Me.DmsTextBox12.SelectionStart = 0
        Me.DmsTextBox12.Size = New System.Drawing.Size(168, 24)
        Me.DmsTextBox12.Svmc = CType(0, Short)
        Me.DmsTextBox12.TabIndex = 31
        Me.DmsTextBox12.Type = DorleVo.DmsTextBox.DataType.Dms_CurrencyN
        Me.DmsTextBox12.Vmc = CType(0, Short)
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.Amc = 14
        Me.DmsTextBox11.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox11.Appearance.Options.UseFont = True
        Me.DmsTextBox11.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox11.DmsDataControl = Nothing
        Me.DmsTextBox11.IsModified = False
        Me.DmsTextBox11.IsSage = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(119, 47)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.RecordName = "Enquiry"
        Me.DmsTextBox11.SelectionStart = 0
        Me.DmsTextBox11.Size = New System.Drawing.Size(168, 24)
        Me.DmsTextBox11.Svmc = CType(0, Short)
        Me.DmsTextBox11.TabIndex = 30
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.Dms_CurrencyN
        Me.DmsTextBox11.Vmc = CType(2, Short)
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.Amc = 14
        Me.DmsTextBox9.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.Appearance.Options.UseFont = True
        Me.DmsTextBox9.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox9.DmsDataControl = Nothing
        Me.DmsTextBox9.IsModified = False
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(119, 16)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.RecordName = "Enquiry"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(168, 23)
        Me.DmsTextBox9.Svmc = CType(0, Short)
        Me.DmsTextBox9.TabIndex = 29
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.Dms_CurrencyN
        Me.DmsTextBox9.Vmc = CType(1, Short)
        '
        'Label20
        '
        Me.Label20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label20.ImageAlign = Nothing
        Me.Label20.Location = New System.Drawing.Point(14, 82)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(86, 13)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "Budget Per month"
        Me.Label20.TextAlign = Nothing
        '
        'Label19
        '
        Me.Label19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label19.ImageAlign = Nothing
        Me.Label19.Location = New System.Drawing.Point(54, 50)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(46, 13)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Max Price"
        Me.Label19.TextAlign = Nothing
        '
        'Label18
        '
        Me.Label18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label18.ImageAlign = Nothing
        Me.Label18.Location = New System.Drawing.Point(58, 17)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(42, 13)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Min Price"
        Me.Label18.TextAlign = Nothing
        '
        'tabPx
        '
        Me.tabPx.Controls.Add(Me.TabPartEx)
        Me.tabPx.Name = "tabPx"
        Me.tabPx.Size = New System.Drawing.Size(1330, 195)
        Me.tabPx.Text = "Part Exchange"
        '
        'TabPartEx
        '
        Me.TabPartEx.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabPartEx.Location = New System.Drawing.Point(11, 6)
        Me.TabPartEx.Name = "TabPartEx"
        Me.TabPartEx.SelectedTabPage = Me.TabPage2
        Me.TabPartEx.Size = New System.Drawing.Size(1309, 186)
        Me.TabPartEx.TabIndex = 52
        Me.TabPartEx.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPage2, Me.TabPage3, Me.TabPage4})
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DmsTextBox38)
        Me.TabPage2.Controls.Add(Me.LkpVehicleType2)
        Me.TabPage2.Controls.Add(Me.DmsButton3)
        Me.TabPage2.Controls.Add(Me.DmsTextBox18)
        Me.TabPage2.Controls.Add(Me.lblBoatName)
        Me.TabPage2.Controls.Add(Me.txtVatStatus2)
        Me.TabPage2.Controls.Add(Me.dmsTxtBoatName)
        Me.TabPage2.Controls.Add(Me.Label999)
        Me.TabPage2.Controls.Add(Me.DmsTextBox5)
        Me.TabPage2.Controls.Add(Me.DmsCheckBox1)
        Me.TabPage2.Controls.Add(Me.btnAppraisal)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.btnHpiLookup)
        Me.TabPage2.Controls.Add(Me.Label27)
        Me.TabPage2.Controls.Add(Me.dmsBtnMultiPxView)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.dmsBtnAddnlPxs)
        Me.TabPage2.Controls.Add(Me.DmsModel2)
        Me.TabPage2.Controls.Add(Me.Label25)
        Me.TabPage2.Controls.Add(Me.Label26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(1307, 161)
        Me.TabPage2.Text = "Main Details"
        '
        'DmsTextBox38
        '
        Me.DmsTextBox38.Amc = 65
        Me.DmsTextBox38.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox38.Appearance.Options.UseFont = True
        Me.DmsTextBox38.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox38.DmsDataControl = Nothing
        Me.DmsTextBox38.Enabled = False
        Me.DmsTextBox38.IsModified = False
        Me.DmsTextBox38.IsSage = False
        Me.DmsTextBox38.Location = New System.Drawing.Point(708, 74)
        Me.DmsTextBox38.MultiLine = False
        Me.DmsTextBox38.MultiLineSeperator = "ü"
        Me.DmsTextBox38.Name = "DmsTextBox38"
        Me.DmsTextBox38.Password = False
        Me.DmsTextBox38.RecordName = "Enquiry"
        Me.DmsTextBox38.SelectionStart = 0
        Me.DmsTextBox38.Size = New System.Drawing.Size(102, 24)
        Me.DmsTextBox38.Svmc = CType(0, Short)
        Me.DmsTextBox38.TabIndex = 131
        Me.DmsTextBox38.Type = DorleVo.DmsTextBox.DataType.Dms_String
        Me.DmsTextBox38.Vmc = CType(0, Short)
        '
        'LkpVehicleType2
        '
        Me.LkpVehicleType2.AllowCreate = False
        Me.LkpVehicleType2.Amc = 50
        Me.LkpVehicleType2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LkpVehicleType2.Appearance.Options.UseFont = True
        Me.LkpVehicleType2.DefaultValue = ""
        Me.LkpVehicleType2.Description = Nothing
        Me.LkpVehicleType2.DmsDataControl = Nothing
        Me.LkpVehicleType2.DmsRecordName = "Enquiry"
        Me.LkpVehicleType2.IsCompany = False
        Me.LkpVehicleType2.Location = New System.Drawing.Point(444, 44)
        Me.LkpVehicleType2.LookupAmc = "1"
        Me.LkpVehicleType2.LookupFileName = ""
        Me.LkpVehicleType2.LookupItemName = ""
        Me.LkpVehicleType2.Name = "LkpVehicleType2"
        Me.LkpVehicleType2.Size = New System.Drawing.Size(144, 24)
        Me.LkpVehicleType2.Svmc = CType(0, Short)
        Me.LkpVehicleType2.TabIndex = 130
        Me.LkpVehicleType2.Value = Nothing
        Me.LkpVehicleType2.Vmc = CType(0, Short)
        '
        'DmsButton3
        '
        Me.DmsButton3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton3.Appearance.Options.UseFont = True
        Me.DmsButton3.Appearance.Options.UseForeColor = True
        Me.DmsButton3.DefaultButton = False
        Me.DmsButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton3.Location = New System.Drawing.Point(102, 73)
        Me.DmsButton3.Name = "DmsButton3"
        Me.DmsButton3.Size = New System.Drawing.Size(112, 23)
        Me.DmsButton3.TabIndex = 129
        Me.DmsButton3.Text = "Customer's Vehicle(s)"
        Me.DmsButton3.UseVisualStyleBackColor = False
        '
        'DmsTextBox18
        '
        Me.DmsTextBox18.Amc = 63
        Me.DmsTextBox18.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox18.Appearance.Options.UseFont = True
        Me.DmsTextBox18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox18.DmsDataControl = Nothing
        Me.DmsTextBox18.IsModified = False
        Me.DmsTextBox18.IsSage = False
        Me.DmsTextBox18.Location = New System.Drawing.Point(102, 16)
        Me.DmsTextBox18.MultiLine = False
        Me.DmsTextBox18.MultiLineSeperator = "ü"
        Me.DmsTextBox18.Name = "DmsTextBox18"
        Me.DmsTextBox18.Password = False
        Me.DmsTextBox18.RecordName = "Enquiry"
        Me.DmsTextBox18.SelectionStart = 0
        Me.DmsTextBox18.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox18.Svmc = CType(0, Short)
        Me.DmsTextBox18.TabIndex = 36
        Me.DmsTextBox18.Type = DorleVo.DmsTextBox.DataType.Dms_Telephone
        Me.DmsTextBox18.Vmc = CType(0, Short)
        '
        'lblBoatName
        '
        Me.lblBoatName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblBoatName.ImageAlign = Nothing
        Me.lblBoatName.Location = New System.Drawing.Point(372, 77)
        Me.lblBoatName.Name = "lblBoatName"
        Me.lblBoatName.Size = New System.Drawing.Size(52, 13)
        Me.lblBoatName.TabIndex = 128
        Me.lblBoatName.Text = "Boat Name"
        Me.lblBoatName.TextAlign = "MiddleRight"
        Me.lblBoatName.Visible = False
        '
        'txtVatStatus2
        '
        Me.txtVatStatus2.AllowCreate = False
        Me.txtVatStatus2.Amc = 56
        Me.txtVatStatus2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVatStatus2.Appearance.Options.UseFont = True
        Me.txtVatStatus2.DefaultValue = "0"
        Me.txtVatStatus2.Description = New String() {"Margin", "Qualifying"}
        Me.txtVatStatus2.DmsDataControl = Nothing
        Me.txtVatStatus2.DmsRecordName = "Enquiry"
        Me.txtVatStatus2.IsCompany = False
        Me.txtVatStatus2.Location = New System.Drawing.Point(707, 43)
        Me.txtVatStatus2.LookupAmc = "0"
        Me.txtVatStatus2.LookupFileName = ""
        Me.txtVatStatus2.LookupItemName = Nothing
        Me.txtVatStatus2.Name = "txtVatStatus2"
        Me.txtVatStatus2.Size = New System.Drawing.Size(103, 24)
        Me.txtVatStatus2.Svmc = CType(1, Short)
        Me.txtVatStatus2.TabIndex = 40
        Me.txtVatStatus2.Value = New String() {"0", "1"}
        Me.txtVatStatus2.Vmc = CType(1, Short)
        '
        'dmsTxtBoatName
        '
        Me.dmsTxtBoatName.Amc = 100
        Me.dmsTxtBoatName.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTxtBoatName.Appearance.Options.UseFont = True
        Me.dmsTxtBoatName.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.dmsTxtBoatName.DmsDataControl = Nothing
        Me.dmsTxtBoatName.IsModified = False
        Me.dmsTxtBoatName.IsSage = False
        Me.dmsTxtBoatName.Location = New System.Drawing.Point(444, 74)
        Me.dmsTxtBoatName.MultiLine = False
        Me.dmsTxtBoatName.MultiLineSeperator = "ü"
        Me.dmsTxtBoatName.Name = "dmsTxtBoatName"
        Me.dmsTxtBoatName.Password = False
        Me.dmsTxtBoatName.RecordName = "Enquiry"
        Me.dmsTxtBoatName.SelectionStart = 0
        Me.dmsTxtBoatName.Size = New System.Drawing.Size(144, 24)
        Me.dmsTxtBoatName.Svmc = CType(0, Short)
        Me.dmsTxtBoatName.TabIndex = 127
        Me.dmsTxtBoatName.Type = DorleVo.DmsTextBox.DataType.Dms_String
        Me.dmsTxtBoatName.Visible = False
        Me.dmsTxtBoatName.Vmc = CType(0, Short)
        '
        'Label999
        '
        Me.Label999.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label999.ImageAlign = Nothing
        Me.Label999.Location = New System.Drawing.Point(638, 47)
        Me.Label999.Name = "Label999"
        Me.Label999.Size = New System.Drawing.Size(50, 13)
        Me.Label999.TabIndex = 111
        Me.Label999.Text = "Vat Status"
        Me.Label999.TextAlign = "MiddleRight"
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 52
        Me.DmsTextBox5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.Appearance.Options.UseFont = True
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(102, 44)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "Enquiry"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(112, 24)
        Me.DmsTextBox5.Svmc = CType(0, Short)
        Me.DmsTextBox5.TabIndex = 38
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Dms_CurrencyYn
        Me.DmsTextBox5.Vmc = CType(0, Short)
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = CType(0, Short)
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.DmsCheckBox1.DmsDataControl = Nothing
        Me.DmsCheckBox1.enabled = False
        Me.DmsCheckBox1.FlatStyle = "Flat"
        Me.DmsCheckBox1.Location = New System.Drawing.Point(629, 109)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.Properties.Appearance.Options.UseFont = True
        Me.DmsCheckBox1.Properties.Caption = "Reset Appraisal "
        Me.DmsCheckBox1.RecordName = Nothing
        Me.DmsCheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DmsCheckBox1.Size = New System.Drawing.Size(102, 20)
        Me.DmsCheckBox1.Svmc = CType(0, Short)
        Me.DmsCheckBox1.TabIndex = 44
        Me.DmsCheckBox1.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCheckBox1.TextImageRelation = Nothing
        Me.DmsCheckBox1.UseVisualStyleBackColor = False
        Me.DmsCheckBox1.Vmc = CType(0, Short)
        '
        'btnAppraisal
        '
        Me.btnAppraisal.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAppraisal.Appearance.Options.UseFont = True
        Me.btnAppraisal.Appearance.Options.UseForeColor = True
        Me.btnAppraisal.DefaultButton = False
        Me.btnAppraisal.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAppraisal.Location = New System.Drawing.Point(819, 74)
        Me.btnAppraisal.Name = "btnAppraisal"
        Me.btnAppraisal.Size = New System.Drawing.Size(96, 24)
        Me.btnAppraisal.TabIndex = 43
        Me.btnAppraisal.Text = "Full Appraisal"
        Me.btnAppraisal.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ImageAlign = Nothing
        Me.Label16.Location = New System.Drawing.Point(638, 79)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 13)
        Me.Label16.TabIndex = 126
        Me.Label16.Text = "Appraisal No"
        Me.Label16.TextAlign = "MiddleRight"
        '
        'btnHpiLookup
        '
        Me.btnHpiLookup.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHpiLookup.Appearance.Options.UseFont = True
        Me.btnHpiLookup.Appearance.Options.UseForeColor = True
        Me.btnHpiLookup.DefaultButton = False
        Me.btnHpiLookup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHpiLookup.Location = New System.Drawing.Point(222, 16)
        Me.btnHpiLookup.Name = "btnHpiLookup"
        Me.btnHpiLookup.Size = New System.Drawing.Size(80, 24)
        Me.btnHpiLookup.TabIndex = 37
        Me.btnHpiLookup.Text = "VRM Lookup"
        Me.btnHpiLookup.UseVisualStyleBackColor = False
        '
        'Label27
        '
        Me.Label27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label27.ImageAlign = Nothing
        Me.Label27.Location = New System.Drawing.Point(39, 48)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(45, 13)
        Me.Label27.TabIndex = 11
        Me.Label27.Text = "Reg Date"
        Me.Label27.TextAlign = "MiddleRight"
        '
        'dmsBtnMultiPxView
        '
        Me.dmsBtnMultiPxView.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnMultiPxView.Appearance.Options.UseFont = True
        Me.dmsBtnMultiPxView.Appearance.Options.UseForeColor = True
        Me.dmsBtnMultiPxView.DefaultButton = False
        Me.dmsBtnMultiPxView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnMultiPxView.Location = New System.Drawing.Point(921, 109)
        Me.dmsBtnMultiPxView.Name = "dmsBtnMultiPxView"
        Me.dmsBtnMultiPxView.Size = New System.Drawing.Size(32, 24)
        Me.dmsBtnMultiPxView.TabIndex = 42
        Me.dmsBtnMultiPxView.Text = "?"
        Me.dmsBtnMultiPxView.UseVisualStyleBackColor = False
        Me.dmsBtnMultiPxView.Visible = False
        '
        'Label31
        '
        Me.Label31.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label31.ImageAlign = Nothing
        Me.Label31.Location = New System.Drawing.Point(49, 17)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(35, 13)
        Me.Label31.TabIndex = 113
        Me.Label31.Text = "Reg No"
        Me.Label31.TextAlign = "MiddleRight"
        '
        'dmsBtnAddnlPxs
        '
        Me.dmsBtnAddnlPxs.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsBtnAddnlPxs.Appearance.Options.UseFont = True
        Me.dmsBtnAddnlPxs.Appearance.Options.UseForeColor = True
        Me.dmsBtnAddnlPxs.DefaultButton = False
        Me.dmsBtnAddnlPxs.Enabled = False
        Me.dmsBtnAddnlPxs.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnAddnlPxs.Location = New System.Drawing.Point(819, 108)
        Me.dmsBtnAddnlPxs.Name = "dmsBtnAddnlPxs"
        Me.dmsBtnAddnlPxs.Size = New System.Drawing.Size(96, 25)
        Me.dmsBtnAddnlPxs.TabIndex = 41
        Me.dmsBtnAddnlPxs.Text = "Additional PX"
        Me.dmsBtnAddnlPxs.UseVisualStyleBackColor = False
        '
        'DmsModel2
        '
        Me.DmsModel2.Amc = 51
        Me.DmsModel2.BackColor = System.Drawing.Color.Transparent
        Me.DmsModel2.Boat = False
        Me.DmsModel2.Caravan = False
        Me.DmsModel2.DmsDataControl = Nothing
        Me.DmsModel2.Location = New System.Drawing.Point(444, 17)
        Me.DmsModel2.MultiValued = True
        Me.DmsModel2.Name = "DmsModel2"
        Me.DmsModel2.PriceListOnly = False
        Me.DmsModel2.ReadOnly = True
        Me.DmsModel2.RecordName = "Enquiry"
        Me.DmsModel2.Size = New System.Drawing.Size(561, 24)
        Me.DmsModel2.Svmc = CType(0, Short)
        Me.DmsModel2.TabIndex = 39
        Me.DmsModel2.VehicleType = Nothing
        Me.DmsModel2.ViewOnly = True
        Me.DmsModel2.Vmc = CType(0, Short)
        '
        'Label25
        '
        Me.Label25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label25.ImageAlign = Nothing
        Me.Label25.Location = New System.Drawing.Point(364, 47)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(60, 13)
        Me.Label25.TabIndex = 7
        Me.Label25.Text = "Vehicle Type"
        Me.Label25.TextAlign = "MiddleRight"
        '
        'Label26
        '
        Me.Label26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label26.ImageAlign = Nothing
        Me.Label26.Location = New System.Drawing.Point(388, 22)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(36, 13)
        Me.Label26.TabIndex = 9
        Me.Label26.Text = "Vehicle "
        Me.Label26.TextAlign = "MiddleRight"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.Label28)
        Me.TabPage3.Controls.Add(Me.Label14)
        Me.TabPage3.Controls.Add(Me.txtSettlement)
        Me.TabPage3.Controls.Add(Me.lblInternal)
        Me.TabPage3.Controls.Add(Me.txtCustomerPrice)
        Me.TabPage3.Controls.Add(Me.lblMech)
        Me.TabPage3.Controls.Add(Me.Label34)
        Me.TabPage3.Controls.Add(Me.lblPaint)
        Me.TabPage3.Controls.Add(Me.txtSiv)
        Me.TabPage3.Controls.Add(Me.Label29)
        Me.TabPage3.Controls.Add(Me.Label33)
        Me.TabPage3.Controls.Add(Me.txtRefurbCost)
        Me.TabPage3.Controls.Add(Me.Label30)
        Me.TabPage3.Controls.Add(Me.Label32)
        Me.TabPage3.Controls.Add(Me.DmsTextBox16)
        Me.TabPage3.Controls.Add(Me.DmsTextBox17)
        Me.TabPage3.Controls.Add(Me.DmsTextBox15)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(1307, 161)
        Me.TabPage3.Text = "Quick Appraisal"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label42)
        Me.GroupBox3.Controls.Add(Me.lblTotRefurb)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox22)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox21)
        Me.GroupBox3.Controls.Add(Me.DmsTextBox20)
        Me.GroupBox3.Controls.Add(Me.Label38)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Controls.Add(Me.Label40)
        Me.GroupBox3.Location = New System.Drawing.Point(307, 10)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(216, 139)
        Me.GroupBox3.TabIndex = 123
        Me.GroupBox3.Text = "Recon Costs"
        '
        'Label42
        '
        Me.Label42.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Appearance.Options.UseFont = True
        Me.Label42.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label42.ImageAlign = Nothing
        Me.Label42.Location = New System.Drawing.Point(26, 113)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(29, 13)
        Me.Label42.TabIndex = 124
        Me.Label42.Text = "Total"
        Me.Label42.TextAlign = "MiddleLeft"
        '
        'lblTotRefurb
        '
        Me.lblTotRefurb.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotRefurb.Appearance.Options.UseFont = True
        Me.lblTotRefurb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTotRefurb.ImageAlign = Nothing
        Me.lblTotRefurb.Location = New System.Drawing.Point(109, 114)
        Me.lblTotRefurb.Name = "lblTotRefurb"
        Me.lblTotRefurb.Size = New System.Drawing.Size(26, 13)
        Me.lblTotRefurb.TabIndex = 123
        Me.lblTotRefurb.Text = "0.00"
        Me.lblTotRefurb.TextAlign = "MiddleRight"
        '
        'DmsTextBox22
        '
        Me.DmsTextBox22.Amc = 95
        Me.DmsTextBox22.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox22.Appearance.Options.UseFont = True
        Me.DmsTextBox22.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox22.DmsDataControl = Nothing
        Me.DmsTextBox22.IsModified = False
        Me.DmsTextBox22.IsSage = False
        Me.DmsTextBox22.Location = New System.Drawing.Point(68, 83)
        Me.DmsTextBox22.MultiLine = False
        Me.DmsTextBox22.MultiLineSeperator = "ü"
        Me.DmsTextBox22.Name = "DmsTextBox22"
        Me.DmsTextBox22.Password = False
        Me.DmsTextBox22.RecordName = "Enquiry"
        Me.DmsTextBox22.SelectionStart = 0
        Me.DmsTextBox22.Size = New System.Drawing.Size(120, 25)
        Me.DmsTextBox22.Svmc = CType(1, Short)
        Me.DmsTextBox22.TabIndex = 122
        Me.DmsTextBox22.Type = DorleVo.DmsTextBox.DataType.Dms_CurrencyN
        Me.DmsTextBox22.Vmc = CType(3, Short)
        '
        'DmsTextBox21
        '
        Me.DmsTextBox21.Amc = 95
        Me.DmsTextBox21.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox21.Appearance.Options.UseFont = True
        Me.DmsTextBox21.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox21.DmsDataControl = Nothing
        Me.DmsTextBox21.IsModified = False
        Me.DmsTextBox21.IsSage = False
        Me.DmsTextBox21.Location = New System.Drawing.Point(68, 55)
        Me.DmsTextBox21.MultiLine = False
        Me.DmsTextBox21.MultiLineSeperator = "ü"
        Me.DmsTextBox21.Name = "DmsTextBox21"
        Me.DmsTextBox21.Password = False
        Me.DmsTextBox21.RecordName = "Enquiry"
        Me.DmsTextBox21.SelectionStart = 0
        Me.DmsTextBox21.Size = New System.Drawing.Size(120, 27)
        Me.DmsTextBox21.Svmc = CType(1, Short)
        Me.DmsTextBox21.TabIndex = 121
        Me.DmsTextBox21.Type = DorleVo.DmsTextBox.DataType.Dms_CurrencyN
        Me.DmsTextBox21.Vmc = CType(2, Short)
        '
        'DmsTextBox20
        '
        Me.DmsTextBox20.Amc = 95
        Me.DmsTextBox20.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox20.Appearance.Options.UseFont = True
        Me.DmsTextBox20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox20.DmsDataControl = Nothing
        Me.DmsTextBox20.IsModified = False
        Me.DmsTextBox20.IsSage = False
        Me.DmsTextBox20.Location = New System.Drawing.Point(68, 27)
        Me.DmsTextBox20.MultiLine = False
        Me.DmsTextBox20.MultiLineSeperator = "ü"
        Me.DmsTextBox20.Name = "DmsTextBox20"
        Me.DmsTextBox20.Password = False
        Me.DmsTextBox20.RecordName = "Enquiry"
        Me.DmsTextBox20.SelectionStart = 0
        Me.DmsTextBox20.Size = New System.Drawing.Size(120, 27)
        Me.DmsTextBox20.Svmc = CType(1, Short)
    End Sub

End Class
