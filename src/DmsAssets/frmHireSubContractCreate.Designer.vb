<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHireSubContractCreate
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
    Friend WithEvents DmsAccountList1 As DorleVo.DmsAccountList
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents btnVrm As DorleVo.DmsButton
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsModel1 As DorleVo.DmsModel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents btnCreate As DorleVo.DmsButton
    Friend WithEvents btnCancel As DorleVo.DmsButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHireSubContractCreate))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.DmsAccountList1 = New DorleVo.DmsAccountList()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.btnVrm = New DorleVo.DmsButton()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsModel1 = New DorleVo.DmsModel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.btnCreate = New DorleVo.DmsButton()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 371)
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
        Me.Label1.Location = New System.Drawing.Point(16, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Supplier"
        Me.Label1.TextAlign = Nothing
        '
        'DmsAccountList1
        '
        Me.DmsAccountList1.AllCompanies = False
        Me.DmsAccountList1.Amc = 1
        Me.DmsAccountList1.DmsDataControl = Nothing
        Me.DmsAccountList1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAccountList1.Location = New System.Drawing.Point(128, 14)
        Me.DmsAccountList1.Name = "DmsAccountList1"
        Me.DmsAccountList1.RecordName = "Data"
        Me.DmsAccountList1.Size = New System.Drawing.Size(312, 24)
        Me.DmsAccountList1.Svmc = 0
        Me.DmsAccountList1.TabIndex = 2
        Me.DmsAccountList1.Type = DorleVo.DmsAccountList.AccountType.Supplier
        Me.DmsAccountList1.Vmc = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Reg No"
        Me.Label2.TextAlign = Nothing
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 2
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(128, 45)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Data"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 4
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.RegNo
        Me.DmsTextBox1.Vmc = 0
        '
        'btnVrm
        '
        Me.btnVrm.DefaultButton = False
        Me.btnVrm.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVrm.Location = New System.Drawing.Point(248, 45)
        Me.btnVrm.Name = "btnVrm"
        Me.btnVrm.Size = New System.Drawing.Size(75, 23)
        Me.btnVrm.TabIndex = 5
        Me.btnVrm.Text = "VRM"
        Me.btnVrm.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(16, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Vehicle"
        Me.Label3.TextAlign = Nothing
        '
        'DmsModel1
        '
        Me.DmsModel1.Amc = 3
        Me.DmsModel1.BackColor = System.Drawing.Color.Transparent
        Me.DmsModel1.Boat = False
        Me.DmsModel1.Caravan = False
        Me.DmsModel1.DmsDataControl = Nothing
        Me.DmsModel1.Location = New System.Drawing.Point(128, 76)
        Me.DmsModel1.MultiValued = False
        Me.DmsModel1.Name = "DmsModel1"
        Me.DmsModel1.PriceListOnly = False
        Me.DmsModel1.ReadOnly = False
        Me.DmsModel1.RecordName = "Data"
        Me.DmsModel1.Size = New System.Drawing.Size(416, 24)
        Me.DmsModel1.Svmc = 0
        Me.DmsModel1.TabIndex = 7
        Me.DmsModel1.VehicleType = Nothing
        Me.DmsModel1.ViewOnly = False
        Me.DmsModel1.Vmc = 0
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(16, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Hire Group"
        Me.Label4.TextAlign = Nothing
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 4
        Me.DmsLookup1.DefaultValue = "1"
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsDataControl = Nothing
        Me.DmsLookup1.DmsRecordName = "Data"
        Me.DmsLookup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.IsCompany = False
        Me.DmsLookup1.Location = New System.Drawing.Point(128, 108)
        Me.DmsLookup1.LookupAmc = "1"
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = "HSGROUPS"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(224, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 9
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Vmc = 0
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(16, 141)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Min Age to Hire"
        Me.Label5.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 5
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(128, 141)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Data"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(48, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 11
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.All
        Me.DmsTextBox2.Vmc = 0
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.ImageAlign = Nothing
        Me.Label6.Location = New System.Drawing.Point(16, 172)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Date From"
        Me.Label6.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 6
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(128, 172)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Data"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 13
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox3.Vmc = 0
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 7
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(128, 204)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "Data"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 15
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Date
        Me.DmsTextBox4.Vmc = 0
        '
        'Label7
        '
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.ImageAlign = Nothing
        Me.Label7.Location = New System.Drawing.Point(16, 204)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(38, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Date To"
        Me.Label7.TextAlign = Nothing
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 8
        Me.DmsTextBox5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox5.DmsDataControl = Nothing
        Me.DmsTextBox5.IsModified = False
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(128, 236)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "Data"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 17
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox5.Vmc = 0
        '
        'Label8
        '
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.ImageAlign = Nothing
        Me.Label8.Location = New System.Drawing.Point(16, 236)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(44, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Hire Cost"
        Me.Label8.TextAlign = Nothing
        '
        'btnCreate
        '
        Me.btnCreate.DefaultButton = False
        Me.btnCreate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCreate.Location = New System.Drawing.Point(464, 271)
        Me.btnCreate.Name = "btnCreate"
        Me.btnCreate.Size = New System.Drawing.Size(80, 31)
        Me.btnCreate.TabIndex = 18
        Me.btnCreate.Text = "Create"
        Me.btnCreate.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Location = New System.Drawing.Point(368, 271)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 31)
        Me.btnCancel.TabIndex = 19
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'frmHireSubContractCreate
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(562, 319)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnCreate)
        Me.Controls.Add(Me.DmsTextBox5)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.DmsTextBox4)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DmsLookup1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DmsModel1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnVrm)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DmsAccountList1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmHireSubContractCreate"
        Me.Text = "Create Sub Contract Vehicle"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.DmsAccountList1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.btnVrm, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.DmsModel1, 0)
        Me.Controls.SetChildIndex(Me.Label4, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup1, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.Label6, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.Label7, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox4, 0)
        Me.Controls.SetChildIndex(Me.Label8, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox5, 0)
        Me.Controls.SetChildIndex(Me.btnCreate, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
