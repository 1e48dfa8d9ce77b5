<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEnquiryFinanceAddAddressHistory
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
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmEnquiryFinanceAddAddressHistory))
        Me.DmsTextBox17 = New DorleVo.DmsTextBox()
        Me.DmsTextBox16 = New DorleVo.DmsTextBox()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl27 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox18 = New DorleVo.DmsTextBox()
        Me.LabelControl25 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox24 = New DorleVo.DmsTextBox()
        Me.DmsTextBox19 = New DorleVo.DmsTextBox()
        Me.LabelControl23 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox23 = New DorleVo.DmsTextBox()
        Me.DmsTextBox20 = New DorleVo.DmsTextBox()
        Me.LabelControl22 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox22 = New DorleVo.DmsTextBox()
        Me.DmsTextBox21 = New DorleVo.DmsTextBox()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.btnAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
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
        'DmsTextBox17
        '
        Me.DmsTextBox17.Amc = 21
        Me.DmsTextBox17.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox17.DmsDataControl = Nothing
        Me.DmsTextBox17.IsModified = False
        Me.DmsTextBox17.IsSage = False
        Me.DmsTextBox17.Location = New System.Drawing.Point(462, 110)
        Me.DmsTextBox17.MultiLine = False
        Me.DmsTextBox17.MultiLineSeperator = "ü"
        Me.DmsTextBox17.Name = "DmsTextBox17"
        Me.DmsTextBox17.Password = False
        Me.DmsTextBox17.RecordName = "propRec"
        Me.DmsTextBox17.SelectionStart = 0
        Me.DmsTextBox17.Size = New System.Drawing.Size(161, 26)
        Me.DmsTextBox17.Svmc = 9
        Me.DmsTextBox17.TabIndex = 77
        Me.DmsTextBox17.Type = DorleVo.DmsTextBox.DataType.CharacterData
        Me.DmsTextBox17.Vmc = 1
        '
        'DmsTextBox16
        '
        Me.DmsTextBox16.Amc = 21
        Me.DmsTextBox16.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox16.DmsDataControl = Nothing
        Me.DmsTextBox16.IsModified = False
        Me.DmsTextBox16.IsSage = False
        Me.DmsTextBox16.Location = New System.Drawing.Point(121, 13)
        Me.DmsTextBox16.MultiLine = False
        Me.DmsTextBox16.MultiLineSeperator = "ü"
        Me.DmsTextBox16.Name = "DmsTextBox16"
        Me.DmsTextBox16.Password = False
        Me.DmsTextBox16.RecordName = "propRec"
        Me.DmsTextBox16.SelectionStart = 0
        Me.DmsTextBox16.Size = New System.Drawing.Size(161, 26)
        Me.DmsTextBox16.Svmc = 1
        Me.DmsTextBox16.TabIndex = 69
        Me.DmsTextBox16.Type = DorleVo.DmsTextBox.DataType.CharacterData
        Me.DmsTextBox16.Vmc = 1
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(355, 115)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl17.TabIndex = 86
        Me.LabelControl17.Text = "Months"
        '
        'LabelControl27
        '
        Me.LabelControl27.Location = New System.Drawing.Point(14, 18)
        Me.LabelControl27.Name = "LabelControl27"
        Me.LabelControl27.Size = New System.Drawing.Size(57, 13)
        Me.LabelControl27.TabIndex = 78
        Me.LabelControl27.Text = "Sub Building"
        '
        'DmsTextBox18
        '
        Me.DmsTextBox18.Amc = 21
        Me.DmsTextBox18.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox18.DmsDataControl = Nothing
        Me.DmsTextBox18.IsModified = False
        Me.DmsTextBox18.IsSage = False
        Me.DmsTextBox18.Location = New System.Drawing.Point(461, 13)
        Me.DmsTextBox18.MultiLine = False
        Me.DmsTextBox18.MultiLineSeperator = "ü"
        Me.DmsTextBox18.Name = "DmsTextBox18"
        Me.DmsTextBox18.Password = False
        Me.DmsTextBox18.RecordName = "propRec"
        Me.DmsTextBox18.SelectionStart = 0
        Me.DmsTextBox18.Size = New System.Drawing.Size(161, 26)
        Me.DmsTextBox18.Svmc = 6
        Me.DmsTextBox18.TabIndex = 74
        Me.DmsTextBox18.Type = DorleVo.DmsTextBox.DataType.CharacterData
        Me.DmsTextBox18.Vmc = 1
        '
        'LabelControl25
        '
        Me.LabelControl25.Location = New System.Drawing.Point(14, 51)
        Me.LabelControl25.Name = "LabelControl25"
        Me.LabelControl25.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl25.TabIndex = 79
        Me.LabelControl25.Text = "Building Number"
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(354, 18)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl18.TabIndex = 85
        Me.LabelControl18.Text = "County"
        '
        'DmsTextBox24
        '
        Me.DmsTextBox24.Amc = 21
        Me.DmsTextBox24.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox24.DmsDataControl = Nothing
        Me.DmsTextBox24.IsModified = False
        Me.DmsTextBox24.IsSage = False
        Me.DmsTextBox24.Location = New System.Drawing.Point(121, 46)
        Me.DmsTextBox24.MultiLine = False
        Me.DmsTextBox24.MultiLineSeperator = "ü"
        Me.DmsTextBox24.Name = "DmsTextBox24"
        Me.DmsTextBox24.Password = False
        Me.DmsTextBox24.RecordName = "propRec"
        Me.DmsTextBox24.SelectionStart = 0
        Me.DmsTextBox24.Size = New System.Drawing.Size(161, 26)
        Me.DmsTextBox24.Svmc = 2
        Me.DmsTextBox24.TabIndex = 70
        Me.DmsTextBox24.Type = DorleVo.DmsTextBox.DataType.CharacterData
        Me.DmsTextBox24.Vmc = 1
        '
        'DmsTextBox19
        '
        Me.DmsTextBox19.Amc = 21
        Me.DmsTextBox19.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox19.DmsDataControl = Nothing
        Me.DmsTextBox19.IsModified = False
        Me.DmsTextBox19.IsSage = False
        Me.DmsTextBox19.Location = New System.Drawing.Point(461, 77)
        Me.DmsTextBox19.MultiLine = False
        Me.DmsTextBox19.MultiLineSeperator = "ü"
        Me.DmsTextBox19.Name = "DmsTextBox19"
        Me.DmsTextBox19.Password = False
        Me.DmsTextBox19.RecordName = "propRec"
        Me.DmsTextBox19.SelectionStart = 0
        Me.DmsTextBox19.Size = New System.Drawing.Size(161, 26)
        Me.DmsTextBox19.Svmc = 8
        Me.DmsTextBox19.TabIndex = 76
        Me.DmsTextBox19.Type = DorleVo.DmsTextBox.DataType.CharacterData
        Me.DmsTextBox19.Vmc = 1
        '
        'LabelControl23
        '
        Me.LabelControl23.Location = New System.Drawing.Point(14, 83)
        Me.LabelControl23.Name = "LabelControl23"
        Me.LabelControl23.Size = New System.Drawing.Size(66, 13)
        Me.LabelControl23.TabIndex = 80
        Me.LabelControl23.Text = "Building Name"
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(354, 82)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl19.TabIndex = 84
        Me.LabelControl19.Text = "Years"
        '
        'DmsTextBox23
        '
        Me.DmsTextBox23.Amc = 21
        Me.DmsTextBox23.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox23.DmsDataControl = Nothing
        Me.DmsTextBox23.IsModified = False
        Me.DmsTextBox23.IsSage = False
        Me.DmsTextBox23.Location = New System.Drawing.Point(121, 78)
        Me.DmsTextBox23.MultiLine = False
        Me.DmsTextBox23.MultiLineSeperator = "ü"
        Me.DmsTextBox23.Name = "DmsTextBox23"
        Me.DmsTextBox23.Password = False
        Me.DmsTextBox23.RecordName = "propRec"
        Me.DmsTextBox23.SelectionStart = 0
        Me.DmsTextBox23.Size = New System.Drawing.Size(161, 26)
        Me.DmsTextBox23.Svmc = 3
        Me.DmsTextBox23.TabIndex = 71
        Me.DmsTextBox23.Type = DorleVo.DmsTextBox.DataType.CharacterData
        Me.DmsTextBox23.Vmc = 1
        '
        'DmsTextBox20
        '
        Me.DmsTextBox20.Amc = 21
        Me.DmsTextBox20.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox20.DmsDataControl = Nothing
        Me.DmsTextBox20.IsModified = False
        Me.DmsTextBox20.IsSage = False
        Me.DmsTextBox20.Location = New System.Drawing.Point(121, 144)
        Me.DmsTextBox20.MultiLine = False
        Me.DmsTextBox20.MultiLineSeperator = "ü"
        Me.DmsTextBox20.Name = "DmsTextBox20"
        Me.DmsTextBox20.Password = False
        Me.DmsTextBox20.RecordName = "propRec"
        Me.DmsTextBox20.SelectionStart = 0
        Me.DmsTextBox20.Size = New System.Drawing.Size(161, 26)
        Me.DmsTextBox20.Svmc = 5
        Me.DmsTextBox20.TabIndex = 73
        Me.DmsTextBox20.Type = DorleVo.DmsTextBox.DataType.CharacterData
        Me.DmsTextBox20.Vmc = 1
        '
        'LabelControl22
        '
        Me.LabelControl22.Location = New System.Drawing.Point(14, 115)
        Me.LabelControl22.Name = "LabelControl22"
        Me.LabelControl22.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl22.TabIndex = 81
        Me.LabelControl22.Text = "Street Name"
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(14, 148)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(26, 13)
        Me.LabelControl20.TabIndex = 83
        Me.LabelControl20.Text = "Town"
        '
        'DmsTextBox22
        '
        Me.DmsTextBox22.Amc = 21
        Me.DmsTextBox22.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox22.DmsDataControl = Nothing
        Me.DmsTextBox22.IsModified = False
        Me.DmsTextBox22.IsSage = False
        Me.DmsTextBox22.Location = New System.Drawing.Point(121, 110)
        Me.DmsTextBox22.MultiLine = False
        Me.DmsTextBox22.MultiLineSeperator = "ü"
        Me.DmsTextBox22.Name = "DmsTextBox22"
        Me.DmsTextBox22.Password = False
        Me.DmsTextBox22.RecordName = "propRec"
        Me.DmsTextBox22.SelectionStart = 0
        Me.DmsTextBox22.Size = New System.Drawing.Size(161, 26)
        Me.DmsTextBox22.Svmc = 4
        Me.DmsTextBox22.TabIndex = 72
        Me.DmsTextBox22.Type = DorleVo.DmsTextBox.DataType.CharacterData
        Me.DmsTextBox22.Vmc = 1
        '
        'DmsTextBox21
        '
        Me.DmsTextBox21.Amc = 21
        Me.DmsTextBox21.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox21.DmsDataControl = Nothing
        Me.DmsTextBox21.IsModified = False
        Me.DmsTextBox21.IsSage = False
        Me.DmsTextBox21.Location = New System.Drawing.Point(461, 45)
        Me.DmsTextBox21.MultiLine = False
        Me.DmsTextBox21.MultiLineSeperator = "ü"
        Me.DmsTextBox21.Name = "DmsTextBox21"
        Me.DmsTextBox21.Password = False
        Me.DmsTextBox21.RecordName = "propRec"
        Me.DmsTextBox21.SelectionStart = 0
        Me.DmsTextBox21.Size = New System.Drawing.Size(161, 26)
        Me.DmsTextBox21.Svmc = 7
        Me.DmsTextBox21.TabIndex = 75
        Me.DmsTextBox21.Type = DorleVo.DmsTextBox.DataType.CharacterData
        Me.DmsTextBox21.Vmc = 1
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(354, 50)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(44, 13)
        Me.LabelControl21.TabIndex = 82
        Me.LabelControl21.Text = "Postcode"
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(546, 174)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 87
        Me.btnAdd.Text = "Add"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(461, 174)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 88
        Me.btnCancel.Text = "Cancel"
        '
        'frmEnquiryFinanceAddAddressHistory
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(636, 211)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.DmsTextBox17)
        Me.Controls.Add(Me.DmsTextBox16)
        Me.Controls.Add(Me.LabelControl17)
        Me.Controls.Add(Me.LabelControl27)
        Me.Controls.Add(Me.DmsTextBox18)
        Me.Controls.Add(Me.LabelControl25)
        Me.Controls.Add(Me.LabelControl18)
        Me.Controls.Add(Me.DmsTextBox24)
        Me.Controls.Add(Me.DmsTextBox19)
        Me.Controls.Add(Me.LabelControl23)
        Me.Controls.Add(Me.LabelControl19)
        Me.Controls.Add(Me.DmsTextBox23)
        Me.Controls.Add(Me.DmsTextBox20)
        Me.Controls.Add(Me.LabelControl22)
        Me.Controls.Add(Me.LabelControl20)
        Me.Controls.Add(Me.DmsTextBox22)
        Me.Controls.Add(Me.DmsTextBox21)
        Me.Controls.Add(Me.LabelControl21)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmEnquiryFinanceAddAddressHistory"
        Me.Text = "Add Address History Item"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.LabelControl21, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox21, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox22, 0)
        Me.Controls.SetChildIndex(Me.LabelControl20, 0)
        Me.Controls.SetChildIndex(Me.LabelControl22, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox20, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox23, 0)
        Me.Controls.SetChildIndex(Me.LabelControl19, 0)
        Me.Controls.SetChildIndex(Me.LabelControl23, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox19, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox24, 0)
        Me.Controls.SetChildIndex(Me.LabelControl18, 0)
        Me.Controls.SetChildIndex(Me.LabelControl25, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox18, 0)
        Me.Controls.SetChildIndex(Me.LabelControl27, 0)
        Me.Controls.SetChildIndex(Me.LabelControl17, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox16, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox17, 0)
        Me.Controls.SetChildIndex(Me.btnAdd, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DmsTextBox17 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox16 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox18 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox24 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox19 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox23 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox20 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox22 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox21 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
End Class
