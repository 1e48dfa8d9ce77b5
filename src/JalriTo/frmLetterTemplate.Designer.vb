<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLetterTemplate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLetterTemplate))
        Me.template = New System.Windows.Forms.ComboBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.TestButton = New DorleVo.DmsButton()
        Me.InfoLabel = New System.Windows.Forms.Label()
        Me.DocMailRadio = New System.Windows.Forms.RadioButton()
        Me.PrintingRadio = New System.Windows.Forms.RadioButton()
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
        'template
        '
        Me.template.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.template.FormattingEnabled = True
        Me.template.Items.AddRange(New Object() {"SERVICE", "MOT", "SERVICE/MOT"})
        Me.template.Location = New System.Drawing.Point(12, 32)
        Me.template.Name = "template"
        Me.template.Size = New System.Drawing.Size(192, 21)
        Me.template.TabIndex = 65
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(13, 13)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(84, 13)
        Me.DmsLabel1.TabIndex = 64
        Me.DmsLabel1.Text = "Type of Template"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'TestButton
        '
        Me.TestButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestButton.Appearance.Options.UseFont = True
        Me.TestButton.DefaultButton = False
        Me.TestButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TestButton.ImageOptions.Image = CType(resources.GetObject("TestButton.ImageOptions.Image"), System.Drawing.Image)
        Me.TestButton.Location = New System.Drawing.Point(13, 81)
        Me.TestButton.Name = "TestButton"
        Me.TestButton.Size = New System.Drawing.Size(111, 33)
        Me.TestButton.TabIndex = 67
        Me.TestButton.Text = "Open Letter"
        Me.TestButton.UseVisualStyleBackColor = False
        '
        'InfoLabel
        '
        Me.InfoLabel.AutoSize = True
        Me.InfoLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InfoLabel.ForeColor = System.Drawing.Color.Red
        Me.InfoLabel.Location = New System.Drawing.Point(-5, 186)
        Me.InfoLabel.Name = "InfoLabel"
        Me.InfoLabel.Size = New System.Drawing.Size(801, 31)
        Me.InfoLabel.TabIndex = 68
        Me.InfoLabel.Text = "Need to be closed MS Word to continue working in Navigator"
        Me.InfoLabel.Visible = False
        '
        'DocMailRadio
        '
        Me.DocMailRadio.AutoSize = True
        Me.DocMailRadio.Checked = True
        Me.DocMailRadio.Location = New System.Drawing.Point(286, 32)
        Me.DocMailRadio.Name = "DocMailRadio"
        Me.DocMailRadio.Size = New System.Drawing.Size(116, 17)
        Me.DocMailRadio.TabIndex = 69
        Me.DocMailRadio.TabStop = True
        Me.DocMailRadio.Text = "DocMail Templates"
        Me.DocMailRadio.UseVisualStyleBackColor = True
        '
        'PrintingRadio
        '
        Me.PrintingRadio.AutoSize = True
        Me.PrintingRadio.Location = New System.Drawing.Point(286, 70)
        Me.PrintingRadio.Name = "PrintingRadio"
        Me.PrintingRadio.Size = New System.Drawing.Size(112, 17)
        Me.PrintingRadio.TabIndex = 70
        Me.PrintingRadio.Text = "Printing Templates"
        Me.PrintingRadio.UseVisualStyleBackColor = True
        '
        'frmLetterTemplate
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.PrintingRadio)
        Me.Controls.Add(Me.DocMailRadio)
        Me.Controls.Add(Me.InfoLabel)
        Me.Controls.Add(Me.TestButton)
        Me.Controls.Add(Me.template)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Name = "frmLetterTemplate"
        Me.Text = "frmLetterTemplate"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.template, 0)
        Me.Controls.SetChildIndex(Me.TestButton, 0)
        Me.Controls.SetChildIndex(Me.InfoLabel, 0)
        Me.Controls.SetChildIndex(Me.DocMailRadio, 0)
        Me.Controls.SetChildIndex(Me.PrintingRadio, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents template As System.Windows.Forms.ComboBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents TestButton As DorleVo.DmsButton
    Friend WithEvents InfoLabel As Label
    Protected Friend WithEvents DocMailRadio As RadioButton
    Friend WithEvents PrintingRadio As RadioButton
End Class
