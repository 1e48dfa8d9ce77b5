<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGdpr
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGdpr))
        Me.Save = New DorleVo.DmsButton()
        Me.DmsGdpr1 = New DorleVo.DmsGdpr()
        Me.NoButton = New DorleVo.DmsButton()
        Me.ChangeButton = New DorleVo.DmsButton()
        Me.Label1 = New System.Windows.Forms.Label()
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
        'Save
        '
        Me.Save.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save.Appearance.Options.UseFont = True
        Me.Save.DefaultButton = False
        Me.Save.DmsDataControl = Nothing
        Me.Save.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Save.Location = New System.Drawing.Point(287, 296)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(72, 23)
        Me.Save.TabIndex = 18
        Me.Save.Text = "Save"
        Me.Save.UseVisualStyleBackColor = False
        '
        'DmsGdpr1
        '
        Me.DmsGdpr1.DmsDataControl = Nothing
        Me.DmsGdpr1.DmsRecordName = "Customer"
        Me.DmsGdpr1.gdprReadOnly = False
        Me.DmsGdpr1.Location = New System.Drawing.Point(12, 12)
        Me.DmsGdpr1.Name = "DmsGdpr1"
        Me.DmsGdpr1.Size = New System.Drawing.Size(390, 242)
        Me.DmsGdpr1.TabIndex = 19
        '
        'NoButton
        '
        Me.NoButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoButton.Appearance.Options.UseFont = True
        Me.NoButton.DefaultButton = False
        Me.NoButton.DmsDataControl = Nothing
        Me.NoButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.NoButton.Location = New System.Drawing.Point(37, 296)
        Me.NoButton.Name = "NoButton"
        Me.NoButton.Size = New System.Drawing.Size(72, 23)
        Me.NoButton.TabIndex = 20
        Me.NoButton.Text = "No"
        Me.NoButton.UseVisualStyleBackColor = False
        Me.NoButton.Visible = False
        '
        'ChangeButton
        '
        Me.ChangeButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChangeButton.Appearance.Options.UseFont = True
        Me.ChangeButton.DefaultButton = False
        Me.ChangeButton.DmsDataControl = Nothing
        Me.ChangeButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ChangeButton.Location = New System.Drawing.Point(153, 296)
        Me.ChangeButton.Name = "ChangeButton"
        Me.ChangeButton.Size = New System.Drawing.Size(72, 23)
        Me.ChangeButton.TabIndex = 21
        Me.ChangeButton.Text = "Change"
        Me.ChangeButton.UseVisualStyleBackColor = False
        Me.ChangeButton.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(78, 266)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(214, 16)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Have preferences been reviewed?"
        '
        'frmGdpr
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(414, 344)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ChangeButton)
        Me.Controls.Add(Me.NoButton)
        Me.Controls.Add(Me.DmsGdpr1)
        Me.Controls.Add(Me.Save)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmGdpr.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmGdpr.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmGdpr"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frmGdpr"
        Me.TopMost = True
        Me.Controls.SetChildIndex(Me.Save, 0)
        Me.Controls.SetChildIndex(Me.DmsGdpr1, 0)
        Me.Controls.SetChildIndex(Me.NoButton, 0)
        Me.Controls.SetChildIndex(Me.ChangeButton, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Save As DorleVo.DmsButton
    Friend WithEvents DmsGdpr1 As DorleVo.DmsGdpr
    Friend WithEvents NoButton As DorleVo.DmsButton
    Friend WithEvents ChangeButton As DorleVo.DmsButton
    Friend WithEvents Label1 As Label
End Class
