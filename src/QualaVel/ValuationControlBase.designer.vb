<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ValuationControlBase
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        belowDmsTb = New DorleVo.DmsTextBox()
        AverageDmsTextBox = New DorleVo.DmsTextBox()
        RetailDmsTextBox = New DorleVo.DmsTextBox()
        CleanDmsTextBox = New DorleVo.DmsTextBox()
        Root = New DevExpress.XtraLayout.LayoutControlGroup()
        LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        retailLabelControl = New DevExpress.XtraLayout.SimpleLabelItem()
        LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        averageLabelControl = New DevExpress.XtraLayout.SimpleLabelItem()
        cleanLabelControl = New DevExpress.XtraLayout.SimpleLabelItem()
        LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        SimpleLabelItem1 = New DevExpress.XtraLayout.SimpleLabelItem()
        LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        btnGetValuation = New DevExpress.XtraEditors.SimpleButton()
        LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        DateLastDmsTextBox = New DorleVo.DmsTextBox()
        LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        SimpleLabelItem5 = New DevExpress.XtraLayout.SimpleLabelItem()
        LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(PanelControl1, ComponentModel.ISupportInitialize).BeginInit()
        PanelControl1.SuspendLayout()
        CType(LayoutControl1, ComponentModel.ISupportInitialize).BeginInit()
        LayoutControl1.SuspendLayout()
        CType(Root, ComponentModel.ISupportInitialize).BeginInit()
        CType(LayoutControlGroup1, ComponentModel.ISupportInitialize).BeginInit()
        CType(retailLabelControl, ComponentModel.ISupportInitialize).BeginInit()
        CType(LayoutControlItem1, ComponentModel.ISupportInitialize).BeginInit()
        CType(averageLabelControl, ComponentModel.ISupportInitialize).BeginInit()
        CType(cleanLabelControl, ComponentModel.ISupportInitialize).BeginInit()
        CType(LayoutControlItem4, ComponentModel.ISupportInitialize).BeginInit()
        CType(EmptySpaceItem1, ComponentModel.ISupportInitialize).BeginInit()
        CType(EmptySpaceItem2, ComponentModel.ISupportInitialize).BeginInit()
        CType(EmptySpaceItem4, ComponentModel.ISupportInitialize).BeginInit()
        CType(LayoutControlItem3, ComponentModel.ISupportInitialize).BeginInit()
        CType(SimpleLabelItem1, ComponentModel.ISupportInitialize).BeginInit()
        CType(LayoutControlItem2, ComponentModel.ISupportInitialize).BeginInit()
        CType(EmptySpaceItem3, ComponentModel.ISupportInitialize).BeginInit()
        CType(LayoutControl2, ComponentModel.ISupportInitialize).BeginInit()
        LayoutControl2.SuspendLayout()
        CType(LayoutControlGroup2, ComponentModel.ISupportInitialize).BeginInit()
        CType(SimpleLabelItem5, ComponentModel.ISupportInitialize).BeginInit()
        CType(LayoutControlItem5, ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' PanelControl1
        ' 
        PanelControl1.Controls.Add(LayoutControl1)
        PanelControl1.Dock = DockStyle.Right
        PanelControl1.Location = New Point(304, 0)
        PanelControl1.Name = "PanelControl1"
        PanelControl1.Size = New Size(229, 222)
        PanelControl1.TabIndex = 0
        ' 
        ' LayoutControl1
        ' 
        LayoutControl1.Controls.Add(belowDmsTb)
        LayoutControl1.Controls.Add(AverageDmsTextBox)
        LayoutControl1.Controls.Add(RetailDmsTextBox)
        LayoutControl1.Controls.Add(CleanDmsTextBox)
        LayoutControl1.Dock = DockStyle.Fill
        LayoutControl1.Location = New Point(2, 2)
        LayoutControl1.Name = "LayoutControl1"
        LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New Rectangle(2240, 635, 650, 360)
        LayoutControl1.Root = Root
        LayoutControl1.Size = New Size(225, 218)
        LayoutControl1.TabIndex = 0
        LayoutControl1.Text = "LayoutControl1"
        ' 
        ' belowDmsTb
        ' 
        belowDmsTb.Amc = 2
        belowDmsTb.AutoSizeMode = AutoSizeMode.GrowAndShrink
        belowDmsTb.DmsDataControl = Nothing
        belowDmsTb.Enabled = False
        belowDmsTb.IsModified = False
        belowDmsTb.IsSage = False
        belowDmsTb.Location = New Point(74, 73)
        belowDmsTb.MultiLine = False
        belowDmsTb.MultiLineSeperator = "ü"
        belowDmsTb.Name = "belowDmsTb"
        belowDmsTb.Password = False
        belowDmsTb.RecordName = Nothing
        belowDmsTb.SelectionStart = 0
        belowDmsTb.Size = New Size(136, 25)
        belowDmsTb.Svmc = 0
        belowDmsTb.TabIndex = 18
        belowDmsTb.Type = DorleVo.DmsTextBox.DataType.Currency
        belowDmsTb.Vmc = 0
        ' 
        ' AverageDmsTextBox
        ' 
        AverageDmsTextBox.Amc = 2
        AverageDmsTextBox.AutoSizeMode = AutoSizeMode.GrowAndShrink
        AverageDmsTextBox.DmsDataControl = Nothing
        AverageDmsTextBox.Enabled = False
        AverageDmsTextBox.IsModified = False
        AverageDmsTextBox.IsSage = False
        AverageDmsTextBox.Location = New Point(74, 113)
        AverageDmsTextBox.MultiLine = False
        AverageDmsTextBox.MultiLineSeperator = "ü"
        AverageDmsTextBox.Name = "AverageDmsTextBox"
        AverageDmsTextBox.Password = False
        AverageDmsTextBox.RecordName = Nothing
        AverageDmsTextBox.SelectionStart = 0
        AverageDmsTextBox.Size = New Size(136, 24)
        AverageDmsTextBox.Svmc = 0
        AverageDmsTextBox.TabIndex = 17
        AverageDmsTextBox.Type = DorleVo.DmsTextBox.DataType.Currency
        AverageDmsTextBox.Vmc = 0
        ' 
        ' RetailDmsTextBox
        ' 
        RetailDmsTextBox.Amc = 5
        RetailDmsTextBox.AutoSizeMode = AutoSizeMode.GrowAndShrink
        RetailDmsTextBox.DmsDataControl = Nothing
        RetailDmsTextBox.Enabled = False
        RetailDmsTextBox.IsModified = False
        RetailDmsTextBox.IsSage = False
        RetailDmsTextBox.Location = New Point(74, 33)
        RetailDmsTextBox.MultiLine = False
        RetailDmsTextBox.MultiLineSeperator = "ü"
        RetailDmsTextBox.Name = "RetailDmsTextBox"
        RetailDmsTextBox.Password = False
        RetailDmsTextBox.RecordName = Nothing
        RetailDmsTextBox.SelectionStart = 0
        RetailDmsTextBox.Size = New Size(136, 25)
        RetailDmsTextBox.Svmc = 0
        RetailDmsTextBox.TabIndex = 16
        RetailDmsTextBox.Type = DorleVo.DmsTextBox.DataType.Currency
        RetailDmsTextBox.Vmc = 0
        ' 
        ' CleanDmsTextBox
        ' 
        CleanDmsTextBox.Amc = 2
        CleanDmsTextBox.AutoSizeMode = AutoSizeMode.GrowAndShrink
        CleanDmsTextBox.DmsDataControl = Nothing
        CleanDmsTextBox.Enabled = False
        CleanDmsTextBox.IsModified = False
        CleanDmsTextBox.IsSage = False
        CleanDmsTextBox.Location = New Point(74, 152)
        CleanDmsTextBox.MultiLine = False
        CleanDmsTextBox.MultiLineSeperator = "ü"
        CleanDmsTextBox.Name = "CleanDmsTextBox"
        CleanDmsTextBox.Password = False
        CleanDmsTextBox.RecordName = Nothing
        CleanDmsTextBox.SelectionStart = 0
        CleanDmsTextBox.Size = New Size(136, 24)
        CleanDmsTextBox.Svmc = 0
        CleanDmsTextBox.TabIndex = 13
        CleanDmsTextBox.Type = DorleVo.DmsTextBox.DataType.Currency
        CleanDmsTextBox.Vmc = 0
        ' 
        ' Root
        ' 
        Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Root.GroupBordersVisible = False
        Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {LayoutControlGroup1})
        Root.Name = "Root"
        Root.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Root.Size = New Size(225, 218)
        Root.TextVisible = False
        ' 
        ' LayoutControlGroup1
        ' 
        LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {retailLabelControl, LayoutControlItem1, averageLabelControl, cleanLabelControl, LayoutControlItem4, EmptySpaceItem1, EmptySpaceItem2, EmptySpaceItem4, LayoutControlItem3, SimpleLabelItem1, LayoutControlItem2, EmptySpaceItem3})
        LayoutControlGroup1.Location = New Point(0, 0)
        LayoutControlGroup1.Name = "LayoutControlGroup1"
        LayoutControlGroup1.Size = New Size(223, 216)
        LayoutControlGroup1.Text = "Values"
        ' 
        ' retailLabelControl
        ' 
        retailLabelControl.AllowHotTrack = False
        retailLabelControl.Location = New Point(0, 0)
        retailLabelControl.MaxSize = New Size(59, 29)
        retailLabelControl.MinSize = New Size(59, 29)
        retailLabelControl.Name = "retailLabelControl"
        retailLabelControl.Size = New Size(59, 29)
        retailLabelControl.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        retailLabelControl.Text = "Retail"
        retailLabelControl.TextSize = New Size(41, 13)
        ' 
        ' LayoutControlItem1
        ' 
        LayoutControlItem1.Control = RetailDmsTextBox
        LayoutControlItem1.Location = New Point(59, 0)
        LayoutControlItem1.MaxSize = New Size(140, 29)
        LayoutControlItem1.MinSize = New Size(140, 29)
        LayoutControlItem1.Name = "LayoutControlItem1"
        LayoutControlItem1.Size = New Size(140, 29)
        LayoutControlItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        LayoutControlItem1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        LayoutControlItem1.TextSize = New Size(0, 0)
        LayoutControlItem1.TextToControlDistance = 0
        LayoutControlItem1.TextVisible = False
        ' 
        ' averageLabelControl
        ' 
        averageLabelControl.AllowHotTrack = False
        averageLabelControl.Location = New Point(0, 80)
        averageLabelControl.MaxSize = New Size(59, 28)
        averageLabelControl.MinSize = New Size(59, 28)
        averageLabelControl.Name = "averageLabelControl"
        averageLabelControl.Size = New Size(59, 28)
        averageLabelControl.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        averageLabelControl.Text = "Average"
        averageLabelControl.TextSize = New Size(41, 13)
        ' 
        ' cleanLabelControl
        ' 
        cleanLabelControl.AllowHotTrack = False
        cleanLabelControl.Location = New Point(0, 119)
        cleanLabelControl.MaxSize = New Size(59, 28)
        cleanLabelControl.MinSize = New Size(59, 28)
        cleanLabelControl.Name = "cleanLabelControl"
        cleanLabelControl.Size = New Size(59, 28)
        cleanLabelControl.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        cleanLabelControl.Text = "Clean"
        cleanLabelControl.TextSize = New Size(41, 13)
        ' 
        ' LayoutControlItem4
        ' 
        LayoutControlItem4.Control = CleanDmsTextBox
        LayoutControlItem4.Location = New Point(59, 119)
        LayoutControlItem4.MaxSize = New Size(140, 28)
        LayoutControlItem4.MinSize = New Size(140, 28)
        LayoutControlItem4.Name = "LayoutControlItem4"
        LayoutControlItem4.Size = New Size(140, 28)
        LayoutControlItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        LayoutControlItem4.TextSize = New Size(0, 0)
        LayoutControlItem4.TextVisible = False
        ' 
        ' EmptySpaceItem1
        ' 
        EmptySpaceItem1.AllowHotTrack = False
        EmptySpaceItem1.Location = New Point(0, 147)
        EmptySpaceItem1.MaxSize = New Size(199, 63)
        EmptySpaceItem1.MinSize = New Size(1, 1)
        EmptySpaceItem1.Name = "EmptySpaceItem1"
        EmptySpaceItem1.Size = New Size(199, 27)
        EmptySpaceItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        EmptySpaceItem1.TextSize = New Size(0, 0)
        ' 
        ' EmptySpaceItem2
        ' 
        EmptySpaceItem2.AllowHotTrack = False
        EmptySpaceItem2.Location = New Point(0, 29)
        EmptySpaceItem2.MaxSize = New Size(199, 11)
        EmptySpaceItem2.MinSize = New Size(199, 11)
        EmptySpaceItem2.Name = "EmptySpaceItem2"
        EmptySpaceItem2.Size = New Size(199, 11)
        EmptySpaceItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        EmptySpaceItem2.TextSize = New Size(0, 0)
        ' 
        ' EmptySpaceItem4
        ' 
        EmptySpaceItem4.AllowHotTrack = False
        EmptySpaceItem4.Location = New Point(0, 108)
        EmptySpaceItem4.MaxSize = New Size(199, 11)
        EmptySpaceItem4.MinSize = New Size(199, 11)
        EmptySpaceItem4.Name = "EmptySpaceItem4"
        EmptySpaceItem4.Size = New Size(199, 11)
        EmptySpaceItem4.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        EmptySpaceItem4.TextSize = New Size(0, 0)
        ' 
        ' LayoutControlItem3
        ' 
        LayoutControlItem3.Control = AverageDmsTextBox
        LayoutControlItem3.Location = New Point(59, 80)
        LayoutControlItem3.MaxSize = New Size(140, 28)
        LayoutControlItem3.MinSize = New Size(140, 28)
        LayoutControlItem3.Name = "LayoutControlItem3"
        LayoutControlItem3.Size = New Size(140, 28)
        LayoutControlItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        LayoutControlItem3.TextSize = New Size(0, 0)
        LayoutControlItem3.TextVisible = False
        ' 
        ' SimpleLabelItem1
        ' 
        SimpleLabelItem1.AllowHotTrack = False
        SimpleLabelItem1.Location = New Point(0, 40)
        SimpleLabelItem1.MaxSize = New Size(59, 29)
        SimpleLabelItem1.MinSize = New Size(59, 29)
        SimpleLabelItem1.Name = "SimpleLabelItem1"
        SimpleLabelItem1.Size = New Size(59, 29)
        SimpleLabelItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        SimpleLabelItem1.Text = "Below"
        SimpleLabelItem1.TextSize = New Size(41, 13)
        ' 
        ' LayoutControlItem2
        ' 
        LayoutControlItem2.Control = belowDmsTb
        LayoutControlItem2.Location = New Point(59, 40)
        LayoutControlItem2.MaxSize = New Size(140, 29)
        LayoutControlItem2.MinSize = New Size(140, 29)
        LayoutControlItem2.Name = "LayoutControlItem2"
        LayoutControlItem2.Size = New Size(140, 29)
        LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        LayoutControlItem2.TextSize = New Size(0, 0)
        LayoutControlItem2.TextVisible = False
        ' 
        ' EmptySpaceItem3
        ' 
        EmptySpaceItem3.AllowHotTrack = False
        EmptySpaceItem3.Location = New Point(0, 69)
        EmptySpaceItem3.MaxSize = New Size(199, 11)
        EmptySpaceItem3.MinSize = New Size(199, 11)
        EmptySpaceItem3.Name = "EmptySpaceItem3"
        EmptySpaceItem3.Size = New Size(199, 11)
        EmptySpaceItem3.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        EmptySpaceItem3.TextSize = New Size(0, 0)
        ' 
        ' btnGetValuation
        ' 
        btnGetValuation.Location = New Point(0, 194)
        btnGetValuation.Name = "btnGetValuation"
        btnGetValuation.Size = New Size(91, 22)
        btnGetValuation.TabIndex = 1
        btnGetValuation.Text = "Get Valuation"
        ' 
        ' LayoutControl2
        ' 
        LayoutControl2.Controls.Add(DateLastDmsTextBox)
        LayoutControl2.Location = New Point(0, 0)
        LayoutControl2.Name = "LayoutControl2"
        LayoutControl2.Root = LayoutControlGroup2
        LayoutControl2.Size = New Size(303, 30)
        LayoutControl2.TabIndex = 0
        LayoutControl2.Text = "LayoutControl2"
        ' 
        ' DateLastDmsTextBox
        ' 
        DateLastDmsTextBox.Amc = 6
        DateLastDmsTextBox.AutoSizeMode = AutoSizeMode.GrowAndShrink
        DateLastDmsTextBox.DmsDataControl = Nothing
        DateLastDmsTextBox.Enabled = False
        DateLastDmsTextBox.IsModified = False
        DateLastDmsTextBox.IsSage = False
        DateLastDmsTextBox.Location = New Point(125, 3)
        DateLastDmsTextBox.MultiLine = False
        DateLastDmsTextBox.MultiLineSeperator = "ü"
        DateLastDmsTextBox.Name = "DateLastDmsTextBox"
        DateLastDmsTextBox.Password = False
        DateLastDmsTextBox.RecordName = Nothing
        DateLastDmsTextBox.SelectionStart = 0
        DateLastDmsTextBox.Size = New Size(175, 24)
        DateLastDmsTextBox.Svmc = 0
        DateLastDmsTextBox.TabIndex = 16
        DateLastDmsTextBox.Type = DorleVo.DmsTextBox.DataType.Date
        DateLastDmsTextBox.Vmc = 0
        ' 
        ' LayoutControlGroup2
        ' 
        LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        LayoutControlGroup2.GroupBordersVisible = False
        LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {SimpleLabelItem5, LayoutControlItem5})
        LayoutControlGroup2.Name = "LayoutControlGroup2"
        LayoutControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        LayoutControlGroup2.Size = New Size(303, 30)
        LayoutControlGroup2.TextVisible = False
        ' 
        ' SimpleLabelItem5
        ' 
        SimpleLabelItem5.AllowHotTrack = False
        SimpleLabelItem5.Location = New Point(0, 0)
        SimpleLabelItem5.MaxSize = New Size(122, 28)
        SimpleLabelItem5.MinSize = New Size(122, 28)
        SimpleLabelItem5.Name = "SimpleLabelItem5"
        SimpleLabelItem5.Size = New Size(122, 28)
        SimpleLabelItem5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        SimpleLabelItem5.Text = "Last checked"
        SimpleLabelItem5.TextSize = New Size(62, 13)
        ' 
        ' LayoutControlItem5
        ' 
        LayoutControlItem5.Control = DateLastDmsTextBox
        LayoutControlItem5.Location = New Point(122, 0)
        LayoutControlItem5.Name = "LayoutControlItem5"
        LayoutControlItem5.Size = New Size(179, 28)
        LayoutControlItem5.TextSize = New Size(0, 0)
        LayoutControlItem5.TextVisible = False
        ' 
        ' ValuationControlBase
        ' 
        AutoScaleDimensions = New SizeF(6F, 13F)
        AutoScaleMode = AutoScaleMode.Font
        Controls.Add(LayoutControl2)
        Controls.Add(PanelControl1)
        Controls.Add(btnGetValuation)
        Name = "ValuationControlBase"
        Size = New Size(533, 222)
        CType(PanelControl1, ComponentModel.ISupportInitialize).EndInit()
        PanelControl1.ResumeLayout(False)
        CType(LayoutControl1, ComponentModel.ISupportInitialize).EndInit()
        LayoutControl1.ResumeLayout(False)
        CType(Root, ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlGroup1, ComponentModel.ISupportInitialize).EndInit()
        CType(retailLabelControl, ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlItem1, ComponentModel.ISupportInitialize).EndInit()
        CType(averageLabelControl, ComponentModel.ISupportInitialize).EndInit()
        CType(cleanLabelControl, ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlItem4, ComponentModel.ISupportInitialize).EndInit()
        CType(EmptySpaceItem1, ComponentModel.ISupportInitialize).EndInit()
        CType(EmptySpaceItem2, ComponentModel.ISupportInitialize).EndInit()
        CType(EmptySpaceItem4, ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlItem3, ComponentModel.ISupportInitialize).EndInit()
        CType(SimpleLabelItem1, ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlItem2, ComponentModel.ISupportInitialize).EndInit()
        CType(EmptySpaceItem3, ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControl2, ComponentModel.ISupportInitialize).EndInit()
        LayoutControl2.ResumeLayout(False)
        CType(LayoutControlGroup2, ComponentModel.ISupportInitialize).EndInit()
        CType(SimpleLabelItem5, ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlItem5, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub

    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents RetailDmsTextBox As DorleVo.DmsTextBox
    Friend WithEvents CleanDmsTextBox As DorleVo.DmsTextBox
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents retailLabelControl As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents averageLabelControl As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents cleanLabelControl As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents btnGetValuation As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControl2 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents SimpleLabelItem5 As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents DateLastDmsTextBox As DorleVo.DmsTextBox
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents AverageDmsTextBox As DorleVo.DmsTextBox
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents belowDmsTb As DorleVo.DmsTextBox
    Friend WithEvents SimpleLabelItem1 As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem

End Class
