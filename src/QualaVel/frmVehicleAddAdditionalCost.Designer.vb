<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVehicleAddAdditionalCost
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
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents btnAdd As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(frmVehicleAddAdditionalCost))
        Label1 = New DorleVo.DmsLabel()
        DmsTextBox1 = New DorleVo.DmsTextBox()
        DmsTextBox2 = New DorleVo.DmsTextBox()
        Label2 = New DorleVo.DmsLabel()
        btnAdd = New DorleVo.DmsButton()
        btnCancel = New DorleVo.DmsButton()
        SuspendLayout()
        ' 
        ' imgIcons
        ' 
        imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), ImageListStreamer)
        imgIcons.Images.SetKeyName(0, "")
        imgIcons.Images.SetKeyName(1, "")
        imgIcons.Images.SetKeyName(2, "")
        imgIcons.Images.SetKeyName(3, "")
        imgIcons.Images.SetKeyName(4, "")
        imgIcons.Images.SetKeyName(5, "")
        imgIcons.Images.SetKeyName(6, "")
        imgIcons.Images.SetKeyName(7, "")
        imgIcons.Images.SetKeyName(8, "")
        imgIcons.Images.SetKeyName(9, "")
        imgIcons.Images.SetKeyName(10, "")
        imgIcons.Images.SetKeyName(11, "")
        imgIcons.Images.SetKeyName(12, "")
        imgIcons.Images.SetKeyName(13, "")
        imgIcons.Images.SetKeyName(14, "")
        imgIcons.Images.SetKeyName(15, "")
        imgIcons.Images.SetKeyName(16, "")
        imgIcons.Images.SetKeyName(17, "")
        imgIcons.Images.SetKeyName(18, "")
        imgIcons.Images.SetKeyName(19, "")
        imgIcons.Images.SetKeyName(20, "")
        imgIcons.Images.SetKeyName(21, "")
        imgIcons.Images.SetKeyName(22, "")
        ' 
        ' Label1
        ' 
        Label1.FlatStyle = FlatStyle.Flat
        Label1.ImageAlign = vbNullString
        Label1.Location = New Point(16, 16)
        Label1.Name = "Label1"
        Label1.Size = New Size(53, 13)
        Label1.TabIndex = 1
        Label1.Text = "Description"
        Label1.TextAlign = vbNullString
        ' 
        ' DmsTextBox1
        ' 
        DmsTextBox1.Amc = 2
        DmsTextBox1.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DmsTextBox1.Appearance.Options.UseFont = True
        DmsTextBox1.AutoSizeMode = AutoSizeMode.GrowAndShrink
        DmsTextBox1.DmsDataControl = Nothing
        DmsTextBox1.IsModified = False
        DmsTextBox1.IsSage = False
        DmsTextBox1.Location = New Point(128, 16)
        DmsTextBox1.MultiLine = False
        DmsTextBox1.MultiLineSeperator = "ü"
        DmsTextBox1.Name = "DmsTextBox1"
        DmsTextBox1.Password = False
        DmsTextBox1.RecordName = "Data"
        DmsTextBox1.SelectionStart = 0
        DmsTextBox1.Size = New Size(312, 24)
        DmsTextBox1.Svmc = 0
        DmsTextBox1.TabIndex = 1
        DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Description
        DmsTextBox1.Vmc = 0
        ' 
        ' DmsTextBox2
        ' 
        DmsTextBox2.Amc = 3
        DmsTextBox2.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        DmsTextBox2.Appearance.Options.UseFont = True
        DmsTextBox2.AutoSizeMode = AutoSizeMode.GrowAndShrink
        DmsTextBox2.DmsDataControl = Nothing
        DmsTextBox2.IsModified = False
        DmsTextBox2.IsSage = False
        DmsTextBox2.Location = New Point(128, 50)
        DmsTextBox2.MultiLine = False
        DmsTextBox2.MultiLineSeperator = "ü"
        DmsTextBox2.Name = "DmsTextBox2"
        DmsTextBox2.Password = False
        DmsTextBox2.RecordName = "Data"
        DmsTextBox2.SelectionStart = 0
        DmsTextBox2.Size = New Size(88, 24)
        DmsTextBox2.Svmc = 0
        DmsTextBox2.TabIndex = 2
        DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Amount
        DmsTextBox2.Vmc = 0
        ' 
        ' Label2
        ' 
        Label2.FlatStyle = FlatStyle.Flat
        Label2.ImageAlign = vbNullString
        Label2.Location = New Point(16, 50)
        Label2.Name = "Label2"
        Label2.Size = New Size(22, 13)
        Label2.TabIndex = 3
        Label2.Text = "Cost"
        Label2.TextAlign = vbNullString
        ' 
        ' btnAdd
        ' 
        btnAdd.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        btnAdd.Appearance.Options.UseFont = True
        btnAdd.DefaultButton = True
        btnAdd.DialogResult = DialogResult.None
        btnAdd.FlatStyle = FlatStyle.Flat
        btnAdd.Location = New Point(365, 81)
        btnAdd.Name = "btnAdd"
        btnAdd.Size = New Size(75, 23)
        btnAdd.TabIndex = 3
        btnAdd.Text = "Add"
        btnAdd.UseVisualStyleBackColor = False
        ' 
        ' btnCancel
        ' 
        btnCancel.Appearance.Font = New Font("Microsoft Sans Serif", 8.25F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        btnCancel.Appearance.Options.UseFont = True
        btnCancel.DefaultButton = False
        btnCancel.DialogResult = DialogResult.Cancel
        btnCancel.FlatStyle = FlatStyle.Flat
        btnCancel.Location = New Point(265, 81)
        btnCancel.Name = "btnCancel"
        btnCancel.Size = New Size(75, 23)
        btnCancel.TabIndex = 4
        btnCancel.Text = "Cancel"
        btnCancel.UseVisualStyleBackColor = False
        ' 
        ' frmVehicleAddAdditionalCost
        ' 
        AcceptButton = btnAdd
        Appearance.Options.UseFont = True
        AutoScaleBaseSize = New Size(5, 13)
        CancelButton = btnCancel
        ClientSize = New Size(453, 117)
        ControlBox = False
        Controls.Add(btnCancel)
        Controls.Add(btnAdd)
        Controls.Add(DmsTextBox2)
        Controls.Add(Label2)
        Controls.Add(DmsTextBox1)
        Controls.Add(Label1)
        FormBorderStyle = FormBorderStyle.FixedDialog
        Name = "frmVehicleAddAdditionalCost"
        Text = "Add Additional Cost"
        Controls.SetChildIndex(Label1, 0)
        Controls.SetChildIndex(DmsTextBox1, 0)
        Controls.SetChildIndex(StatusBar1, 0)
        Controls.SetChildIndex(Label2, 0)
        Controls.SetChildIndex(DmsTextBox2, 0)
        Controls.SetChildIndex(btnAdd, 0)
        Controls.SetChildIndex(btnCancel, 0)
        ResumeLayout(False)
        PerformLayout()
    End Sub
End Class
