Partial Class VehicleExtendedInformationControl
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'SimpleLabelItem60
        '
        CType(Me.SimpleLabelItem60, DevExpress.XtraLayout.EmptySpaceItem).AllowHotTrack = False
        CType(Me.SimpleLabelItem60, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 24)
        Me.SimpleLabelItem60.MaxSize = New System.Drawing.Size(116, 24)
        Me.SimpleLabelItem60.MinSize = New System.Drawing.Size(116, 24)
        CType(Me.SimpleLabelItem60, DevExpress.XtraLayout.BaseLayoutItem).Name = "SimpleLabelItem2"
        CType(Me.SimpleLabelItem60, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(116, 24)
        CType(Me.SimpleLabelItem60, DevExpress.XtraLayout.LayoutControlItem).SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        CType(Me.SimpleLabelItem60, DevExpress.XtraLayout.BaseLayoutItem).Text = "Urban MPG"
        CType(Me.SimpleLabelItem60, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(82, 13)
        '
        'LayoutControlItem60
        '
        Me.LayoutControlItem60.Control = Me.DmsTextBox59
        CType(Me.LayoutControlItem60, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(116, 24)
        Me.LayoutControlItem60.MinSize = New System.Drawing.Size(5, 5)
        CType(Me.LayoutControlItem60, DevExpress.XtraLayout.BaseLayoutItem).Name = "LayoutControlItem3"
        CType(Me.LayoutControlItem60, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(106, 24)
        Me.LayoutControlItem60.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        CType(Me.LayoutControlItem60, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(0, 0)
        CType(Me.LayoutControlItem60, DevExpress.XtraLayout.BaseLayoutItem).TextVisible = False
        '
        'SimpleLabelItem61
        '
        CType(Me.SimpleLabelItem61, DevExpress.XtraLayout.EmptySpaceItem).AllowHotTrack = False
        CType(Me.SimpleLabelItem61, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 48)
        Me.SimpleLabelItem61.MaxSize = New System.Drawing.Size(116, 24)
        Me.SimpleLabelItem61.MinSize = New System.Drawing.Size(116, 24)
        CType(Me.SimpleLabelItem61, DevExpress.XtraLayout.BaseLayoutItem).Name = "SimpleLabelItem61"
        CType(Me.SimpleLabelItem61, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(116, 28)
        CType(Me.SimpleLabelItem61, DevExpress.XtraLayout.LayoutControlItem).SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        CType(Me.SimpleLabelItem61, DevExpress.XtraLayout.BaseLayoutItem).Text = "Combined MPG"
        CType(Me.SimpleLabelItem61, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(82, 13)
        '
        'LayoutControlItem61
        '
        Me.LayoutControlItem61.Control = Me.DmsTextBox60
        CType(Me.LayoutControlItem61, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(116, 48)
        CType(Me.LayoutControlItem61, DevExpress.XtraLayout.BaseLayoutItem).Name = "LayoutControlItem61"
        CType(Me.LayoutControlItem61, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(106, 28)
        CType(Me.LayoutControlItem61, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(0, 0)
        CType(Me.LayoutControlItem61, DevExpress.XtraLayout.BaseLayoutItem).TextVisible = False
        '
        'GroupControl7
        '
        Me.GroupControl7.Controls.Add(Me.LayoutControl7)
        Me.GroupControl7.Location = New System.Drawing.Point(808, 510)
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.Size = New System.Drawing.Size(246, 94)
        Me.GroupControl7.TabIndex = 15
        Me.GroupControl7.Text = "Insurance Details"
        '
        'LayoutControl7
        '
        Me.LayoutControl7.Controls.Add(Me.DmsTextBox62)
        Me.LayoutControl7.Controls.Add(Me.DmsTextBox64)
        Me.LayoutControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl7.Location = New System.Drawing.Point(2, 23)
        Me.LayoutControl7.Name = "LayoutControl7"
        Me.LayoutControl7.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Nullable(Of System.Drawing.Rectangle)(New System.Drawing.Rectangle(2860, 573, 650, 400))
        Me.LayoutControl7.Root = Me.LayoutControlGroup6
        Me.LayoutControl7.Size = New System.Drawing.Size(242, 69)
        Me.LayoutControl7.TabIndex = 0
        Me.LayoutControl7.Text = "LayoutControl7"
        '
        'DmsTextBox62
        '
        Me.DmsTextBox62.Amc = 85
        Me.DmsTextBox62.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox62.DmsDataControl = Nothing
        Me.DmsTextBox62.Enabled = False
        Me.DmsTextBox62.IsModified = False
        Me.DmsTextBox62.IsSage = False
        Me.DmsTextBox62.Location = New System.Drawing.Point(128, 36)
        Me.DmsTextBox62.MultiLine = False
        Me.DmsTextBox62.MultiLineSeperator = "ü"
        Me.DmsTextBox62.Name = "DmsTextBox62"
        Me.DmsTextBox62.Password = False
        Me.DmsTextBox62.RecordName = "ExtendedInfo"
        Me.DmsTextBox62.SelectionStart = 0
        Me.DmsTextBox62.Size = New System.Drawing.Size(102, 21)
        Me.DmsTextBox62.Svmc = 0
        Me.DmsTextBox62.TabIndex = 6
        Me.DmsTextBox62.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox62.Vmc = 0
        '
        'DmsTextBox64
        '
        Me.DmsTextBox64.Amc = 84
        Me.DmsTextBox64.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox64.DmsDataControl = Nothing
        Me.DmsTextBox64.Enabled = False
        Me.DmsTextBox64.IsModified = False
        Me.DmsTextBox64.IsSage = False
        Me.DmsTextBox64.Location = New System.Drawing.Point(128, 12)
        Me.DmsTextBox64.MultiLine = False
        Me.DmsTextBox64.MultiLineSeperator = "ü"
        Me.DmsTextBox64.Name = "DmsTextBox64"
        Me.DmsTextBox64.Password = False
        Me.DmsTextBox64.RecordName = "ExtendedInfo"
        Me.DmsTextBox64.SelectionStart = 0
        Me.DmsTextBox64.Size = New System.Drawing.Size(102, 20)
        Me.DmsTextBox64.Svmc = 0
        Me.DmsTextBox64.TabIndex = 4
        Me.DmsTextBox64.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox64.Vmc = 0
        '
        'LayoutControlGroup6
        '
        Me.LayoutControlGroup6.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup6.GroupBordersVisible = False
        Me.LayoutControlGroup6.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem62, Me.SimpleLabelItem62, Me.SimpleLabelItem63, Me.LayoutControlItem63})
        CType(Me.LayoutControlGroup6, DevExpress.XtraLayout.BaseLayoutItem).Name = "Root"
        Me.LayoutControlGroup6.Size = New System.Drawing.Size(242, 69)
        CType(Me.LayoutControlGroup6, DevExpress.XtraLayout.BaseLayoutItem).TextVisible = False
        '
        'LayoutControlItem62
        '
        Me.LayoutControlItem62.Control = Me.DmsTextBox64
        CType(Me.LayoutControlItem62, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(116, 0)
        Me.LayoutControlItem62.MinSize = New System.Drawing.Size(5, 5)
        CType(Me.LayoutControlItem62, DevExpress.XtraLayout.BaseLayoutItem).Name = "LayoutControlItem1"
        CType(Me.LayoutControlItem62, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(106, 24)
        Me.LayoutControlItem62.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        CType(Me.LayoutControlItem62, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(0, 0)
        CType(Me.LayoutControlItem62, DevExpress.XtraLayout.BaseLayoutItem).TextVisible = False
        '
        'SimpleLabelItem62
        '
        CType(Me.SimpleLabelItem62, DevExpress.XtraLayout.EmptySpaceItem).AllowHotTrack = False
        CType(Me.SimpleLabelItem62, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 0)
        Me.SimpleLabelItem62.MaxSize = New System.Drawing.Size(116, 24)
        Me.SimpleLabelItem62.MinSize = New System.Drawing.Size(116, 24)
        CType(Me.SimpleLabelItem62, DevExpress.XtraLayout.BaseLayoutItem).Name = "SimpleLabelItem1"
        CType(Me.SimpleLabelItem62, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(116, 24)
        CType(Me.SimpleLabelItem62, DevExpress.XtraLayout.LayoutControlItem).SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        CType(Me.SimpleLabelItem62, DevExpress.XtraLayout.BaseLayoutItem).Text = "Group"
        CType(Me.SimpleLabelItem62, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(67, 13)
        '
        'SimpleLabelItem63
        '
        CType(Me.SimpleLabelItem63, DevExpress.XtraLayout.EmptySpaceItem).AllowHotTrack = False
        CType(Me.SimpleLabelItem63, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 24)
        Me.SimpleLabelItem63.MaxSize = New System.Drawing.Size(116, 24)
        Me.SimpleLabelItem63.MinSize = New System.Drawing.Size(116, 24)
        CType(Me.SimpleLabelItem63, DevExpress.XtraLayout.BaseLayoutItem).Name = "SimpleLabelItem2"
        CType(Me.SimpleLabelItem63, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(116, 25)
        CType(Me.SimpleLabelItem63, DevExpress.XtraLayout.LayoutControlItem).SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        CType(Me.SimpleLabelItem63, DevExpress.XtraLayout.BaseLayoutItem).Text = "Security Code"
        CType(Me.SimpleLabelItem63, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(67, 13)
        '
        'LayoutControlItem63
        '
        Me.LayoutControlItem63.Control = Me.DmsTextBox62
        CType(Me.LayoutControlItem63, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(116, 24)
        Me.LayoutControlItem63.MinSize = New System.Drawing.Size(5, 5)
        CType(Me.LayoutControlItem63, DevExpress.XtraLayout.BaseLayoutItem).Name = "LayoutControlItem3"
        CType(Me.LayoutControlItem63, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(106, 25)
        Me.LayoutControlItem63.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        CType(Me.LayoutControlItem63, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(0, 0)
        CType(Me.LayoutControlItem63, DevExpress.XtraLayout.BaseLayoutItem).TextVisible = False
        '
        'BtnBuildCapCodeFromCapId
        '
        Me.BtnBuildCapCodeFromCapId.Enabled = False
        Me.BtnBuildCapCodeFromCapId.Location = New System.Drawing.Point(12, 112)
        Me.BtnBuildCapCodeFromCapId.Name = "BtnBuildCapCodeFromCapId"
        Me.BtnBuildCapCodeFromCapId.Size = New System.Drawing.Size(218, 22)
        Me.BtnBuildCapCodeFromCapId.StyleController = Me.LayoutControl6
        Me.BtnBuildCapCodeFromCapId.TabIndex = 9
        Me.BtnBuildCapCodeFromCapId.Text = "Build CAP Code From Cap Id"
        '
        'LayoutControlItem70
        '
        Me.LayoutControlItem70.Control = Me.BtnBuildCapCodeFromCapId
        CType(Me.LayoutControlItem70, DevExpress.XtraLayout.BaseLayoutItem).Location = New System.Drawing.Point(0, 100)
        CType(Me.LayoutControlItem70, DevExpress.XtraLayout.BaseLayoutItem).Name = "LayoutControlItem70"
        CType(Me.LayoutControlItem70, DevExpress.XtraLayout.BaseLayoutItem).Size = New System.Drawing.Size(222, 30)
        CType(Me.LayoutControlItem70, DevExpress.XtraLayout.BaseLayoutItem).TextSize = New System.Drawing.Size(0, 0)
        CType(Me.LayoutControlItem70, DevExpress.XtraLayout.BaseLayoutItem).TextVisible = False
        '
        'VehicleExtendedInformationControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupControl7)
        Me.Controls.Add(Me.GroupControl10)
        Me.Controls.Add(Me.GroupControl9)
        Me.Controls.Add(Me.GroupControl8)
        Me.Controls.Add(Me.GroupControl6)
        Me.Controls.Add(Me.GroupControl5)
        Me.Controls.Add(Me.GroupControl4)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Name = "VehicleExtendedInformationControl"
        Me.Size = New System.Drawing.Size(1067, 622)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl4.ResumeLayout(False)
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem67, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        CType(Me.LayoutControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl5.ResumeLayout(False)
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem64, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem65, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem66, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl6.ResumeLayout(False)
        CType(Me.LayoutControl6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl6.ResumeLayout(False)
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem68, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem69, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl8.ResumeLayout(False)
        CType(Me.LayoutControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl8.ResumeLayout(False)
        CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        CType(Me.LayoutControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl9.ResumeLayout(False)
        CType(Me.LayoutControlGroup8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl10.ResumeLayout(False)
        CType(Me.LayoutControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl10.ResumeLayout(False)
        CType(Me.LayoutControlGroup9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem61, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        CType(Me.LayoutControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl7.ResumeLayout(False)
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem62, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem63, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem70, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
