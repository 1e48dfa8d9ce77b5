<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBodyshopAddlChargeTablet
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
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnUpdate = New DevExpress.XtraEditors.SimpleButton()
        Me.txtCharge = New DorleVo.DmsTextBoxTablet()
        Me.txtDescription = New DorleVo.DmsTextBoxTablet()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Label1.Appearance.Options.UseFont = True
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(23, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 31)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Description"
        Me.Label1.TextAlign = Nothing
        '
        'DmsLabel1
        '
        Me.DmsLabel1.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.DmsLabel1.Appearance.Options.UseFont = True
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(23, 67)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(70, 31)
        Me.DmsLabel1.TabIndex = 2
        Me.DmsLabel1.Text = "Charge"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'btnDelete
        '
        Me.btnDelete.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnDelete.Appearance.ForeColor = System.Drawing.Color.Maroon
        Me.btnDelete.Appearance.Options.UseFont = True
        Me.btnDelete.Appearance.Options.UseForeColor = True
        Me.btnDelete.Location = New System.Drawing.Point(340, 130)
        Me.btnDelete.LookAndFeel.SkinMaskColor = System.Drawing.Color.Red
        Me.btnDelete.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(194, 38)
        Me.btnDelete.TabIndex = 337
        Me.btnDelete.Text = "Delete"
        '
        'btnUpdate
        '
        Me.btnUpdate.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.btnUpdate.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnUpdate.Appearance.Options.UseFont = True
        Me.btnUpdate.Appearance.Options.UseForeColor = True
        Me.btnUpdate.Location = New System.Drawing.Point(573, 130)
        Me.btnUpdate.LookAndFeel.SkinMaskColor = System.Drawing.Color.Green
        Me.btnUpdate.LookAndFeel.UseDefaultLookAndFeel = True
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(194, 38)
        Me.btnUpdate.TabIndex = 336
        Me.btnUpdate.Text = "Update"
        '
        'txtCharge
        '
        Me.txtCharge.Amc = 192
        Me.txtCharge.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.txtCharge.DmsDataControl = Nothing
        Me.txtCharge.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCharge.Location = New System.Drawing.Point(181, 67)
        Me.txtCharge.MaximumSize = New System.Drawing.Size(650, 38)
        Me.txtCharge.Name = "txtCharge"
        Me.txtCharge.RecordName = "JobCard"
        Me.txtCharge.SelectionStart = 0
        Me.txtCharge.Size = New System.Drawing.Size(189, 38)
        Me.txtCharge.Svmc = 0
        Me.txtCharge.TabIndex = 339
        Me.txtCharge.Type = DorleVo.DmsTextBoxTablet.DataType.Numeric
        Me.txtCharge.Vmc = 1
        '
        'txtDescription
        '
        Me.txtDescription.Amc = 191
        Me.txtDescription.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.txtDescription.DmsDataControl = Nothing
        Me.txtDescription.Font = New System.Drawing.Font("Segoe UI Light", 17.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescription.Location = New System.Drawing.Point(181, 16)
        Me.txtDescription.MaximumSize = New System.Drawing.Size(650, 38)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.RecordName = "JobCard"
        Me.txtDescription.SelectionStart = 0
        Me.txtDescription.Size = New System.Drawing.Size(585, 38)
        Me.txtDescription.Svmc = 0
        Me.txtDescription.TabIndex = 338
        Me.txtDescription.Type = DorleVo.DmsTextBoxTablet.DataType.FreeFormat
        Me.txtDescription.Vmc = 1
        '
        'frmBodyshopAddlChargeTablet
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 189)
        Me.Controls.Add(Me.txtCharge)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.Label1)
        Me.LookAndFeel.SkinName = "Office 2016 Colorful"
        Me.LookAndFeel.TouchScaleFactor = 1.0!
        Me.LookAndFeel.TouchUIMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.LookAndFeel.UseDefaultLookAndFeel = True
        Me.Name = "frmBodyshopAddlChargeTablet"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtCharge As DorleVo.DmsTextBoxTablet
    Friend WithEvents txtDescription As DorleVo.DmsTextBoxTablet
End Class
