<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWorkType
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmWorkType))
        Me.lblTypeName = New DorleVo.DmsLabel()
        Me.txtTypeName = New DorleVo.DmsTextBox()
        Me.lblTypeColour = New DorleVo.DmsLabel()
        Me.clrTypeColour = New DevExpress.XtraEditors.ColorPickEdit()
        Me.btnSave = New DorleVo.DmsButton()
        CType(Me.clrTypeColour.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'lblTypeName
        '
        Me.lblTypeName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTypeName.ImageAlign = Nothing
        Me.lblTypeName.Location = New System.Drawing.Point(27, 21)
        Me.lblTypeName.Name = "lblTypeName"
        Me.lblTypeName.Size = New System.Drawing.Size(74, 13)
        Me.lblTypeName.TabIndex = 2
        Me.lblTypeName.Text = "Job Type Name"
        Me.lblTypeName.TextAlign = Nothing
        '
        'txtTypeName
        '
        Me.txtTypeName.AIPrompt = ""
        Me.txtTypeName.Amc = 1
        Me.txtTypeName.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtTypeName.DmsDataControl = Nothing
        Me.txtTypeName.IsModified = False
        Me.txtTypeName.IsSage = False
        Me.txtTypeName.Location = New System.Drawing.Point(27, 40)
        Me.txtTypeName.MultiLine = False
        Me.txtTypeName.MultiLineSeperator = "ü"
        Me.txtTypeName.Name = "txtTypeName"
        Me.txtTypeName.Password = False
        Me.txtTypeName.RecordName = "tmp"
        Me.txtTypeName.SelectionStart = 0
        Me.txtTypeName.Size = New System.Drawing.Size(272, 26)
        Me.txtTypeName.Svmc = 0
        Me.txtTypeName.TabIndex = 3
        Me.txtTypeName.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtTypeName.Vmc = 0
        Me.txtTypeName.WordWrap = False
        '
        'lblTypeColour
        '
        Me.lblTypeColour.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblTypeColour.ImageAlign = Nothing
        Me.lblTypeColour.Location = New System.Drawing.Point(27, 87)
        Me.lblTypeColour.Name = "lblTypeColour"
        Me.lblTypeColour.Size = New System.Drawing.Size(78, 13)
        Me.lblTypeColour.TabIndex = 4
        Me.lblTypeColour.Text = "Job Type Colour"
        Me.lblTypeColour.TextAlign = Nothing
        '
        'clrTypeColour
        '
        Me.clrTypeColour.EditValue = System.Drawing.Color.Empty
        Me.clrTypeColour.Location = New System.Drawing.Point(27, 106)
        Me.clrTypeColour.Name = "clrTypeColour"
        Me.clrTypeColour.Properties.AutomaticColor = System.Drawing.Color.Black
        Me.clrTypeColour.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(Global.DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.clrTypeColour.Size = New System.Drawing.Size(100, 20)
        Me.clrTypeColour.TabIndex = 5
        '
        'btnSave
        '
        Me.btnSave.DefaultButton = False
        Me.btnSave.DmsDataControl = Nothing
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(224, 104)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 6
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'frmWorkType
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(341, 153)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.clrTypeColour)
        Me.Controls.Add(Me.lblTypeColour)
        Me.Controls.Add(Me.txtTypeName)
        Me.Controls.Add(Me.lblTypeName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmWorkType.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmWorkType"
        Me.Text = "Edit Job Type"
        Me.Controls.SetChildIndex(Me.lblTypeName, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.txtTypeName, 0)
        Me.Controls.SetChildIndex(Me.lblTypeColour, 0)
        Me.Controls.SetChildIndex(Me.clrTypeColour, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        CType(Me.clrTypeColour.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblTypeName As DorleVo.DmsLabel
    Friend WithEvents txtTypeName As DorleVo.DmsTextBox
    Friend WithEvents lblTypeColour As DorleVo.DmsLabel
    Friend WithEvents clrTypeColour As DevExpress.XtraEditors.ColorPickEdit
    Friend WithEvents btnSave As DorleVo.DmsButton
End Class
