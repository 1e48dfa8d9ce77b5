<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmQualaVelEditCosts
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmQualaVelEditCosts))
        Me.btnOk = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.QualaVelService1 = New MinoZa.vrm2.QualaVelWebService.QualaVelService()
        Me.SolrifenTextBox1 = New DorleVo.DmsTextBox()
        Me.SolrifenTextBox2 = New DorleVo.DmsTextBox()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 578)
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
        'btnOk
        '
        Me.btnOk.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOk.Appearance.Options.UseFont = True
        Me.btnOk.DefaultButton = True
        Me.btnOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOk.Location = New System.Drawing.Point(37, 64)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 3
        Me.btnOk.Text = "Ok"
        Me.btnOk.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(118, 64)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 4
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(51, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 13)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "Sale"
        Me.Label3.TextAlign = Nothing
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(155, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(22, 13)
        Me.Label4.TabIndex = 31
        Me.Label4.Text = "Cost"
        Me.Label4.TextAlign = Nothing
        '
        'QualaVelService1
        '
        Me.QualaVelService1.Credentials = Nothing
        Me.QualaVelService1.Url = "http://vrm2.vehicledata.example/QualaVelService.asmx"
        Me.QualaVelService1.UseDefaultCredentials = False
        '
        'SolrifenTextBox1
        '
        Me.SolrifenTextBox1.Amc = 1
        Me.SolrifenTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolrifenTextBox1.Appearance.Options.UseFont = True
        Me.SolrifenTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.SolrifenTextBox1.DmsDataControl = Nothing
        Me.SolrifenTextBox1.IsModified = False
        Me.SolrifenTextBox1.IsSage = False
        Me.SolrifenTextBox1.Location = New System.Drawing.Point(12, 26)
        Me.SolrifenTextBox1.MultiLine = False
        Me.SolrifenTextBox1.MultiLineSeperator = "ü"
        Me.SolrifenTextBox1.Name = "SolrifenTextBox1"
        Me.SolrifenTextBox1.Password = False
        Me.SolrifenTextBox1.RecordName = "edits"
        Me.SolrifenTextBox1.SelectionStart = 0
        Me.SolrifenTextBox1.Size = New System.Drawing.Size(100, 24)
        Me.SolrifenTextBox1.Svmc = 0
        Me.SolrifenTextBox1.TabIndex = 1
        Me.SolrifenTextBox1.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.SolrifenTextBox1.Vmc = 0
        '
        'SolrifenTextBox2
        '
        Me.SolrifenTextBox2.Amc = 2
        Me.SolrifenTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SolrifenTextBox2.Appearance.Options.UseFont = True
        Me.SolrifenTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.SolrifenTextBox2.DmsDataControl = Nothing
        Me.SolrifenTextBox2.IsModified = False
        Me.SolrifenTextBox2.IsSage = False
        Me.SolrifenTextBox2.Location = New System.Drawing.Point(118, 26)
        Me.SolrifenTextBox2.MultiLine = False
        Me.SolrifenTextBox2.MultiLineSeperator = "ü"
        Me.SolrifenTextBox2.Name = "SolrifenTextBox2"
        Me.SolrifenTextBox2.Password = False
        Me.SolrifenTextBox2.RecordName = "edits"
        Me.SolrifenTextBox2.SelectionStart = 0
        Me.SolrifenTextBox2.Size = New System.Drawing.Size(100, 24)
        Me.SolrifenTextBox2.Svmc = 0
        Me.SolrifenTextBox2.TabIndex = 2
        Me.SolrifenTextBox2.Type = DorleVo.DmsTextBox.DataType.Currency
        Me.SolrifenTextBox2.Vmc = 0
        '
        'frmQualaVelEditCosts
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(234, 110)
        Me.ControlBox = False
        Me.Controls.Add(Me.SolrifenTextBox2)
        Me.Controls.Add(Me.SolrifenTextBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmQualaVelEditCosts"
        Me.Text = "Edit Costs"
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.SolrifenTextBox1, 0)
        Me.Controls.SetChildIndex(Me.SolrifenTextBox2, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnOk As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents QualaVelService1 As MinoZa.vrm2.QualaVelWebService.QualaVelService
    Friend WithEvents SolrifenTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents SolrifenTextBox2 As DorleVo.DmsTextBox
End Class
