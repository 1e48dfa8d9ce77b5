<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmWarrantyCompany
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
        Me.lblWarrantyCompany = New DorleVo.DmsLabel()
        Me.txtWarrantyCompany = New DorleVo.DmsTextBox()
        Me.btnOk = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.SuspendLayout()
        '
        'lblWarrantyCompany
        '
        Me.lblWarrantyCompany.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblWarrantyCompany.ImageAlign = Nothing
        Me.lblWarrantyCompany.Location = New System.Drawing.Point(16, 26)
        Me.lblWarrantyCompany.Name = "lblWarrantyCompany"
        Me.lblWarrantyCompany.Size = New System.Drawing.Size(103, 13)
        Me.lblWarrantyCompany.TabIndex = 0
        Me.lblWarrantyCompany.Text = "Warranty Company:"
        Me.lblWarrantyCompany.TextAlign = Nothing
        '
        'txtWarrantyCompany
        '
        Me.txtWarrantyCompany.AIPrompt = ""
        Me.txtWarrantyCompany.Amc = 1
        Me.txtWarrantyCompany.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtWarrantyCompany.DmsDataControl = Nothing
        Me.txtWarrantyCompany.HintText = ""
        Me.txtWarrantyCompany.IsModified = False
        Me.txtWarrantyCompany.IsSage = False
        Me.txtWarrantyCompany.Location = New System.Drawing.Point(128, 22)
        Me.txtWarrantyCompany.MultiLine = False
        Me.txtWarrantyCompany.MultiLineSeperator = "ü"
        Me.txtWarrantyCompany.Name = "txtWarrantyCompany"
        Me.txtWarrantyCompany.Password = False
        Me.txtWarrantyCompany.ReadOnly = False
        Me.txtWarrantyCompany.RecordName = "tmp"
        Me.txtWarrantyCompany.SelectionStart = 0
        Me.txtWarrantyCompany.Size = New System.Drawing.Size(280, 26)
        Me.txtWarrantyCompany.Svmc = 0
        Me.txtWarrantyCompany.TabIndex = 1
        Me.txtWarrantyCompany.Type = DorleVo.DmsTextBox.DataType.Text
        Me.txtWarrantyCompany.Vmc = 0
        Me.txtWarrantyCompany.WordWrap = False
        '
        'btnOk
        '
        Me.btnOk.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnOk.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnOk.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnOk.Appearance.Options.UseBackColor = True
        Me.btnOk.Appearance.Options.UseBorderColor = True
        Me.btnOk.Appearance.Options.UseForeColor = True
        Me.btnOk.Appearance.Options.UseTextOptions = True
        Me.btnOk.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnOk.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnOk.AppearanceHovered.Options.UseBackColor = True
        Me.btnOk.AppearanceHovered.Options.UseForeColor = True
        Me.btnOk.DefaultButton = True
        Me.btnOk.DmsDataControl = Nothing
        Me.btnOk.Location = New System.Drawing.Point(252, 64)
        Me.btnOk.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnOk.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 2
        Me.btnOk.Text = "Ok"
        Me.btnOk.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnCancel.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnCancel.Appearance.Options.UseBackColor = True
        Me.btnCancel.Appearance.Options.UseBorderColor = True
        Me.btnCancel.Appearance.Options.UseForeColor = True
        Me.btnCancel.Appearance.Options.UseTextOptions = True
        Me.btnCancel.AppearanceHovered.BackColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(135, Byte), Integer))
        Me.btnCancel.AppearanceHovered.ForeColor = System.Drawing.Color.White
        Me.btnCancel.AppearanceHovered.Options.UseBackColor = True
        Me.btnCancel.AppearanceHovered.Options.UseForeColor = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DmsDataControl = Nothing
        Me.btnCancel.Location = New System.Drawing.Point(333, 64)
        Me.btnCancel.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnCancel.LookAndFeel.UseDefaultLookAndFeel = False
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'frmWarrantyCompany
        '
        Me.Appearance.BackColor = System.Drawing.Color.AliceBlue
        Me.Appearance.Options.UseBackColor = True
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 100)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.txtWarrantyCompany)
        Me.Controls.Add(Me.lblWarrantyCompany)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmWarrantyCompany"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Warranty Company"
        Me.Controls.SetChildIndex(Me.lblWarrantyCompany, 0)
        Me.Controls.SetChildIndex(Me.txtWarrantyCompany, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblWarrantyCompany As DorleVo.DmsLabel
    Friend WithEvents txtWarrantyCompany As DorleVo.DmsTextBox
    Friend WithEvents btnOk As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton
End Class
