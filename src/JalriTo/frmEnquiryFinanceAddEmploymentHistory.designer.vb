<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEnquiryFinanceAddEmploymentHistory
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEnquiryFinanceAddEmploymentHistory))
        Me.LabelControl32 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl36 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox30 = New DorleVo.DmsTextBox()
        Me.LabelControl30 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox31 = New DorleVo.DmsTextBox()
        Me.LabelControl31 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox32 = New DorleVo.DmsTextBox()
        Me.DmsTextBox33 = New DorleVo.DmsTextBox()
        Me.LabelControl33 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl34 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox34 = New DorleVo.DmsTextBox()
        Me.DmsTextBox35 = New DorleVo.DmsTextBox()
        Me.LabelControl35 = New DevExpress.XtraEditors.LabelControl()
        Me.DmsTextBox36 = New DorleVo.DmsTextBox()
        Me.DmsTextBox37 = New DorleVo.DmsTextBox()
        Me.LabelControl37 = New DevExpress.XtraEditors.LabelControl()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAdd = New DevExpress.XtraEditors.SimpleButton()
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
        'LabelControl32
        '
        Me.LabelControl32.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl32.Location = New System.Drawing.Point(355, 48)
        Me.LabelControl32.Name = "LabelControl32"
        Me.LabelControl32.Size = New System.Drawing.Size(66, 26)
        Me.LabelControl32.TabIndex = 105
        Me.LabelControl32.Text = "Address - Postcode"
        '
        'LabelControl36
        '
        Me.LabelControl36.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl36.Location = New System.Drawing.Point(355, 14)
        Me.LabelControl36.Name = "LabelControl36"
        Me.LabelControl36.Size = New System.Drawing.Size(66, 26)
        Me.LabelControl36.TabIndex = 104
        Me.LabelControl36.Text = "Address - Town"
        '
        'DmsTextBox30
        '
        Me.DmsTextBox30.Amc = 22
        Me.DmsTextBox30.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox30.DmsDataControl = Nothing
        Me.DmsTextBox30.IsModified = False
        Me.DmsTextBox30.IsSage = False
        Me.DmsTextBox30.Location = New System.Drawing.Point(123, 14)
        Me.DmsTextBox30.MultiLine = False
        Me.DmsTextBox30.MultiLineSeperator = "ü"
        Me.DmsTextBox30.Name = "DmsTextBox30"
        Me.DmsTextBox30.Password = False
        Me.DmsTextBox30.RecordName = "propRec"
        Me.DmsTextBox30.SelectionStart = 0
        Me.DmsTextBox30.Size = New System.Drawing.Size(161, 26)
        Me.DmsTextBox30.Svmc = 1
        Me.DmsTextBox30.TabIndex = 90
        Me.DmsTextBox30.Type = DorleVo.DmsTextBox.DataType.dmsAlphabetic
        Me.DmsTextBox30.Vmc = 1
        '
        'LabelControl30
        '
        Me.LabelControl30.Location = New System.Drawing.Point(16, 19)
        Me.LabelControl30.Name = "LabelControl30"
        Me.LabelControl30.Size = New System.Drawing.Size(74, 13)
        Me.LabelControl30.TabIndex = 98
        Me.LabelControl30.Text = "Employer Name"
        '
        'DmsTextBox31
        '
        Me.DmsTextBox31.Amc = 22
        Me.DmsTextBox31.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox31.DmsDataControl = Nothing
        Me.DmsTextBox31.IsModified = False
        Me.DmsTextBox31.IsSage = False
        Me.DmsTextBox31.Location = New System.Drawing.Point(462, 48)
        Me.DmsTextBox31.MultiLine = False
        Me.DmsTextBox31.MultiLineSeperator = "ü"
        Me.DmsTextBox31.Name = "DmsTextBox31"
        Me.DmsTextBox31.Password = False
        Me.DmsTextBox31.RecordName = "propRec"
        Me.DmsTextBox31.SelectionStart = 0
        Me.DmsTextBox31.Size = New System.Drawing.Size(161, 26)
        Me.DmsTextBox31.Svmc = 6
        Me.DmsTextBox31.TabIndex = 95
        Me.DmsTextBox31.Type = DorleVo.DmsTextBox.DataType.dmsAlphabetic
        Me.DmsTextBox31.Vmc = 1
        '
        'LabelControl31
        '
        Me.LabelControl31.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl31.Location = New System.Drawing.Point(16, 48)
        Me.LabelControl31.Name = "LabelControl31"
        Me.LabelControl31.Size = New System.Drawing.Size(101, 26)
        Me.LabelControl31.TabIndex = 99
        Me.LabelControl31.Text = "Employer Phone Number"
        '
        'DmsTextBox32
        '
        Me.DmsTextBox32.Amc = 22
        Me.DmsTextBox32.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox32.DmsDataControl = Nothing
        Me.DmsTextBox32.IsModified = False
        Me.DmsTextBox32.IsSage = False
        Me.DmsTextBox32.Location = New System.Drawing.Point(123, 47)
        Me.DmsTextBox32.MultiLine = False
        Me.DmsTextBox32.MultiLineSeperator = "ü"
        Me.DmsTextBox32.Name = "DmsTextBox32"
        Me.DmsTextBox32.Password = False
        Me.DmsTextBox32.RecordName = "propRec"
        Me.DmsTextBox32.SelectionStart = 0
        Me.DmsTextBox32.Size = New System.Drawing.Size(161, 26)
        Me.DmsTextBox32.Svmc = 2
        Me.DmsTextBox32.TabIndex = 91
        Me.DmsTextBox32.Type = DorleVo.DmsTextBox.DataType.dmsAlphabetic
        Me.DmsTextBox32.Vmc = 1
        '
        'DmsTextBox33
        '
        Me.DmsTextBox33.Amc = 22
        Me.DmsTextBox33.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox33.DmsDataControl = Nothing
        Me.DmsTextBox33.IsModified = False
        Me.DmsTextBox33.IsSage = False
        Me.DmsTextBox33.Location = New System.Drawing.Point(462, 111)
        Me.DmsTextBox33.MultiLine = False
        Me.DmsTextBox33.MultiLineSeperator = "ü"
        Me.DmsTextBox33.Name = "DmsTextBox33"
        Me.DmsTextBox33.Password = False
        Me.DmsTextBox33.RecordName = "propRec"
        Me.DmsTextBox33.SelectionStart = 0
        Me.DmsTextBox33.Size = New System.Drawing.Size(161, 26)
        Me.DmsTextBox33.Svmc = 8
        Me.DmsTextBox33.TabIndex = 97
        Me.DmsTextBox33.Type = DorleVo.DmsTextBox.DataType.dmsAlphabetic
        Me.DmsTextBox33.Vmc = 1
        '
        'LabelControl33
        '
        Me.LabelControl33.Location = New System.Drawing.Point(16, 84)
        Me.LabelControl33.Name = "LabelControl33"
        Me.LabelControl33.Size = New System.Drawing.Size(40, 13)
        Me.LabelControl33.TabIndex = 100
        Me.LabelControl33.Text = "Job Title"
        '
        'LabelControl34
        '
        Me.LabelControl34.Location = New System.Drawing.Point(355, 116)
        Me.LabelControl34.Name = "LabelControl34"
        Me.LabelControl34.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl34.TabIndex = 103
        Me.LabelControl34.Text = "Months"
        '
        'DmsTextBox34
        '
        Me.DmsTextBox34.Amc = 22
        Me.DmsTextBox34.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox34.DmsDataControl = Nothing
        Me.DmsTextBox34.IsModified = False
        Me.DmsTextBox34.IsSage = False
        Me.DmsTextBox34.Location = New System.Drawing.Point(123, 79)
        Me.DmsTextBox34.MultiLine = False
        Me.DmsTextBox34.MultiLineSeperator = "ü"
        Me.DmsTextBox34.Name = "DmsTextBox34"
        Me.DmsTextBox34.Password = False
        Me.DmsTextBox34.RecordName = "propRec"
        Me.DmsTextBox34.SelectionStart = 0
        Me.DmsTextBox34.Size = New System.Drawing.Size(161, 26)
        Me.DmsTextBox34.Svmc = 3
        Me.DmsTextBox34.TabIndex = 92
        Me.DmsTextBox34.Type = DorleVo.DmsTextBox.DataType.dmsAlphabetic
        Me.DmsTextBox34.Vmc = 1
        '
        'DmsTextBox35
        '
        Me.DmsTextBox35.Amc = 22
        Me.DmsTextBox35.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox35.DmsDataControl = Nothing
        Me.DmsTextBox35.IsModified = False
        Me.DmsTextBox35.IsSage = False
        Me.DmsTextBox35.Location = New System.Drawing.Point(462, 14)
        Me.DmsTextBox35.MultiLine = False
        Me.DmsTextBox35.MultiLineSeperator = "ü"
        Me.DmsTextBox35.Name = "DmsTextBox35"
        Me.DmsTextBox35.Password = False
        Me.DmsTextBox35.RecordName = "propRec"
        Me.DmsTextBox35.SelectionStart = 0
        Me.DmsTextBox35.Size = New System.Drawing.Size(161, 26)
        Me.DmsTextBox35.Svmc = 5
        Me.DmsTextBox35.TabIndex = 94
        Me.DmsTextBox35.Type = DorleVo.DmsTextBox.DataType.dmsAlphabetic
        Me.DmsTextBox35.Vmc = 1
        '
        'LabelControl35
        '
        Me.LabelControl35.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl35.Location = New System.Drawing.Point(16, 112)
        Me.LabelControl35.Name = "LabelControl35"
        Me.LabelControl35.Size = New System.Drawing.Size(66, 26)
        Me.LabelControl35.TabIndex = 101
        Me.LabelControl35.Text = "Address - Street Name"
        '
        'DmsTextBox36
        '
        Me.DmsTextBox36.Amc = 22
        Me.DmsTextBox36.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox36.DmsDataControl = Nothing
        Me.DmsTextBox36.IsModified = False
        Me.DmsTextBox36.IsSage = False
        Me.DmsTextBox36.Location = New System.Drawing.Point(123, 111)
        Me.DmsTextBox36.MultiLine = False
        Me.DmsTextBox36.MultiLineSeperator = "ü"
        Me.DmsTextBox36.Name = "DmsTextBox36"
        Me.DmsTextBox36.Password = False
        Me.DmsTextBox36.RecordName = "propRec"
        Me.DmsTextBox36.SelectionStart = 0
        Me.DmsTextBox36.Size = New System.Drawing.Size(161, 26)
        Me.DmsTextBox36.Svmc = 4
        Me.DmsTextBox36.TabIndex = 93
        Me.DmsTextBox36.Type = DorleVo.DmsTextBox.DataType.dmsAlphabetic
        Me.DmsTextBox36.Vmc = 1
        '
        'DmsTextBox37
        '
        Me.DmsTextBox37.Amc = 22
        Me.DmsTextBox37.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox37.DmsDataControl = Nothing
        Me.DmsTextBox37.IsModified = False
        Me.DmsTextBox37.IsSage = False
        Me.DmsTextBox37.Location = New System.Drawing.Point(462, 79)
        Me.DmsTextBox37.MultiLine = False
        Me.DmsTextBox37.MultiLineSeperator = "ü"
        Me.DmsTextBox37.Name = "DmsTextBox37"
        Me.DmsTextBox37.Password = False
        Me.DmsTextBox37.RecordName = "propRec"
        Me.DmsTextBox37.SelectionStart = 0
        Me.DmsTextBox37.Size = New System.Drawing.Size(161, 26)
        Me.DmsTextBox37.Svmc = 7
        Me.DmsTextBox37.TabIndex = 96
        Me.DmsTextBox37.Type = DorleVo.DmsTextBox.DataType.dmsAlphabetic
        Me.DmsTextBox37.Vmc = 1
        '
        'LabelControl37
        '
        Me.LabelControl37.Location = New System.Drawing.Point(355, 84)
        Me.LabelControl37.Name = "LabelControl37"
        Me.LabelControl37.Size = New System.Drawing.Size(27, 13)
        Me.LabelControl37.TabIndex = 102
        Me.LabelControl37.Text = "Years"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(463, 164)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 107
        Me.btnCancel.Text = "Cancel"
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(548, 164)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 106
        Me.btnAdd.Text = "Add"
        '
        'frmEnquiryFinanceAddEmploymentHistory
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(639, 202)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.LabelControl32)
        Me.Controls.Add(Me.LabelControl36)
        Me.Controls.Add(Me.DmsTextBox30)
        Me.Controls.Add(Me.LabelControl30)
        Me.Controls.Add(Me.DmsTextBox31)
        Me.Controls.Add(Me.LabelControl31)
        Me.Controls.Add(Me.DmsTextBox32)
        Me.Controls.Add(Me.DmsTextBox33)
        Me.Controls.Add(Me.LabelControl33)
        Me.Controls.Add(Me.LabelControl34)
        Me.Controls.Add(Me.DmsTextBox34)
        Me.Controls.Add(Me.DmsTextBox35)
        Me.Controls.Add(Me.LabelControl35)
        Me.Controls.Add(Me.DmsTextBox36)
        Me.Controls.Add(Me.DmsTextBox37)
        Me.Controls.Add(Me.LabelControl37)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmEnquiryFinanceAddEmploymentHistory"
        Me.Text = "Add Employment History Item"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.LabelControl37, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox37, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox36, 0)
        Me.Controls.SetChildIndex(Me.LabelControl35, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox35, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox34, 0)
        Me.Controls.SetChildIndex(Me.LabelControl34, 0)
        Me.Controls.SetChildIndex(Me.LabelControl33, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox33, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox32, 0)
        Me.Controls.SetChildIndex(Me.LabelControl31, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox31, 0)
        Me.Controls.SetChildIndex(Me.LabelControl30, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox30, 0)
        Me.Controls.SetChildIndex(Me.LabelControl36, 0)
        Me.Controls.SetChildIndex(Me.LabelControl32, 0)
        Me.Controls.SetChildIndex(Me.btnAdd, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl36 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox30 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox31 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox32 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox33 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox34 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox35 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DmsTextBox36 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox37 As DorleVo.DmsTextBox
    Friend WithEvents LabelControl37 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAdd As DevExpress.XtraEditors.SimpleButton
End Class
