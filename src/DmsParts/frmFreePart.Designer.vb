Partial Class frmFreePart
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
        End If
        MyBase.Dispose(disposing)
	End Sub
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents txtPartNo As DorleVo.DmsTextBox
    Friend WithEvents txtDescription As DorleVo.DmsTextBox
    Friend WithEvents txtQty As DorleVo.DmsTextBox
    Friend WithEvents txtValue As DorleVo.DmsTextBox
    Friend WithEvents txtVatPercent As DorleVo.DmsTextBox
    Friend WithEvents txtVat As DorleVo.DmsTextBox
    Friend WithEvents txtRetailTotal As DorleVo.DmsTextBox
    Friend WithEvents btnAdd As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.txtPartNo = New DorleVo.DmsTextBox()
        Me.txtDescription = New DorleVo.DmsTextBox()
        Me.txtQty = New DorleVo.DmsTextBox()
        Me.txtValue = New DorleVo.DmsTextBox()
        Me.txtVatPercent = New DorleVo.DmsTextBox()
        Me.txtVat = New DorleVo.DmsTextBox()
        Me.txtRetailTotal = New DorleVo.DmsTextBox()
        Me.btnAdd = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 356)
        Me.StatusBar1.Size = New System.Drawing.Size(472, 24)
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(24, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Part No"
        Me.Label1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(24, 68)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Description"
        Me.Label2.TextAlign = Nothing
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(24, 108)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Qty"
        Me.Label3.TextAlign = Nothing
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(24, 148)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Value (each)"
        Me.Label4.TextAlign = Nothing
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(24, 228)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 13)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "VAT Value"
        Me.Label5.TextAlign = Nothing
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(24, 188)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "VAT %"
        Me.Label6.TextAlign = Nothing
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(24, 268)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Retail Total"
        Me.Label7.TextAlign = Nothing
        '
        'txtPartNo
        '
        Me.txtPartNo.AIPrompt = ""
        Me.txtPartNo.Amc = 1
        Me.txtPartNo.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPartNo.Appearance.Options.UseFont = True
        Me.txtPartNo.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtPartNo.DmsDataControl = Nothing
        Me.txtPartNo.IsModified = False
        Me.txtPartNo.IsSage = False
        Me.txtPartNo.Location = New System.Drawing.Point(130, 24)
        Me.txtPartNo.MultiLine = False
        Me.txtPartNo.Name = "txtPartNo"
        Me.txtPartNo.Password = False
        Me.txtPartNo.RecordName = "FreePart"
        Me.txtPartNo.SelectionStart = 0
        Me.txtPartNo.Size = New System.Drawing.Size(200, 24)
        Me.txtPartNo.Svmc = 0
        Me.txtPartNo.TabIndex = 1
        Me.txtPartNo.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.txtPartNo.Vmc = 0
        '
        'txtDescription
        '
        Me.txtDescription.AIPrompt = ""
        Me.txtDescription.Amc = 2
        Me.txtDescription.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDescription.Appearance.Options.UseFont = True
        Me.txtDescription.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtDescription.DmsDataControl = Nothing
        Me.txtDescription.IsModified = False
        Me.txtDescription.IsSage = False
        Me.txtDescription.Location = New System.Drawing.Point(130, 64)
        Me.txtDescription.MultiLine = False
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Password = False
        Me.txtDescription.RecordName = "FreePart"
        Me.txtDescription.SelectionStart = 0
        Me.txtDescription.Size = New System.Drawing.Size(312, 24)
        Me.txtDescription.Svmc = 0
        Me.txtDescription.TabIndex = 2
        Me.txtDescription.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.txtDescription.Vmc = 0
        '
        'txtQty
        '
        Me.txtQty.AIPrompt = ""
        Me.txtQty.Amc = 3
        Me.txtQty.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQty.Appearance.Options.UseFont = True
        Me.txtQty.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtQty.DmsDataControl = Nothing
        Me.txtQty.IsModified = False
        Me.txtQty.IsSage = False
        Me.txtQty.Location = New System.Drawing.Point(130, 104)
        Me.txtQty.MultiLine = False
        Me.txtQty.Name = "txtQty"
        Me.txtQty.Password = False
        Me.txtQty.RecordName = "FreePart"
        Me.txtQty.SelectionStart = 0
        Me.txtQty.Size = New System.Drawing.Size(80, 24)
        Me.txtQty.Svmc = 0
        Me.txtQty.TabIndex = 3
        Me.txtQty.Type = DorleVo.DmsTextBox.DataType.DmsString
        Me.txtQty.Vmc = 0
        '
        'txtValue
        '
        Me.txtValue.AIPrompt = ""
        Me.txtValue.Amc = 4
        Me.txtValue.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtValue.Appearance.Options.UseFont = True
        Me.txtValue.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtValue.DmsDataControl = Nothing
        Me.txtValue.IsModified = False
        Me.txtValue.IsSage = False
        Me.txtValue.Location = New System.Drawing.Point(130, 144)
        Me.txtValue.MultiLine = False
        Me.txtValue.Name = "txtValue"
        Me.txtValue.Password = False
        Me.txtValue.RecordName = "FreePart"
        Me.txtValue.SelectionStart = 0
        Me.txtValue.Size = New System.Drawing.Size(80, 24)
        Me.txtValue.Svmc = 0
        Me.txtValue.TabIndex = 4
        Me.txtValue.Type = DorleVo.DmsTextBox.DataType.DmsNumeric
        Me.txtValue.Vmc = 0
        '
        'txtVatPercent
        '
        Me.txtVatPercent.AIPrompt = ""
        Me.txtVatPercent.Amc = 6
        Me.txtVatPercent.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVatPercent.Appearance.Options.UseFont = True
        Me.txtVatPercent.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtVatPercent.DmsDataControl = Nothing
        Me.txtVatPercent.IsModified = False
        Me.txtVatPercent.IsSage = False
        Me.txtVatPercent.Location = New System.Drawing.Point(130, 184)
        Me.txtVatPercent.MultiLine = False
        Me.txtVatPercent.Name = "txtVatPercent"
        Me.txtVatPercent.Password = False
        Me.txtVatPercent.RecordName = "FreePart"
        Me.txtVatPercent.SelectionStart = 0
        Me.txtVatPercent.Size = New System.Drawing.Size(80, 24)
        Me.txtVatPercent.Svmc = 0
        Me.txtVatPercent.TabIndex = 5
        Me.txtVatPercent.Type = DorleVo.DmsTextBox.DataType.DmsPercent
        Me.txtVatPercent.Vmc = 0
        '
        'txtVat
        '
        Me.txtVat.AIPrompt = ""
        Me.txtVat.Amc = 5
        Me.txtVat.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVat.Appearance.Options.UseFont = True
        Me.txtVat.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtVat.DmsDataControl = Nothing
        Me.txtVat.IsModified = False
        Me.txtVat.IsSage = False
        Me.txtVat.Location = New System.Drawing.Point(130, 224)
        Me.txtVat.MultiLine = False
        Me.txtVat.Name = "txtVat"
        Me.txtVat.Password = False
        Me.txtVat.RecordName = "FreePart"
        Me.txtVat.SelectionStart = 0
        Me.txtVat.Size = New System.Drawing.Size(80, 24)
        Me.txtVat.Svmc = 0
        Me.txtVat.TabIndex = 6
        Me.txtVat.Type = DorleVo.DmsTextBox.DataType.DmsNumeric
        Me.txtVat.Vmc = 0
        '
        'txtRetailTotal
        '
        Me.txtRetailTotal.AIPrompt = ""
        Me.txtRetailTotal.Amc = 7
        Me.txtRetailTotal.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRetailTotal.Appearance.Options.UseFont = True
        Me.txtRetailTotal.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.txtRetailTotal.DmsDataControl = Nothing
        Me.txtRetailTotal.Enabled = False
        Me.txtRetailTotal.IsModified = False
        Me.txtRetailTotal.IsSage = False
        Me.txtRetailTotal.Location = New System.Drawing.Point(130, 264)
        Me.txtRetailTotal.MultiLine = False
        Me.txtRetailTotal.Name = "txtRetailTotal"
        Me.txtRetailTotal.Password = False
        Me.txtRetailTotal.ReadOnly = True
        Me.txtRetailTotal.RecordName = "FreePart"
        Me.txtRetailTotal.SelectionStart = 0
        Me.txtRetailTotal.Size = New System.Drawing.Size(80, 24)
        Me.txtRetailTotal.Svmc = 0
        Me.txtRetailTotal.TabIndex = 7
        Me.txtRetailTotal.TabStop = False
        Me.txtRetailTotal.Type = DorleVo.DmsTextBox.DataType.DmsNumeric
        Me.txtRetailTotal.Vmc = 0
        '
        'btnAdd
        '
        Me.btnAdd.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Appearance.Options.UseFont = True
        Me.btnAdd.DefaultButton = True
        Me.btnAdd.DmsDataControl = Nothing
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Location = New System.Drawing.Point(266, 312)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 8
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Appearance.Options.UseFont = True
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.DmsDataControl = Nothing
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(362, 312)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 9
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'frmFreePart
        '
        Me.AcceptButton = Me.btnAdd
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(472, 380)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.txtRetailTotal)
        Me.Controls.Add(Me.txtVat)
        Me.Controls.Add(Me.txtVatPercent)
        Me.Controls.Add(Me.txtValue)
        Me.Controls.Add(Me.txtQty)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.txtPartNo)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmFreePart"
        Me.Text = "Free Type Part"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.txtPartNo, 0)
        Me.Controls.SetChildIndex(Me.txtDescription, 0)
        Me.Controls.SetChildIndex(Me.txtQty, 0)
        Me.Controls.SetChildIndex(Me.txtValue, 0)
        Me.Controls.SetChildIndex(Me.txtVatPercent, 0)
        Me.Controls.SetChildIndex(Me.txtVat, 0)
        Me.Controls.SetChildIndex(Me.txtRetailTotal, 0)
        Me.Controls.SetChildIndex(Me.btnAdd, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
