<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAddService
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddService))
        Me.btnSave = New DorleVo.DmsButton()
        Me.txtTerm = New DorleVo.DmsTextBox()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.txtAccDescription = New DorleVo.DmsTextBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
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
        'btnSave
        '
        Me.btnSave.DefaultButton = False
        Me.btnSave.DmsDataControl = Nothing
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(223, 94)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 11
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'txtTerm
        '
        Me.txtTerm.AIPrompt = ""
        Me.txtTerm.Amc = 2
        Me.txtTerm.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtTerm.DmsDataControl = Nothing
        Me.txtTerm.IsModified = False
        Me.txtTerm.IsSage = False
        Me.txtTerm.Location = New System.Drawing.Point(12, 91)
        Me.txtTerm.MultiLine = False
        Me.txtTerm.MultiLineSeperator = "ü"
        Me.txtTerm.Name = "txtTerm"
        Me.txtTerm.Password = False
        Me.txtTerm.RecordName = "tmp"
        Me.txtTerm.SelectionStart = 0
        Me.txtTerm.Size = New System.Drawing.Size(73, 26)
        Me.txtTerm.Svmc = 0
        Me.txtTerm.TabIndex = 10
        Me.txtTerm.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtTerm.Vmc = 0
        Me.txtTerm.WordWrap = False
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(12, 72)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(73, 13)
        Me.DmsLabel2.TabIndex = 9
        Me.DmsLabel2.Text = "Term in Months"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'txtAccDescription
        '
        Me.txtAccDescription.AIPrompt = ""
        Me.txtAccDescription.Amc = 1
        Me.txtAccDescription.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtAccDescription.DmsDataControl = Nothing
        Me.txtAccDescription.IsModified = False
        Me.txtAccDescription.IsSage = False
        Me.txtAccDescription.Location = New System.Drawing.Point(12, 31)
        Me.txtAccDescription.MultiLine = False
        Me.txtAccDescription.MultiLineSeperator = "ü"
        Me.txtAccDescription.Name = "txtAccDescription"
        Me.txtAccDescription.Password = False
        Me.txtAccDescription.RecordName = "tmp"
        Me.txtAccDescription.SelectionStart = 0
        Me.txtAccDescription.Size = New System.Drawing.Size(286, 26)
        Me.txtAccDescription.Svmc = 0
        Me.txtAccDescription.TabIndex = 8
        Me.txtAccDescription.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtAccDescription.Vmc = 0
        Me.txtAccDescription.WordWrap = False
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(12, 12)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(118, 13)
        Me.DmsLabel1.TabIndex = 7
        Me.DmsLabel1.Text = "Description of Accessory"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'frmAddService
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(328, 138)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.txtTerm)
        Me.Controls.Add(Me.DmsLabel2)
        Me.Controls.Add(Me.txtAccDescription)
        Me.Controls.Add(Me.DmsLabel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmAddService.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmAddService"
        Me.Text = "Add Service Plan Product"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.txtAccDescription, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel2, 0)
        Me.Controls.SetChildIndex(Me.txtTerm, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents txtTerm As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents txtAccDescription As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
End Class
