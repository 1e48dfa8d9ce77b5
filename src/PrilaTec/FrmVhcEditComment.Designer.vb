<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmVhcEditComment
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmVhcEditComment))
        Me.lblDescription = New DorleVo.DmsLabel()
        Me.lblComment = New DorleVo.DmsLabel()
        Me.txtComment = New DorleVo.DmsTextBox()
        Me.BtnSaveComment = New DorleVo.DmsButton()
        Me.BtnCancel = New DorleVo.DmsButton()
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
        'lblDescription
        '
        Me.lblDescription.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblDescription.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDescription.ImageAlign = Nothing
        Me.lblDescription.Location = New System.Drawing.Point(21, 12)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(535, 18)
        Me.lblDescription.TabIndex = 0
        Me.lblDescription.Text = "Description"
        Me.lblDescription.TextAlign = Nothing
        '
        'lblComment
        '
        Me.lblComment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblComment.ImageAlign = Nothing
        Me.lblComment.Location = New System.Drawing.Point(21, 38)
        Me.lblComment.Name = "lblComment"
        Me.lblComment.Size = New System.Drawing.Size(65, 13)
        Me.lblComment.TabIndex = 1
        Me.lblComment.Text = "Vhc Comment"
        Me.lblComment.TextAlign = Nothing
        '
        'txtComment
        '
        Me.txtComment.AIPrompt = ""
        Me.txtComment.Amc = 1
        Me.txtComment.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtComment.DmsDataControl = Nothing
        Me.txtComment.HintText = ""
        Me.txtComment.IsModified = False
        Me.txtComment.IsSage = False
        Me.txtComment.Location = New System.Drawing.Point(21, 57)
        Me.txtComment.MultiLine = True
        Me.txtComment.MultiLineSeperator = "ü"
        Me.txtComment.Name = "txtComment"
        Me.txtComment.Password = False
        Me.txtComment.ReadOnly = False
        Me.txtComment.RecordName = "vhcComment"
        Me.txtComment.SelectionStart = 0
        Me.txtComment.Size = New System.Drawing.Size(535, 90)
        Me.txtComment.Svmc = 0
        Me.txtComment.TabIndex = 2
        Me.txtComment.Type = DorleVo.DmsTextBox.DataType.StringData
        Me.txtComment.Vmc = 0
        Me.txtComment.WordWrap = True
        '
        'BtnSaveComment
        '
        Me.BtnSaveComment.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnSaveComment.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveComment.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnSaveComment.Appearance.Options.UseBackColor = True
        Me.BtnSaveComment.Appearance.Options.UseFont = True
        Me.BtnSaveComment.Appearance.Options.UseForeColor = True
        Me.BtnSaveComment.DefaultButton = False
        Me.BtnSaveComment.DmsDataControl = Nothing
        Me.BtnSaveComment.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnSaveComment.Location = New System.Drawing.Point(340, 160)
        Me.BtnSaveComment.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnSaveComment.Name = "BtnSaveComment"
        Me.BtnSaveComment.Size = New System.Drawing.Size(105, 28)
        Me.BtnSaveComment.TabIndex = 3
        Me.BtnSaveComment.Text = "Save"
        Me.BtnSaveComment.UseVisualStyleBackColor = False
        '
        'BtnCancel
        '
        Me.BtnCancel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCancel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnCancel.Appearance.Options.UseBackColor = True
        Me.BtnCancel.Appearance.Options.UseFont = True
        Me.BtnCancel.Appearance.Options.UseForeColor = True
        Me.BtnCancel.DefaultButton = False
        Me.BtnCancel.DmsDataControl = Nothing
        Me.BtnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnCancel.Location = New System.Drawing.Point(451, 160)
        Me.BtnCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(105, 28)
        Me.BtnCancel.TabIndex = 4
        Me.BtnCancel.Text = "Cancel"
        Me.BtnCancel.UseVisualStyleBackColor = False
        '
        'FrmVhcEditComment
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(577, 202)
        Me.Controls.Add(Me.BtnCancel)
        Me.Controls.Add(Me.BtnSaveComment)
        Me.Controls.Add(Me.txtComment)
        Me.Controls.Add(Me.lblComment)
        Me.Controls.Add(Me.lblDescription)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("FrmVhcEditComment.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("FrmVhcEditComment.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "FrmVhcEditComment"
        Me.Text = "Edit Vhc Comment"
        Me.Controls.SetChildIndex(Me.lblDescription, 0)
        Me.Controls.SetChildIndex(Me.lblComment, 0)
        Me.Controls.SetChildIndex(Me.txtComment, 0)
        Me.Controls.SetChildIndex(Me.BtnSaveComment, 0)
        Me.Controls.SetChildIndex(Me.BtnCancel, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblDescription As DorleVo.DmsLabel
    Friend WithEvents lblComment As DorleVo.DmsLabel
    Friend WithEvents txtComment As DorleVo.DmsTextBox
    Friend WithEvents BtnSaveComment As DorleVo.DmsButton
    Friend WithEvents BtnCancel As DorleVo.DmsButton
End Class
