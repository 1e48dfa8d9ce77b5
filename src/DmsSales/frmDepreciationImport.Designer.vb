<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDepreciationImport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDepreciationImport))
        Me.TbxFilePath = New DorleVo.DmsTextBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.DmsButton3 = New DorleVo.DmsButton()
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
        'TbxFilePath
        '
        Me.TbxFilePath.AIPrompt = ""
        Me.TbxFilePath.Amc = 2
        Me.TbxFilePath.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TbxFilePath.DmsDataControl = Nothing
        Me.TbxFilePath.IsModified = False
        Me.TbxFilePath.IsSage = False
        Me.TbxFilePath.Location = New System.Drawing.Point(112, 39)
        Me.TbxFilePath.MultiLine = False
        Me.TbxFilePath.MultiLineSeperator = "ü"
        Me.TbxFilePath.Name = "TbxFilePath"
        Me.TbxFilePath.Password = False
        Me.TbxFilePath.RecordName = "Data"
        Me.TbxFilePath.SelectionStart = 0
        Me.TbxFilePath.Size = New System.Drawing.Size(310, 26)
        Me.TbxFilePath.Svmc = 0
        Me.TbxFilePath.TabIndex = 1
        Me.TbxFilePath.Type = DorleVo.DmsTextBox.DataType.XT_CHARACTER
        Me.TbxFilePath.Vmc = 0
        Me.TbxFilePath.WordWrap = False
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(12, 39)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(66, 13)
        Me.DmsLabel1.TabIndex = 2
        Me.DmsLabel1.Text = "File To Import"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.BackColor = System.Drawing.Color.CornflowerBlue
        Me.DmsButton1.Appearance.ForeColor = System.Drawing.Color.White
        Me.DmsButton1.Appearance.Options.UseBackColor = True
        Me.DmsButton1.Appearance.Options.UseForeColor = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(443, 39)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton1.TabIndex = 3
        Me.DmsButton1.Text = "Locate"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'DmsButton2
        '
        Me.DmsButton2.Appearance.BackColor = System.Drawing.Color.CornflowerBlue
        Me.DmsButton2.Appearance.ForeColor = System.Drawing.Color.White
        Me.DmsButton2.Appearance.Options.UseBackColor = True
        Me.DmsButton2.Appearance.Options.UseForeColor = True
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.DmsDataControl = Nothing
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(443, 121)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton2.TabIndex = 4
        Me.DmsButton2.Text = "Import"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'DmsButton3
        '
        Me.DmsButton3.Appearance.BackColor = System.Drawing.Color.CornflowerBlue
        Me.DmsButton3.Appearance.ForeColor = System.Drawing.Color.White
        Me.DmsButton3.Appearance.Options.UseBackColor = True
        Me.DmsButton3.Appearance.Options.UseForeColor = True
        Me.DmsButton3.DefaultButton = False
        Me.DmsButton3.DmsDataControl = Nothing
        Me.DmsButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton3.Location = New System.Drawing.Point(347, 121)
        Me.DmsButton3.Name = "DmsButton3"
        Me.DmsButton3.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton3.TabIndex = 5
        Me.DmsButton3.Text = "Close"
        Me.DmsButton3.UseVisualStyleBackColor = False
        '
        'frmDepreciationImport
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(540, 210)
        Me.Controls.Add(Me.DmsButton3)
        Me.Controls.Add(Me.DmsButton2)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.TbxFilePath)
        Me.IconOptions.Icon = CType(resources.GetObject("frmDepreciationImport.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmDepreciationImport.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.Name = "frmDepreciationImport"
        Me.Text = "Depreciation Import"
        Me.Controls.SetChildIndex(Me.TbxFilePath, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.Controls.SetChildIndex(Me.DmsButton2, 0)
        Me.Controls.SetChildIndex(Me.DmsButton3, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TbxFilePath As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents DmsButton3 As DorleVo.DmsButton
End Class
