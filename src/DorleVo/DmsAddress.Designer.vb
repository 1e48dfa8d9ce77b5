<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DmsAddress
    Inherits DevExpress.XtraEditors.XtraUserControl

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
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.btnMap = New DevExpress.XtraEditors.SimpleButton()
        Me.DmsTbPostCode = New DorleVo.DmsTextBox()
        Me.DmsTbAddress = New DorleVo.DmsTextBox()
        Me.DmsTbHouseNo = New DorleVo.DmsTextBox()
        Me.DmsCBNonUk = New DorleVo.DmsCheckBox()
        CType(Me.DmsCBNonUk.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(5, 3)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "House No/Name"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(5, 35)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(39, 13)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "Address"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(6, 117)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl3.TabIndex = 5
        Me.LabelControl3.Text = "PostCode"
        '
        'btnMap
        '
        Me.btnMap.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMap.Location = New System.Drawing.Point(231, 116)
        Me.btnMap.Name = "btnMap"
        Me.btnMap.Size = New System.Drawing.Size(91, 24)
        Me.btnMap.TabIndex = 12
        Me.btnMap.TabStop = False
        Me.btnMap.Text = "Map"
        '
        'DmsTbPostCode
        '
        Me.DmsTbPostCode.AIPrompt = ""
        Me.DmsTbPostCode.Amc = 1
        Me.DmsTbPostCode.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTbPostCode.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTbPostCode.Appearance.Options.UseFont = True
        Me.DmsTbPostCode.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTbPostCode.DmsDataControl = Nothing
        Me.DmsTbPostCode.IsModified = False
        Me.DmsTbPostCode.IsSage = False
        Me.DmsTbPostCode.Location = New System.Drawing.Point(112, 117)
        Me.DmsTbPostCode.MinimumSize = New System.Drawing.Size(113, 24)
        Me.DmsTbPostCode.MultiLine = True
        Me.DmsTbPostCode.MultiLineSeperator = "ü"
        Me.DmsTbPostCode.Name = "DmsTbPostCode"
        Me.DmsTbPostCode.Password = False
        Me.DmsTbPostCode.RecordName = "ADDRESS*"
        Me.DmsTbPostCode.SelectionStart = 0
        Me.DmsTbPostCode.Size = New System.Drawing.Size(113, 24)
        Me.DmsTbPostCode.Svmc = 0
        Me.DmsTbPostCode.TabIndex = 7
        Me.DmsTbPostCode.Type = DorleVo.DmsTextBox.DataType.Text_Uppercase
        Me.DmsTbPostCode.Vmc = 0
        Me.DmsTbPostCode.WordWrap = False
        '
        'DmsTbAddress
        '
        Me.DmsTbAddress.AIPrompt = ""
        Me.DmsTbAddress.Amc = 2
        Me.DmsTbAddress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTbAddress.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTbAddress.Appearance.Options.UseFont = True
        Me.DmsTbAddress.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTbAddress.DmsDataControl = Nothing
        Me.DmsTbAddress.IsModified = False
        Me.DmsTbAddress.IsSage = False
        Me.DmsTbAddress.Location = New System.Drawing.Point(112, 30)
        Me.DmsTbAddress.MinimumSize = New System.Drawing.Size(200, 79)
        Me.DmsTbAddress.MultiLine = True
        Me.DmsTbAddress.MultiLineSeperator = "ü"
        Me.DmsTbAddress.Name = "DmsTbAddress"
        Me.DmsTbAddress.Password = False
        Me.DmsTbAddress.RecordName = "ADDRESS*"
        Me.DmsTbAddress.SelectionStart = 0
        Me.DmsTbAddress.Size = New System.Drawing.Size(200, 79)
        Me.DmsTbAddress.Svmc = 0
        Me.DmsTbAddress.TabIndex = 8
        Me.DmsTbAddress.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTbAddress.Vmc = 0
        Me.DmsTbAddress.WordWrap = False
        '
        'DmsTbHouseNo
        '
        Me.DmsTbHouseNo.AIPrompt = ""
        Me.DmsTbHouseNo.Amc = 3
        Me.DmsTbHouseNo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTbHouseNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTbHouseNo.Appearance.Options.UseFont = True
        Me.DmsTbHouseNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTbHouseNo.DmsDataControl = Nothing
        Me.DmsTbHouseNo.IsModified = False
        Me.DmsTbHouseNo.IsSage = False
        Me.DmsTbHouseNo.Location = New System.Drawing.Point(112, 2)
        Me.DmsTbHouseNo.MinimumSize = New System.Drawing.Size(200, 24)
        Me.DmsTbHouseNo.MultiLine = True
        Me.DmsTbHouseNo.MultiLineSeperator = "ü"
        Me.DmsTbHouseNo.Name = "DmsTbHouseNo"
        Me.DmsTbHouseNo.Password = False
        Me.DmsTbHouseNo.RecordName = "Address"
        Me.DmsTbHouseNo.SelectionStart = 0
        Me.DmsTbHouseNo.Size = New System.Drawing.Size(200, 24)
        Me.DmsTbHouseNo.Svmc = 0
        Me.DmsTbHouseNo.TabIndex = 9
        Me.DmsTbHouseNo.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTbHouseNo.Vmc = 0
        Me.DmsTbHouseNo.WordWrap = False
        '
        'DmsCBNonUk
        '
        Me.DmsCBNonUk.Amc = 5
        Me.DmsCBNonUk.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCBNonUk.DmsDataControl = Nothing
        Me.DmsCBNonUk.enabled = True
        Me.DmsCBNonUk.FlatStyle = "Flat"
        Me.DmsCBNonUk.Location = New System.Drawing.Point(3, 70)
        Me.DmsCBNonUk.Name = "DmsCBNonUk"
        Me.DmsCBNonUk.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCBNonUk.Properties.Appearance.Options.UseFont = True
        Me.DmsCBNonUk.Properties.Caption = "Non-UK"
        Me.DmsCBNonUk.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCBNonUk.RecordName = "ADDRESS*"
        Me.DmsCBNonUk.Size = New System.Drawing.Size(64, 20)
        Me.DmsCBNonUk.Svmc = 0
        Me.DmsCBNonUk.TabIndex = 26
        Me.DmsCBNonUk.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.DmsCBNonUk.TextImageRelation = Nothing
        Me.DmsCBNonUk.UseVisualStyleBackColor = False
        Me.DmsCBNonUk.Vmc = 1
        '
        'DmsAddress
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.DmsCBNonUk)
        Me.Controls.Add(Me.btnMap)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.DmsTbPostCode)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.DmsTbAddress)
        Me.Controls.Add(Me.DmsTbHouseNo)
        Me.Controls.Add(Me.LabelControl1)
        Me.Name = "DmsAddress"
        Me.Size = New System.Drawing.Size(322, 144)
        CType(Me.DmsCBNonUk.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTbHouseNo As DmsTextBox
    Friend WithEvents DmsTbAddress As DmsTextBox
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTbPostCode As DmsTextBox
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMap As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DmsCBNonUk As DmsCheckBox

End Class
