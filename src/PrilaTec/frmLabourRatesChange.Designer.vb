<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLabourRatesChange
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLabourRatesChange))
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.nameTxt = New DorleVo.DmsTextBox()
        Me.pricetxt = New DorleVo.DmsTextBox()
        Me.saveBtn = New DorleVo.DmsButton()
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
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(64, 22)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(27, 13)
        Me.DmsLabel1.TabIndex = 0
        Me.DmsLabel1.Text = "Name"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(64, 53)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(23, 13)
        Me.DmsLabel2.TabIndex = 1
        Me.DmsLabel2.Text = "Price"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'nameTxt
        '
        Me.nameTxt.Amc = 1
        Me.nameTxt.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.nameTxt.DmsDataControl = Nothing
        Me.nameTxt.Enabled = False
        Me.nameTxt.IsModified = False
        Me.nameTxt.IsSage = False
        Me.nameTxt.Location = New System.Drawing.Point(110, 22)
        Me.nameTxt.MultiLine = False
        Me.nameTxt.MultiLineSeperator = "ü"
        Me.nameTxt.Name = "nameTxt"
        Me.nameTxt.Password = False
        Me.nameTxt.RecordName = "rate"
        Me.nameTxt.SelectionStart = 0
        Me.nameTxt.Size = New System.Drawing.Size(133, 26)
        Me.nameTxt.Svmc = 0
        Me.nameTxt.TabIndex = 2
        Me.nameTxt.Type = DorleVo.DmsTextBox.DataType.Text
        Me.nameTxt.Vmc = 0
        '
        'pricetxt
        '
        Me.pricetxt.Amc = 2
        Me.pricetxt.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.pricetxt.DmsDataControl = Nothing
        Me.pricetxt.IsModified = False
        Me.pricetxt.IsSage = False
        Me.pricetxt.Location = New System.Drawing.Point(110, 53)
        Me.pricetxt.MultiLine = False
        Me.pricetxt.MultiLineSeperator = "ü"
        Me.pricetxt.Name = "pricetxt"
        Me.pricetxt.Password = False
        Me.pricetxt.RecordName = "rate"
        Me.pricetxt.SelectionStart = 0
        Me.pricetxt.Size = New System.Drawing.Size(133, 26)
        Me.pricetxt.Svmc = 0
        Me.pricetxt.TabIndex = 3
        Me.pricetxt.Type = DorleVo.DmsTextBox.DataType.Decimal
        Me.pricetxt.Vmc = 0
        '
        'saveBtn
        '
        Me.saveBtn.DefaultButton = False
        Me.saveBtn.DmsDataControl = Nothing
        Me.saveBtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.saveBtn.Location = New System.Drawing.Point(212, 120)
        Me.saveBtn.Name = "saveBtn"
        Me.saveBtn.Size = New System.Drawing.Size(119, 23)
        Me.saveBtn.TabIndex = 5
        Me.saveBtn.Text = "Save"
        Me.saveBtn.UseVisualStyleBackColor = False
        '
        'frmLabourRatesChange
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(343, 155)
        Me.Controls.Add(Me.saveBtn)
        Me.Controls.Add(Me.pricetxt)
        Me.Controls.Add(Me.nameTxt)
        Me.Controls.Add(Me.DmsLabel2)
        Me.Controls.Add(Me.DmsLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmLabourRatesChange.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmLabourRatesChange"
        Me.Text = "frmLabourRatesChange"
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel2, 0)
        Me.Controls.SetChildIndex(Me.nameTxt, 0)
        Me.Controls.SetChildIndex(Me.pricetxt, 0)
        Me.Controls.SetChildIndex(Me.saveBtn, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents nameTxt As DorleVo.DmsTextBox
    Friend WithEvents pricetxt As DorleVo.DmsTextBox
    Friend WithEvents saveBtn As DorleVo.DmsButton
End Class
