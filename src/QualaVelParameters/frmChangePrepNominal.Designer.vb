<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChangePrepNominal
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmChangePrepNominal))
    Me.TbxNominal = New DorleVo.DmsTextBox()
    Me.DmsLabel1 = New DorleVo.DmsLabel()
    Me.BtnSave = New DorleVo.DmsButton()
    Me.BtnCancel = New DorleVo.DmsButton()
    Me.SuspendLayout
    '
    'imgIcons
    '
    Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"),System.Windows.Forms.ImageListStreamer)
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
    'TbxNominal
    '
    Me.TbxNominal.AIPrompt = ""
    Me.TbxNominal.Amc = 1
    Me.TbxNominal.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
    Me.TbxNominal.DmsDataControl = Nothing
    Me.TbxNominal.HintText = ""
    Me.TbxNominal.IsModified = false
    Me.TbxNominal.IsSage = false
    Me.TbxNominal.Location = New System.Drawing.Point(12, 31)
    Me.TbxNominal.MultiLine = false
    Me.TbxNominal.MultiLineSeperator = "ü"
    Me.TbxNominal.Name = "TbxNominal"
    Me.TbxNominal.Password = false
    Me.TbxNominal.ReadOnly = false
    Me.TbxNominal.RecordName = "tmp"
    Me.TbxNominal.SelectionStart = 0
    Me.TbxNominal.Size = New System.Drawing.Size(248, 26)
    Me.TbxNominal.Svmc = 0
    Me.TbxNominal.TabIndex = 2
    Me.TbxNominal.Type = DorleVo.DmsTextBox.DataType.Numeric
    Me.TbxNominal.Vmc = 0
    Me.TbxNominal.WordWrap = false
    '
    'DmsLabel1
    '
    Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
    Me.DmsLabel1.ImageAlign = Nothing
    Me.DmsLabel1.Location = New System.Drawing.Point(12, 12)
    Me.DmsLabel1.Name = "DmsLabel1"
    Me.DmsLabel1.Size = New System.Drawing.Size(53, 13)
    Me.DmsLabel1.TabIndex = 3
    Me.DmsLabel1.Text = "New Code:"
    Me.DmsLabel1.TextAlign = Nothing
    '
    'BtnSave
    '
    Me.BtnSave.Appearance.BackColor = System.Drawing.Color.Transparent
    Me.BtnSave.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72,Byte),Integer), CType(CType(82,Byte),Integer), CType(CType(135,Byte),Integer))
    Me.BtnSave.Appearance.ForeColor = System.Drawing.Color.Black
    Me.BtnSave.Appearance.Options.UseBackColor = true
    Me.BtnSave.Appearance.Options.UseBorderColor = true
    Me.BtnSave.Appearance.Options.UseForeColor = true
    Me.BtnSave.Appearance.Options.UseTextOptions = true
    Me.BtnSave.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72,Byte),Integer), CType(CType(82,Byte),Integer), CType(CType(135,Byte),Integer))
    Me.BtnSave.AppearanceHovered.ForeColor = System.Drawing.Color.White
    Me.BtnSave.AppearanceHovered.Options.UseBackColor = true
    Me.BtnSave.AppearanceHovered.Options.UseForeColor = true
    Me.BtnSave.DefaultButton = false
    Me.BtnSave.DmsDataControl = Nothing
    Me.BtnSave.Location = New System.Drawing.Point(185, 92)
    Me.BtnSave.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
    Me.BtnSave.LookAndFeel.UseDefaultLookAndFeel = false
    Me.BtnSave.Name = "BtnSave"
    Me.BtnSave.Size = New System.Drawing.Size(75, 23)
    Me.BtnSave.TabIndex = 4
    Me.BtnSave.Text = "Save"
    Me.BtnSave.UseVisualStyleBackColor = false
    '
    'BtnCancel
    '
    Me.BtnCancel.Appearance.BackColor = System.Drawing.Color.Transparent
    Me.BtnCancel.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72,Byte),Integer), CType(CType(82,Byte),Integer), CType(CType(135,Byte),Integer))
    Me.BtnCancel.Appearance.ForeColor = System.Drawing.Color.Black
    Me.BtnCancel.Appearance.Options.UseBackColor = true
    Me.BtnCancel.Appearance.Options.UseBorderColor = true
    Me.BtnCancel.Appearance.Options.UseForeColor = true
    Me.BtnCancel.Appearance.Options.UseTextOptions = true
    Me.BtnCancel.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72,Byte),Integer), CType(CType(82,Byte),Integer), CType(CType(135,Byte),Integer))
    Me.BtnCancel.AppearanceHovered.ForeColor = System.Drawing.Color.White
    Me.BtnCancel.AppearanceHovered.Options.UseBackColor = true
    Me.BtnCancel.AppearanceHovered.Options.UseForeColor = true
    Me.BtnCancel.DefaultButton = false
    Me.BtnCancel.DmsDataControl = Nothing
    Me.BtnCancel.Location = New System.Drawing.Point(104, 92)
    Me.BtnCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
    Me.BtnCancel.LookAndFeel.UseDefaultLookAndFeel = false
    Me.BtnCancel.Name = "BtnCancel"
    Me.BtnCancel.Size = New System.Drawing.Size(75, 23)
    Me.BtnCancel.TabIndex = 5
    Me.BtnCancel.Text = "Cancel"
    Me.BtnCancel.UseVisualStyleBackColor = false
    '
    'frmChangePrepNominal
    '
    Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
    Me.Appearance.Options.UseBackColor = true
    Me.Appearance.Options.UseFont = true
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(272, 140)
    Me.Controls.Add(Me.BtnCancel)
    Me.Controls.Add(Me.BtnSave)
    Me.Controls.Add(Me.DmsLabel1)
    Me.Controls.Add(Me.TbxNominal)
    Me.IconOptions.Icon = CType(resources.GetObject("frmChangePrepNominal.IconOptions.Icon"),System.Drawing.Icon)
    Me.IconOptions.SvgImage = CType(resources.GetObject("frmChangePrepNominal.IconOptions.SvgImage"),DevExpress.Utils.Svg.SvgImage)
    Me.LookAndFeel.SkinName = "Office 2010 Blue"
    Me.LookAndFeel.UseDefaultLookAndFeel = false
    Me.Name = "frmChangePrepNominal"
    Me.Text = "frmChangePrepNominal [BR: 0 CO: ]"
    Me.Controls.SetChildIndex(Me.TbxNominal, 0)
    Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
    Me.Controls.SetChildIndex(Me.BtnSave, 0)
    Me.Controls.SetChildIndex(Me.BtnCancel, 0)
    Me.ResumeLayout(false)
    Me.PerformLayout

End Sub
  Friend WithEvents TbxNominal As DorleVo.DmsTextBox
  Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
  Friend WithEvents BtnSave As DorleVo.DmsButton
  Friend WithEvents BtnCancel As DorleVo.DmsButton
End Class
