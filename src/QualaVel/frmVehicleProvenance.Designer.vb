<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVehicleProvenance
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVehicleProvenance))
        Me.btnHPI = New DorleVo.DmsButton()
        Me.btnViewHPI = New DorleVo.DmsButton()
        Me.DmsTextBox42 = New DorleVo.DmsTextBox()
        Me.Label62 = New DorleVo.DmsLabel()
        Me.btnClose = New DorleVo.DmsButton()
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
        'btnHPI
        '
        Me.btnHPI.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnHPI.Appearance.Options.UseFont = True
        Me.btnHPI.DefaultButton = False
        Me.btnHPI.DmsDataControl = Nothing
        Me.btnHPI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHPI.Location = New System.Drawing.Point(186, 59)
        Me.btnHPI.Name = "btnHPI"
        Me.btnHPI.Size = New System.Drawing.Size(75, 36)
        Me.btnHPI.TabIndex = 11
        Me.btnHPI.Text = "Check"
        Me.btnHPI.UseVisualStyleBackColor = False
        '
        'btnViewHPI
        '
        Me.btnViewHPI.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewHPI.Appearance.Options.UseFont = True
        Me.btnViewHPI.DefaultButton = False
        Me.btnViewHPI.DmsDataControl = Nothing
        Me.btnViewHPI.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnViewHPI.Location = New System.Drawing.Point(98, 59)
        Me.btnViewHPI.Name = "btnViewHPI"
        Me.btnViewHPI.Size = New System.Drawing.Size(75, 36)
        Me.btnViewHPI.TabIndex = 10
        Me.btnViewHPI.Text = "View"
        Me.btnViewHPI.UseVisualStyleBackColor = False
        '
        'DmsTextBox42
        '
        Me.DmsTextBox42.AIPrompt = ""
        Me.DmsTextBox42.Amc = 94
        Me.DmsTextBox42.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox42.Appearance.Options.UseFont = True
        Me.DmsTextBox42.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox42.DmsDataControl = Nothing
        Me.DmsTextBox42.Enabled = False
        Me.DmsTextBox42.HintText = ""
        Me.DmsTextBox42.IsModified = False
        Me.DmsTextBox42.IsSage = False
        Me.DmsTextBox42.Location = New System.Drawing.Point(98, 27)
        Me.DmsTextBox42.MultiLine = False
        Me.DmsTextBox42.MultiLineSeperator = "ü"
        Me.DmsTextBox42.Name = "DmsTextBox42"
        Me.DmsTextBox42.Password = False
        Me.DmsTextBox42.RecordName = "Vehicle"
        Me.DmsTextBox42.SelectionStart = 0
        Me.DmsTextBox42.Size = New System.Drawing.Size(280, 24)
        Me.DmsTextBox42.Svmc = 0
        Me.DmsTextBox42.TabIndex = 9
        Me.DmsTextBox42.Type = DorleVo.DmsTextBox.DataType.STRING
        Me.DmsTextBox42.Vmc = 2
        Me.DmsTextBox42.WordWrap = False
        '
        'Label62
        '
        Me.Label62.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label62.ImageAlign = Nothing
        Me.Label62.Location = New System.Drawing.Point(18, 27)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(68, 13)
        Me.Label62.TabIndex = 8
        Me.Label62.Text = "Date of Check"
        Me.Label62.TextAlign = Nothing
        '
        'btnClose
        '
        Me.btnClose.Appearance.BackColor = System.Drawing.Color.SeaGreen
        Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClose.Appearance.Options.UseBackColor = True
        Me.btnClose.Appearance.Options.UseFont = True
        Me.btnClose.DefaultButton = True
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnClose.DmsDataControl = Nothing
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.ImageOptions.SvgImage = CType(resources.GetObject("DmsButton1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnClose.Location = New System.Drawing.Point(303, 59)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 36)
        Me.btnClose.TabIndex = 12
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'frmVehicleProvenance
        '
        Me.Appearance.BackColor = System.Drawing.Color.White
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(391, 120)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnHPI)
        Me.Controls.Add(Me.btnViewHPI)
        Me.Controls.Add(Me.DmsTextBox42)
        Me.Controls.Add(Me.Label62)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmVehicleProvenance.IconOptions.Icon"), System.Drawing.Icon)
        Me.IconOptions.SvgImage = CType(resources.GetObject("frmVehicleProvenance.IconOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frmVehicleProvenance"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frmVehicleProvenance"
        Me.Controls.SetChildIndex(Me.Label62, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox42, 0)
        Me.Controls.SetChildIndex(Me.btnViewHPI, 0)
        Me.Controls.SetChildIndex(Me.btnHPI, 0)
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnHPI As DorleVo.DmsButton
    Friend WithEvents btnViewHPI As DorleVo.DmsButton
    Friend WithEvents DmsTextBox42 As DorleVo.DmsTextBox
    Friend WithEvents Label62 As DorleVo.DmsLabel
    Friend WithEvents btnClose As DorleVo.DmsButton
End Class
