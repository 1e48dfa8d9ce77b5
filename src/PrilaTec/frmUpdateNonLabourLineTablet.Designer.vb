<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUpdateNonLabourLineTablet
    Inherits TalvoTia.frmDmsBaseTouch

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.txtDescription = New DorleVo.DmsTextBoxMultilineTablet()
        Me.txtTime = New DorleVo.DmsTextBoxTablet()
        Me.txtPrice = New DorleVo.DmsTextBoxTablet()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.txtAuthorised = New DorleVo.DmsCheckBoxTablet()
        Me.btnOk = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout
        '
        'Label1
        '
        Me.Label1.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17!)
        Me.Label1.Appearance.Options.UseFont = true
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(19, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 31)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Description"
        Me.Label1.TextAlign = Nothing
        '
        'DmsLabel1
        '
        Me.DmsLabel1.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17!)
        Me.DmsLabel1.Appearance.Options.UseFont = true
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(19, 257)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(48, 31)
        Me.DmsLabel1.TabIndex = 3
        Me.DmsLabel1.Text = "Time"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'txtDescription
        '
        Me.txtDescription.Amc = 8
        Me.txtDescription.BackColor = System.Drawing.Color.FromArgb(CType(CType(233,Byte),Integer), CType(CType(237,Byte),Integer), CType(CType(241,Byte),Integer))
        Me.txtDescription.Font = New System.Drawing.Font("Segoe UI Light", 17!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtDescription.IsSage = false
        Me.txtDescription.Location = New System.Drawing.Point(175, 19)
        Me.txtDescription.Margin = New System.Windows.Forms.Padding(6, 7, 6, 7)
        Me.txtDescription.MultiLine = false
        Me.txtDescription.MultiLineSeperator = "~"
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.RecordName = "JobCard"
        Me.txtDescription.SelectionStart = 0
        Me.txtDescription.Size = New System.Drawing.Size(575, 218)
        Me.txtDescription.Svmc = 0
        Me.txtDescription.TabIndex = 4
        Me.txtDescription.Type = DorleVo.DmsTextBoxMultilineTablet.DataType.Full
        Me.txtDescription.Vmc = 0
        '
        'txtTime
        '
        Me.txtTime.Amc = 9
        Me.txtTime.BackColor = System.Drawing.Color.FromArgb(CType(CType(233,Byte),Integer), CType(CType(237,Byte),Integer), CType(CType(241,Byte),Integer))
        Me.txtTime.Font = New System.Drawing.Font("Segoe UI Light", 17!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtTime.Location = New System.Drawing.Point(175, 254)
        Me.txtTime.MaximumSize = New System.Drawing.Size(650, 38)
        Me.txtTime.Name = "txtTime"
        Me.txtTime.RecordName = "JobCard"
        Me.txtTime.SelectionStart = 0
        Me.txtTime.Size = New System.Drawing.Size(189, 38)
        Me.txtTime.Svmc = 0
        Me.txtTime.TabIndex = 340
        Me.txtTime.Type = DorleVo.DmsTextBoxTablet.DataType.UnsignedReal
        Me.txtTime.Vmc = 1
        '
        'txtPrice
        '
        Me.txtPrice.Amc = 11
        Me.txtPrice.BackColor = System.Drawing.Color.FromArgb(CType(CType(233,Byte),Integer), CType(CType(237,Byte),Integer), CType(CType(241,Byte),Integer))
        Me.txtPrice.Font = New System.Drawing.Font("Segoe UI Light", 17!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.txtPrice.Location = New System.Drawing.Point(175, 307)
        Me.txtPrice.MaximumSize = New System.Drawing.Size(650, 38)
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.RecordName = "JobCard"
        Me.txtPrice.SelectionStart = 0
        Me.txtPrice.Size = New System.Drawing.Size(189, 38)
        Me.txtPrice.Svmc = 0
        Me.txtPrice.TabIndex = 341
        Me.txtPrice.Type = DorleVo.DmsTextBoxTablet.DataType.UnsignedReal
        Me.txtPrice.Vmc = 1
        '
        'DmsLabel2
        '
        Me.DmsLabel2.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17!)
        Me.DmsLabel2.Appearance.Options.UseFont = true
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(19, 311)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(48, 31)
        Me.DmsLabel2.TabIndex = 342
        Me.DmsLabel2.Text = "Price"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'txtAuthorised
        '
        Me.txtAuthorised.Amc = 55
        Me.txtAuthorised.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.txtAuthorised.Appearance.Options.UseBackColor = true
        Me.txtAuthorised.Caption = "Authorised?"
        Me.txtAuthorised.Checked = false
        Me.txtAuthorised.CheckState = false
        Me.txtAuthorised.Location = New System.Drawing.Point(16, 358)
        Me.txtAuthorised.LookAndFeel.SkinName = "Office 2016 Colorful"
        Me.txtAuthorised.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.txtAuthorised.LookAndFeel.UseDefaultLookAndFeel = true
        Me.txtAuthorised.Name = "txtAuthorised"
        Me.txtAuthorised.RecordName = "JobCard"
        Me.txtAuthorised.Size = New System.Drawing.Size(271, 46)
        Me.txtAuthorised.Svmc = 0
        Me.txtAuthorised.TabIndex = 343
        Me.txtAuthorised.Vmc = 0
        '
        'btnOk
        '
        Me.btnOk.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17!)
        Me.btnOk.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(64,Byte),Integer), CType(CType(0,Byte),Integer))
        Me.btnOk.Appearance.Options.UseFont = true
        Me.btnOk.Appearance.Options.UseForeColor = true
        Me.btnOk.Location = New System.Drawing.Point(556, 407)
        Me.btnOk.LookAndFeel.SkinMaskColor = System.Drawing.Color.Green
        Me.btnOk.LookAndFeel.UseDefaultLookAndFeel = true
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(194, 38)
        Me.btnOk.TabIndex = 344
        Me.btnOk.Text = "Ok"
        '
        'frmUpdateNonLabourLineTablet
        '
        Me.Appearance.Options.UseFont = true
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(768, 458)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.txtAuthorised)
        Me.Controls.Add(Me.DmsLabel2)
        Me.Controls.Add(Me.txtPrice)
        Me.Controls.Add(Me.txtTime)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.Label1)
        Me.LookAndFeel.SkinName = "Office 2016 Colorful"
        Me.LookAndFeel.TouchScaleFactor = 1!
        Me.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.LookAndFeel.UseDefaultLookAndFeel = true
        Me.Name = "frmUpdateNonLabourLineTablet"
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents txtDescription As DorleVo.DmsTextBoxMultilineTablet
    Friend WithEvents txtTime As DorleVo.DmsTextBoxTablet
    Friend WithEvents txtPrice As DorleVo.DmsTextBoxTablet
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents txtAuthorised As DorleVo.DmsCheckBoxTablet
    Friend WithEvents btnOk As DevExpress.XtraEditors.SimpleButton
End Class
