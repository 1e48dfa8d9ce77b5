<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ValuationCapControl
    Inherits ValuationControlBase

    'UserControl overrides dispose to clean up the component list.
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
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.CapIdDmsTb = New DorleVo.DmsTextBox()
        Me.Root = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.SimpleLabelItem1 = New DevExpress.XtraLayout.SimpleLabelItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl3.SuspendLayout()
        CType(Me.Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SimpleLabelItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.CapIdDmsTb)
        Me.LayoutControl3.Location = New System.Drawing.Point(1, 33)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(2195, -1, 650, 400)
        Me.LayoutControl3.Root = Me.Root
        Me.LayoutControl3.Size = New System.Drawing.Size(302, 32)
        Me.LayoutControl3.TabIndex = 3
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'CapIdDmsTb
        '
        Me.CapIdDmsTb.Amc = 222
        Me.CapIdDmsTb.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.CapIdDmsTb.CausesValidation = False
        Me.CapIdDmsTb.DmsDataControl = Nothing
        Me.CapIdDmsTb.IsModified = False
        Me.CapIdDmsTb.IsSage = False
        Me.CapIdDmsTb.Location = New System.Drawing.Point(124, 2)
        Me.CapIdDmsTb.MultiLine = False
        Me.CapIdDmsTb.MultiLineSeperator = "ü"
        Me.CapIdDmsTb.Name = "CapIdDmsTb"
        Me.CapIdDmsTb.Password = False
        Me.CapIdDmsTb.RecordName = "Vehicle"
        Me.CapIdDmsTb.SelectionStart = 0
        Me.CapIdDmsTb.Size = New System.Drawing.Size(176, 28)
        Me.CapIdDmsTb.Svmc = 0
        Me.CapIdDmsTb.TabIndex = 19
        Me.CapIdDmsTb.Type = DorleVo.DmsTextBox.DataType.Text
        Me.CapIdDmsTb.Vmc = 1
        '
        'Root
        '
        Me.Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.Root.GroupBordersVisible = False
        Me.Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.SimpleLabelItem1, Me.LayoutControlItem2})
        Me.Root.Name = "Root"
        Me.Root.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.Root.Size = New System.Drawing.Size(302, 32)
        Me.Root.TextVisible = False
        '
        'SimpleLabelItem1
        '
        Me.SimpleLabelItem1.AllowHotTrack = False
        Me.SimpleLabelItem1.Location = New System.Drawing.Point(0, 0)
        Me.SimpleLabelItem1.MaxSize = New System.Drawing.Size(122, 29)
        Me.SimpleLabelItem1.MinSize = New System.Drawing.Size(122, 29)
        Me.SimpleLabelItem1.Name = "SimpleLabelItem1"
        Me.SimpleLabelItem1.Size = New System.Drawing.Size(122, 30)
        Me.SimpleLabelItem1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.SimpleLabelItem1.Text = "CapId"
        Me.SimpleLabelItem1.TextSize = New System.Drawing.Size(29, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.CapIdDmsTb
        Me.LayoutControlItem2.Location = New System.Drawing.Point(122, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Padding = New DevExpress.XtraLayout.Utils.Padding(1, 1, 1, 1)
        Me.LayoutControlItem2.Size = New System.Drawing.Size(178, 30)
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextVisible = False
        '
        'ValuationCapControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LayoutControl3)
        Me.Name = "ValuationCapControl"
        Me.Size = New System.Drawing.Size(533, 222)
        Me.Controls.SetChildIndex(Me.LayoutControl3, 0)
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SimpleLabelItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents LayoutControl3 As DevExpress.XtraLayout.LayoutControl
    Protected WithEvents CapIdDmsTb As DorleVo.DmsTextBox
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents SimpleLabelItem1 As DevExpress.XtraLayout.SimpleLabelItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem

End Class
