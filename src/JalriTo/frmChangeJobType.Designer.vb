<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChangeJobType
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmChangeJobType))
        Me.LabServ = New System.Windows.Forms.Label()
        Me.TextSer = New System.Windows.Forms.TextBox()
        Me.TextMOT = New System.Windows.Forms.TextBox()
        Me.LabMOT = New System.Windows.Forms.Label()
        Me.TextVHC = New System.Windows.Forms.TextBox()
        Me.LabVHC = New System.Windows.Forms.Label()
        Me.TextPMI = New System.Windows.Forms.TextBox()
        Me.LabPMI = New System.Windows.Forms.Label()
        Me.TextVOSA = New System.Windows.Forms.TextBox()
        Me.LabVOSA = New System.Windows.Forms.Label()
        Me.Combotype = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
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
        'LabServ
        '
        Me.LabServ.AutoSize = True
        Me.LabServ.Location = New System.Drawing.Point(22, 19)
        Me.LabServ.Name = "LabServ"
        Me.LabServ.Size = New System.Drawing.Size(68, 13)
        Me.LabServ.TabIndex = 2
        Me.LabServ.Text = "Next Service"
        '
        'TextSer
        '
        Me.TextSer.Location = New System.Drawing.Point(25, 35)
        Me.TextSer.Name = "TextSer"
        Me.TextSer.ReadOnly = True
        Me.TextSer.Size = New System.Drawing.Size(100, 20)
        Me.TextSer.TabIndex = 3
        '
        'TextMOT
        '
        Me.TextMOT.Location = New System.Drawing.Point(198, 35)
        Me.TextMOT.Name = "TextMOT"
        Me.TextMOT.ReadOnly = True
        Me.TextMOT.Size = New System.Drawing.Size(100, 20)
        Me.TextMOT.TabIndex = 5
        '
        'LabMOT
        '
        Me.LabMOT.AutoSize = True
        Me.LabMOT.Location = New System.Drawing.Point(195, 19)
        Me.LabMOT.Name = "LabMOT"
        Me.LabMOT.Size = New System.Drawing.Size(56, 13)
        Me.LabMOT.TabIndex = 4
        Me.LabMOT.Text = "Next MOT"
        '
        'TextVHC
        '
        Me.TextVHC.Location = New System.Drawing.Point(25, 88)
        Me.TextVHC.Name = "TextVHC"
        Me.TextVHC.ReadOnly = True
        Me.TextVHC.Size = New System.Drawing.Size(100, 20)
        Me.TextVHC.TabIndex = 7
        '
        'LabVHC
        '
        Me.LabVHC.AutoSize = True
        Me.LabVHC.Location = New System.Drawing.Point(22, 72)
        Me.LabVHC.Name = "LabVHC"
        Me.LabVHC.Size = New System.Drawing.Size(54, 13)
        Me.LabVHC.TabIndex = 6
        Me.LabVHC.Text = "Next VHC"
        '
        'TextPMI
        '
        Me.TextPMI.Location = New System.Drawing.Point(198, 88)
        Me.TextPMI.Name = "TextPMI"
        Me.TextPMI.ReadOnly = True
        Me.TextPMI.Size = New System.Drawing.Size(100, 20)
        Me.TextPMI.TabIndex = 9
        '
        'LabPMI
        '
        Me.LabPMI.AutoSize = True
        Me.LabPMI.Location = New System.Drawing.Point(195, 72)
        Me.LabPMI.Name = "LabPMI"
        Me.LabPMI.Size = New System.Drawing.Size(51, 13)
        Me.LabPMI.TabIndex = 8
        Me.LabPMI.Text = "Next PMI"
        '
        'TextVOSA
        '
        Me.TextVOSA.Location = New System.Drawing.Point(25, 143)
        Me.TextVOSA.Name = "TextVOSA"
        Me.TextVOSA.ReadOnly = True
        Me.TextVOSA.Size = New System.Drawing.Size(100, 20)
        Me.TextVOSA.TabIndex = 11
        '
        'LabVOSA
        '
        Me.LabVOSA.AutoSize = True
        Me.LabVOSA.Location = New System.Drawing.Point(22, 127)
        Me.LabVOSA.Name = "LabVOSA"
        Me.LabVOSA.Size = New System.Drawing.Size(61, 13)
        Me.LabVOSA.TabIndex = 10
        Me.LabVOSA.Text = "Next VOSA"
        '
        'Combotype
        '
        Me.Combotype.FormattingEnabled = True
        Me.Combotype.Location = New System.Drawing.Point(177, 143)
        Me.Combotype.Name = "Combotype"
        Me.Combotype.Size = New System.Drawing.Size(121, 21)
        Me.Combotype.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(174, 127)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Change Job Type to"
        '
        'ButtonOK
        '
        Me.ButtonOK.Location = New System.Drawing.Point(223, 228)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOK.TabIndex = 14
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(25, 228)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 15
        Me.Button2.Text = "Cancel"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'frmChangeJobType
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(317, 265)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Combotype)
        Me.Controls.Add(Me.TextVOSA)
        Me.Controls.Add(Me.LabVOSA)
        Me.Controls.Add(Me.TextPMI)
        Me.Controls.Add(Me.LabPMI)
        Me.Controls.Add(Me.TextVHC)
        Me.Controls.Add(Me.LabVHC)
        Me.Controls.Add(Me.TextMOT)
        Me.Controls.Add(Me.LabMOT)
        Me.Controls.Add(Me.TextSer)
        Me.Controls.Add(Me.LabServ)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmChangeJobType"
        Me.Text = "Change Job Type"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.LabServ, 0)
        Me.Controls.SetChildIndex(Me.TextSer, 0)
        Me.Controls.SetChildIndex(Me.LabMOT, 0)
        Me.Controls.SetChildIndex(Me.TextMOT, 0)
        Me.Controls.SetChildIndex(Me.LabVHC, 0)
        Me.Controls.SetChildIndex(Me.TextVHC, 0)
        Me.Controls.SetChildIndex(Me.LabPMI, 0)
        Me.Controls.SetChildIndex(Me.TextPMI, 0)
        Me.Controls.SetChildIndex(Me.LabVOSA, 0)
        Me.Controls.SetChildIndex(Me.TextVOSA, 0)
        Me.Controls.SetChildIndex(Me.Combotype, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.ButtonOK, 0)
        Me.Controls.SetChildIndex(Me.Button2, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabServ As Label
    Friend WithEvents TextSer As TextBox
    Friend WithEvents TextMOT As TextBox
    Friend WithEvents LabMOT As Label
    Friend WithEvents TextVHC As TextBox
    Friend WithEvents LabVHC As Label
    Friend WithEvents TextPMI As TextBox
    Friend WithEvents LabPMI As Label
    Friend WithEvents TextVOSA As TextBox
    Friend WithEvents LabVOSA As Label
    Friend WithEvents Combotype As ComboBox
    Friend WithEvents Label1 As Label
    Friend WithEvents ButtonOK As Button
    Friend WithEvents Button2 As Button
End Class
