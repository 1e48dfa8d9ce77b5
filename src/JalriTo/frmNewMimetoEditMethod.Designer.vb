Partial Class frmNewMimetoEditMethod
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents chkActive As System.Windows.Forms.CheckBox
    Friend WithEvents txtDays As DorleVo.DmsTextBox
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents txtDesc As DorleVo.DmsTextBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewMimetoEditMethod))
        Me.Label1 = New DorleVo.DmsLabel
        Me.chkActive = New System.Windows.Forms.CheckBox
        Me.txtDays = New DorleVo.DmsTextBox
        Me.DmsButton1 = New DorleVo.DmsButton
        Me.DmsButton2 = New DorleVo.DmsButton
        Me.Label2 = New DorleVo.DmsLabel
        Me.txtDesc = New DorleVo.DmsTextBox
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 122)
        Me.StatusBar1.Size = New System.Drawing.Size(242, 8)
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
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 48)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Lead Days"
        Me.Label1.TextAlign = Nothing
        '
        'chkActive
        '
        Me.chkActive.Location = New System.Drawing.Point(160, 48)
        Me.chkActive.Name = "chkActive"
        Me.chkActive.Size = New System.Drawing.Size(56, 24)
        Me.chkActive.TabIndex = 2
        Me.chkActive.Text = "Active"
        '
        'txtDays
        '
        Me.txtDays.Amc = 1
        Me.txtDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDays.IsSage = False
        Me.txtDays.Location = New System.Drawing.Point(80, 48)
        Me.txtDays.MultiLine = False
        Me.txtDays.MultiLineSeperator = "ü"
        Me.txtDays.Name = "txtDays"
        Me.txtDays.Password = False
        Me.txtDays.RecordName = "edit"
        Me.txtDays.SelectionStart = CType(0, Object)
        Me.txtDays.Size = New System.Drawing.Size(64, 24)
        Me.txtDays.Svmc = 0
        Me.txtDays.TabIndex = 3
        Me.txtDays.Type = DorleVo.DmsTextBox.DataType.R09
        Me.txtDays.Vmc = 0
        '
        'DmsButton1
        '
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(64, 80)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(72, 24)
        Me.DmsButton1.TabIndex = 4
        Me.DmsButton1.Text = "Cancel"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'DmsButton2
        '
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(144, 80)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(72, 24)
        Me.DmsButton2.TabIndex = 5
        Me.DmsButton2.Text = "OK"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(8, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Description"
        Me.Label2.TextAlign = Nothing
        '
        'txtDesc
        '
        Me.txtDesc.Amc = 2
        Me.txtDesc.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDesc.IsSage = False
        Me.txtDesc.Location = New System.Drawing.Point(80, 16)
        Me.txtDesc.MultiLine = False
        Me.txtDesc.MultiLineSeperator = "ü"
        Me.txtDesc.Name = "txtDesc"
        Me.txtDesc.Password = False
        Me.txtDesc.RecordName = "edit"
        Me.txtDesc.SelectionStart = CType(0, Object)
        Me.txtDesc.Size = New System.Drawing.Size(136, 24)
        Me.txtDesc.Svmc = 0
        Me.txtDesc.TabIndex = 7
        Me.txtDesc.Type = DorleVo.DmsTextBox.DataType.ALPHA
        Me.txtDesc.Vmc = 0
        '
        'frmNewMimetoEditMethod
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(242, 128)
        Me.Controls.Add(Me.txtDesc)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DmsButton2)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.txtDays)
        Me.Controls.Add(Me.chkActive)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmNewMimetoEditMethod"
        Me.Text = "Method Edit"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.chkActive, 0)
        Me.Controls.SetChildIndex(Me.txtDays, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.DmsButton2, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.txtDesc, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
