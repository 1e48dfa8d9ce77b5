<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUpdateNonLabourLine
    Inherits TalvoTia.frmDmsBase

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

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents txtDescription As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents txtTime As DorleVo.DmsTextBox
    Friend WithEvents txtPrice As DorleVo.DmsTextBox
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents txtAuthorised As DorleVo.DmsCheckBox
    Friend WithEvents btnOk As DorleVo.DmsButton
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUpdateNonLabourLine))
        Me.Label1 = New DorleVo.DmsLabel
        Me.txtDescription = New DorleVo.DmsTextBox
        Me.Label2 = New DorleVo.DmsLabel
        Me.txtTime = New DorleVo.DmsTextBox
        Me.txtPrice = New DorleVo.DmsTextBox
        Me.Label3 = New DorleVo.DmsLabel
        Me.txtAuthorised = New DorleVo.DmsCheckBox
        Me.btnOk = New DorleVo.DmsButton
        CType(Me.txtAuthorised.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 235)
        Me.StatusBar1.Size = New System.Drawing.Size(632, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imgIcons.ImageSize = New System.Drawing.Size(32, 32)
        Me.imgIcons.ImageStream = Nothing
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Description"
        Me.Label1.TextAlign = Nothing
        '
        'txtDescription
        '
        Me.txtDescription.Amc = 8
        Me.txtDescription.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescription.Appearance.Options.UseFont = True
        Me.txtDescription.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDescription.DmsDataControl = Nothing
        Me.txtDescription.IsModified = False
        Me.txtDescription.IsSage = False
        Me.txtDescription.Location = New System.Drawing.Point(120, 12)
        Me.txtDescription.MultiLine = True
        Me.txtDescription.MultiLineSeperator = "~"
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Password = False
        Me.txtDescription.RecordName = "JobCard"
        Me.txtDescription.SelectionStart = 0
        Me.txtDescription.Size = New System.Drawing.Size(496, 96)
        Me.txtDescription.Svmc = 0
        Me.txtDescription.TabIndex = 1
        Me.txtDescription.Type = DorleVo.DmsTextBox.DataType.AlphaNumeric
        Me.txtDescription.Vmc = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(8, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(22, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Time"
        Me.Label2.TextAlign = Nothing
        '
        'txtTime
        '
        Me.txtTime.Amc = 9
        Me.txtTime.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTime.Appearance.Options.UseFont = True
        Me.txtTime.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtTime.DmsDataControl = Nothing
        Me.txtTime.IsModified = False
        Me.txtTime.IsSage = False
        Me.txtTime.Location = New System.Drawing.Point(120, 116)
        Me.txtTime.MultiLine = False
        Me.txtTime.MultiLineSeperator = "ü"
        Me.txtTime.Name = "txtTime"
        Me.txtTime.Password = False
        Me.txtTime.RecordName = "JobCard"
        Me.txtTime.SelectionStart = 0
        Me.txtTime.Size = New System.Drawing.Size(72, 24)
        Me.txtTime.Svmc = 0
        Me.txtTime.TabIndex = 2
        Me.txtTime.Type = DorleVo.DmsTextBox.DataType.Alphabetic
        Me.txtTime.Vmc = 0
        '
        'txtPrice
        '
        Me.txtPrice.Amc = 11
        Me.txtPrice.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPrice.Appearance.Options.UseFont = True
        Me.txtPrice.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPrice.DmsDataControl = Nothing
        Me.txtPrice.IsModified = False
        Me.txtPrice.IsSage = False
        Me.txtPrice.Location = New System.Drawing.Point(120, 143)
        Me.txtPrice.MultiLine = False
        Me.txtPrice.MultiLineSeperator = "ü"
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.Password = False
        Me.txtPrice.RecordName = "JobCard"
        Me.txtPrice.SelectionStart = 0
        Me.txtPrice.Size = New System.Drawing.Size(72, 24)
        Me.txtPrice.Svmc = 0
        Me.txtPrice.TabIndex = 3
        Me.txtPrice.Type = DorleVo.DmsTextBox.DataType.Alphabetic
        Me.txtPrice.Vmc = 0
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(8, 146)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Price"
        Me.Label3.TextAlign = Nothing
        '
        'txtAuthorised
        '
        Me.txtAuthorised.Amc = 55
        Me.txtAuthorised.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.txtAuthorised.DmsDataControl = Nothing
        Me.txtAuthorised.enabled = True
        Me.txtAuthorised.FlatStyle = "Flat"
        Me.txtAuthorised.Location = New System.Drawing.Point(6, 173)
        Me.txtAuthorised.Name = "txtAuthorised"
        Me.txtAuthorised.Properties.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAuthorised.Properties.Appearance.Options.UseFont = True
        Me.txtAuthorised.Properties.Caption = "Authorised ?"
        Me.txtAuthorised.Properties.GlyphAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAuthorised.RecordName = "JobCard"
        Me.txtAuthorised.Size = New System.Drawing.Size(184, 20)
        Me.txtAuthorised.Svmc = 0
        Me.txtAuthorised.TabIndex = 7
        Me.txtAuthorised.TextAlign = DevExpress.Utils.HorzAlignment.[Default]
        Me.txtAuthorised.TextImageRelation = Nothing
        Me.txtAuthorised.UseVisualStyleBackColor = False
        Me.txtAuthorised.Vmc = 0
        '
        'btnOk
        '
        Me.btnOk.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOk.Appearance.ForeColor = System.Drawing.Color.White
        Me.btnOk.Appearance.Options.UseFont = True
        Me.btnOk.Appearance.Options.UseForeColor = True
        Me.btnOk.DefaultButton = False
        Me.btnOk.DmsDataControl = Nothing
        Me.btnOk.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnOk.Location = New System.Drawing.Point(536, 199)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(75, 23)
        Me.btnOk.TabIndex = 4
        Me.btnOk.Text = "Ok"
        Me.btnOk.UseVisualStyleBackColor = False
        '
        'frmUpdateNonLabourLine
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(632, 259)
        Me.Controls.Add(Me.btnOk)
        Me.Controls.Add(Me.txtAuthorised)
        Me.Controls.Add(Me.txtPrice)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtTime)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.IconOptions.Icon = CType(resources.GetObject("frmUpdateNonLabourLine.IconOptions.Icon"), System.Drawing.Icon)
        Me.Name = "frmUpdateNonLabourLine"
        Me.Text = "Update Non Labour Line"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.txtDescription, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.txtTime, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.txtPrice, 0)
        Me.Controls.SetChildIndex(Me.txtAuthorised, 0)
        Me.Controls.SetChildIndex(Me.btnOk, 0)
        CType(Me.txtAuthorised.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
