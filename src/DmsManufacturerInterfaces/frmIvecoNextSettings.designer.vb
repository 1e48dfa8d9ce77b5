<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIvecoNextSettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIvecoNextSettings))
        Me.DmsLabel4 = New DorleVo.DmsLabel()
        Me.BranchLookup = New DorleVo.DmsLookup()
        Me.SapTextBox = New DorleVo.DmsTextBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.btnSave = New DorleVo.DmsButton()
        Me.EnabledCheckBox = New DorleVo.DmsCheckBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsLabel5 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsLabel6 = New DorleVo.DmsLabel()
        Me.DmsLabel7 = New DorleVo.DmsLabel()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.TransmissionTextBox = New DorleVo.DmsTextBox()
        Me.DmsLabel8 = New DorleVo.DmsLabel()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.TypeLookup = New DorleVo.DmsLookup()
        Me.DmsLabel9 = New DorleVo.DmsLabel()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.DmsButton3 = New DorleVo.DmsButton()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.DmsLabel10 = New DorleVo.DmsLabel()
        Me.DmsLabel11 = New DorleVo.DmsLabel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DmsLabel12 = New DorleVo.DmsLabel()
        Me.ProfileLookup = New DorleVo.DmsLookup()
        Me.DmsLabel13 = New DorleVo.DmsLabel()
        Me.ChannelLookup = New DorleVo.DmsLookup()
        Me.DmsLabel14 = New DorleVo.DmsLabel()
        Me.DmsLabel15 = New DorleVo.DmsLabel()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.DmsReport1 = New DorleVo.DmsReport()
        Me.DmsLabel16 = New DorleVo.DmsLabel()
        Me.DmsButton4 = New DorleVo.DmsButton()
        Me.SeparatorControl1 = New DevExpress.XtraEditors.SeparatorControl()
        Me.SeparatorControl2 = New DevExpress.XtraEditors.SeparatorControl()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.DmsLabel17 = New DorleVo.DmsLabel()
        Me.DmsAccountList1 = New DorleVo.DmsAccountList()
        Me.DmsAccountList2 = New DorleVo.DmsAccountList()
        Me.DmsAccountList3 = New DorleVo.DmsAccountList()
        Me.DmsLabel18 = New DorleVo.DmsLabel()
        Me.DmsLabel19 = New DorleVo.DmsLabel()
        Me.DmsLabel20 = New DorleVo.DmsLabel()
        CType(Me.EnabledCheckBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 590)
        Me.StatusBar1.Size = New System.Drawing.Size(83, 0)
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
        'DmsLabel4
        '
        Me.DmsLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel4.ImageAlign = Nothing
        Me.DmsLabel4.Location = New System.Drawing.Point(10, 47)
        Me.DmsLabel4.Name = "DmsLabel4"
        Me.DmsLabel4.Size = New System.Drawing.Size(33, 13)
        Me.DmsLabel4.TabIndex = 16
        Me.DmsLabel4.Text = "Branch"
        Me.DmsLabel4.TextAlign = Nothing
        '
        'BranchLookup
        '
        Me.BranchLookup.AllowCreate = False
        Me.BranchLookup.Amc = 1
        Me.BranchLookup.DefaultValue = "1"
        Me.BranchLookup.Description = Nothing
        Me.BranchLookup.DmsRecordName = "BranchNo"
        Me.BranchLookup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BranchLookup.IsCompany = False
        Me.BranchLookup.Location = New System.Drawing.Point(277, 47)
        Me.BranchLookup.LookupAmc = "1"
        Me.BranchLookup.LookupFileName = "PARAMETERS"
        Me.BranchLookup.LookupItemName = "BRANCH.LIST"
        Me.BranchLookup.Name = "BranchLookup"
        Me.BranchLookup.Size = New System.Drawing.Size(216, 24)
        Me.BranchLookup.Svmc = 0
        Me.BranchLookup.TabIndex = 17
        Me.BranchLookup.Value = Nothing
        Me.BranchLookup.Vmc = 0
        '
        'SapTextBox
        '
        Me.SapTextBox.Amc = 2
        Me.SapTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.SapTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SapTextBox.IsSage = False
        Me.SapTextBox.Location = New System.Drawing.Point(276, 78)
        Me.SapTextBox.MultiLine = False
        Me.SapTextBox.MultiLineSeperator = "ü"
        Me.SapTextBox.Name = "SapTextBox"
        Me.SapTextBox.Password = False
        Me.SapTextBox.RecordName = "NextSettings"
        Me.SapTextBox.SelectionStart = CType(0, Object)
        Me.SapTextBox.Size = New System.Drawing.Size(216, 24)
        Me.SapTextBox.Svmc = 0
        Me.SapTextBox.TabIndex = 18
        Me.SapTextBox.Type = DorleVo.DmsTextBox.DataType.RecordText
        Me.SapTextBox.Vmc = 1
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(10, 77)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(59, 13)
        Me.DmsLabel1.TabIndex = 19
        Me.DmsLabel1.Text = "Dealer Code"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'btnSave
        '
        Me.btnSave.DefaultButton = False
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Location = New System.Drawing.Point(417, 478)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 20
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'EnabledCheckBox
        '
        Me.EnabledCheckBox.Amc = 6
        Me.EnabledCheckBox.CheckAlign = DevExpress.Utils.HorzAlignment.Near
        Me.EnabledCheckBox.enabled = True
        Me.EnabledCheckBox.FlatStyle = "Flat"
        Me.EnabledCheckBox.Location = New System.Drawing.Point(9, 452)
        Me.EnabledCheckBox.Name = "EnabledCheckBox"
        Me.EnabledCheckBox.Properties.Caption = "Enable NEXT2 for this branch"
        Me.EnabledCheckBox.RecordName = "NextSettings"
        Me.EnabledCheckBox.Size = New System.Drawing.Size(164, 19)
        Me.EnabledCheckBox.Svmc = 0
        Me.EnabledCheckBox.TabIndex = 21
        Me.EnabledCheckBox.TextAlign = DevExpress.Utils.HorzAlignment.Default
        Me.EnabledCheckBox.TextImageRelation = Nothing
        Me.EnabledCheckBox.UseVisualStyleBackColor = True
        Me.EnabledCheckBox.Vmc = 1
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 2
        Me.DmsTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(276, 107)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "NextSettings"
        Me.DmsTextBox1.SelectionStart = CType(0, Object)
        Me.DmsTextBox1.Size = New System.Drawing.Size(216, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 22
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.RecordText
        Me.DmsTextBox1.Vmc = 2
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(10, 107)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(69, 13)
        Me.DmsLabel2.TabIndex = 23
        Me.DmsLabel2.Text = "Directory Path"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(10, 143)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(99, 13)
        Me.DmsLabel3.TabIndex = 24
        Me.DmsLabel3.Text = "Franchise Number(s)"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(276, 142)
        Me.DmsTextBox2.MultiLine = True
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "NextSettings"
        Me.DmsTextBox2.SelectionStart = CType(0, Object)
        Me.DmsTextBox2.Size = New System.Drawing.Size(216, 60)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 25
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.RecordText
        Me.DmsTextBox2.Vmc = 3
        '
        'DmsLabel5
        '
        Me.DmsLabel5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel5.ImageAlign = Nothing
        Me.DmsLabel5.Location = New System.Drawing.Point(10, 219)
        Me.DmsLabel5.Name = "DmsLabel5"
        Me.DmsLabel5.Size = New System.Drawing.Size(83, 13)
        Me.DmsLabel5.TabIndex = 26
        Me.DmsLabel5.Text = "Warehouse Code"
        Me.DmsLabel5.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 2
        Me.DmsTextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(276, 219)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "NextSettings"
        Me.DmsTextBox3.SelectionStart = CType(0, Object)
        Me.DmsTextBox3.Size = New System.Drawing.Size(216, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 27
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.RecordText
        Me.DmsTextBox3.Vmc = 8
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 3
        Me.DmsTextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(276, 249)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "NextSettings"
        Me.DmsTextBox4.SelectionStart = CType(0, Object)
        Me.DmsTextBox4.Size = New System.Drawing.Size(216, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 28
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.RecordText
        Me.DmsTextBox4.Vmc = 1
        '
        'DmsLabel6
        '
        Me.DmsLabel6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel6.ImageAlign = Nothing
        Me.DmsLabel6.Location = New System.Drawing.Point(10, 249)
        Me.DmsLabel6.Name = "DmsLabel6"
        Me.DmsLabel6.Size = New System.Drawing.Size(106, 13)
        Me.DmsLabel6.TabIndex = 29
        Me.DmsLabel6.Text = "Email in case of failure"
        Me.DmsLabel6.TextAlign = Nothing
        '
        'DmsLabel7
        '
        Me.DmsLabel7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel7.ImageAlign = Nothing
        Me.DmsLabel7.Location = New System.Drawing.Point(10, 279)
        Me.DmsLabel7.Name = "DmsLabel7"
        Me.DmsLabel7.Size = New System.Drawing.Size(201, 13)
        Me.DmsLabel7.TabIndex = 30
        Me.DmsLabel7.Text = "Time transmission NEXT2 (19:00 to 22:00)"
        Me.DmsLabel7.TextAlign = Nothing
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 4
        Me.DmsTextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(276, 279)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "NextSettings"
        Me.DmsTextBox5.SelectionStart = CType(0, Object)
        Me.DmsTextBox5.Size = New System.Drawing.Size(216, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 31
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.RecordText
        Me.DmsTextBox5.Vmc = 1
        '
        'TransmissionTextBox
        '
        Me.TransmissionTextBox.Amc = 5
        Me.TransmissionTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.TransmissionTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TransmissionTextBox.IsSage = False
        Me.TransmissionTextBox.Location = New System.Drawing.Point(309, 335)
        Me.TransmissionTextBox.MultiLine = False
        Me.TransmissionTextBox.MultiLineSeperator = "ü"
        Me.TransmissionTextBox.Name = "TransmissionTextBox"
        Me.TransmissionTextBox.Password = False
        Me.TransmissionTextBox.RecordName = "NextSettings"
        Me.TransmissionTextBox.SelectionStart = CType(0, Object)
        Me.TransmissionTextBox.Size = New System.Drawing.Size(216, 24)
        Me.TransmissionTextBox.Svmc = 0
        Me.TransmissionTextBox.TabIndex = 32
        Me.TransmissionTextBox.Type = DorleVo.DmsTextBox.DataType.RecordText
        Me.TransmissionTextBox.Vmc = 1
        '
        'DmsLabel8
        '
        Me.DmsLabel8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel8.ImageAlign = Nothing
        Me.DmsLabel8.Location = New System.Drawing.Point(10, 308)
        Me.DmsLabel8.Name = "DmsLabel8"
        Me.DmsLabel8.Size = New System.Drawing.Size(183, 13)
        Me.DmsLabel8.TabIndex = 33
        Me.DmsLabel8.Text = "Next progressive transmission number"
        Me.DmsLabel8.TextAlign = Nothing
        '
        'DmsButton1
        '
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(22, 567)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton1.TabIndex = 34
        Me.DmsButton1.Text = "Close"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'TypeLookup
        '
        Me.TypeLookup.AllowCreate = False
        Me.TypeLookup.Amc = 1
        Me.TypeLookup.DefaultValue = ""
        Me.TypeLookup.Description = Nothing
        Me.TypeLookup.DmsRecordName = "CustomerTypes"
        Me.TypeLookup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeLookup.IsCompany = False
        Me.TypeLookup.Location = New System.Drawing.Point(101, 73)
        Me.TypeLookup.LookupAmc = "1"
        Me.TypeLookup.LookupFileName = "PARAMETERS"
        Me.TypeLookup.LookupItemName = "IVECO.CUSTOMER.TYPES"
        Me.TypeLookup.Name = "TypeLookup"
        Me.TypeLookup.Size = New System.Drawing.Size(72, 24)
        Me.TypeLookup.Svmc = 0
        Me.TypeLookup.TabIndex = 35
        Me.TypeLookup.Value = Nothing
        Me.TypeLookup.Vmc = 0
        '
        'DmsLabel9
        '
        Me.DmsLabel9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel9.ImageAlign = Nothing
        Me.DmsLabel9.Location = New System.Drawing.Point(19, 73)
        Me.DmsLabel9.Name = "DmsLabel9"
        Me.DmsLabel9.Size = New System.Drawing.Size(60, 13)
        Me.DmsLabel9.TabIndex = 37
        Me.DmsLabel9.Text = "Sub Channel"
        Me.DmsLabel9.TextAlign = Nothing
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 1
        Me.DmsTextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(61, 103)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "TypeRec"
        Me.DmsTextBox6.SelectionStart = CType(0, Object)
        Me.DmsTextBox6.Size = New System.Drawing.Size(54, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 38
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.RecordText
        Me.DmsTextBox6.Vmc = 0
        '
        'DmsButton3
        '
        Me.DmsButton3.DefaultButton = False
        Me.DmsButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton3.Location = New System.Drawing.Point(19, 133)
        Me.DmsButton3.Name = "DmsButton3"
        Me.DmsButton3.Size = New System.Drawing.Size(113, 23)
        Me.DmsButton3.TabIndex = 40
        Me.DmsButton3.Text = "Save Sub Channel"
        Me.DmsButton3.UseVisualStyleBackColor = False
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.Amc = 2
        Me.DmsTextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(209, 103)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.RecordName = "TypeRec"
        Me.DmsTextBox7.SelectionStart = CType(0, Object)
        Me.DmsTextBox7.Size = New System.Drawing.Size(228, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 42
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.RecordText
        Me.DmsTextBox7.Vmc = 0
        '
        'DmsLabel10
        '
        Me.DmsLabel10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel10.ImageAlign = Nothing
        Me.DmsLabel10.Location = New System.Drawing.Point(19, 103)
        Me.DmsLabel10.Name = "DmsLabel10"
        Me.DmsLabel10.Size = New System.Drawing.Size(25, 13)
        Me.DmsLabel10.TabIndex = 43
        Me.DmsLabel10.Text = "Code"
        Me.DmsLabel10.TextAlign = Nothing
        '
        'DmsLabel11
        '
        Me.DmsLabel11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel11.ImageAlign = Nothing
        Me.DmsLabel11.Location = New System.Drawing.Point(137, 103)
        Me.DmsLabel11.Name = "DmsLabel11"
        Me.DmsLabel11.Size = New System.Drawing.Size(53, 13)
        Me.DmsLabel11.TabIndex = 44
        Me.DmsLabel11.Text = "Description"
        Me.DmsLabel11.TextAlign = Nothing
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.SeparatorControl2)
        Me.Panel1.Controls.Add(Me.SeparatorControl1)
        Me.Panel1.Controls.Add(Me.DmsButton4)
        Me.Panel1.Controls.Add(Me.DmsLabel16)
        Me.Panel1.Controls.Add(Me.DmsReport1)
        Me.Panel1.Controls.Add(Me.DmsButton2)
        Me.Panel1.Controls.Add(Me.DmsLabel15)
        Me.Panel1.Controls.Add(Me.DmsLabel14)
        Me.Panel1.Controls.Add(Me.ChannelLookup)
        Me.Panel1.Controls.Add(Me.DmsLabel13)
        Me.Panel1.Controls.Add(Me.DmsLabel12)
        Me.Panel1.Controls.Add(Me.ProfileLookup)
        Me.Panel1.Controls.Add(Me.DmsButton3)
        Me.Panel1.Controls.Add(Me.DmsLabel10)
        Me.Panel1.Controls.Add(Me.DmsLabel9)
        Me.Panel1.Controls.Add(Me.DmsLabel11)
        Me.Panel1.Controls.Add(Me.TypeLookup)
        Me.Panel1.Controls.Add(Me.DmsTextBox6)
        Me.Panel1.Controls.Add(Me.DmsTextBox7)
        Me.Panel1.Location = New System.Drawing.Point(568, 26)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(453, 574)
        Me.Panel1.TabIndex = 45
        '
        'DmsLabel12
        '
        Me.DmsLabel12.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DmsLabel12.Appearance.Options.UseFont = True
        Me.DmsLabel12.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.DmsLabel12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel12.ImageAlign = Nothing
        Me.DmsLabel12.Location = New System.Drawing.Point(19, 15)
        Me.DmsLabel12.Name = "DmsLabel12"
        Me.DmsLabel12.Size = New System.Drawing.Size(324, 52)
        Me.DmsLabel12.TabIndex = 45
        Me.DmsLabel12.Text = "Sub Channel Maintenance: " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Either select an existing Sub Channel, amend detail" & _
    "s and" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "click 'Save Sub Channel' OR to create a new Sub Channel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "enter code a" & _
    "nd description then click 'Save Sub Channel'"
        Me.DmsLabel12.TextAlign = Nothing
        '
        'ProfileLookup
        '
        Me.ProfileLookup.AllowCreate = False
        Me.ProfileLookup.Amc = 1
        Me.ProfileLookup.DefaultValue = "0"
        Me.ProfileLookup.Description = Nothing
        Me.ProfileLookup.DmsRecordName = "Channels"
        Me.ProfileLookup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProfileLookup.IsCompany = False
        Me.ProfileLookup.Location = New System.Drawing.Point(84, 507)
        Me.ProfileLookup.LookupAmc = "1"
        Me.ProfileLookup.LookupFileName = "PROFILE.TABLES"
        Me.ProfileLookup.LookupItemName = "P1"
        Me.ProfileLookup.Name = "ProfileLookup"
        Me.ProfileLookup.Size = New System.Drawing.Size(162, 24)
        Me.ProfileLookup.Svmc = 0
        Me.ProfileLookup.TabIndex = 46
        Me.ProfileLookup.Value = Nothing
        Me.ProfileLookup.Vmc = 0
        '
        'DmsLabel13
        '
        Me.DmsLabel13.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DmsLabel13.Appearance.Options.UseFont = True
        Me.DmsLabel13.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.DmsLabel13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel13.ImageAlign = Nothing
        Me.DmsLabel13.Location = New System.Drawing.Point(19, 462)
        Me.DmsLabel13.Name = "DmsLabel13"
        Me.DmsLabel13.Size = New System.Drawing.Size(324, 39)
        Me.DmsLabel13.TabIndex = 47
        Me.DmsLabel13.Text = "Sub Channel Mapping:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Select a Parts Profile and a Sub Channel" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to li" & _
    "nk together and click 'Link these codes'"
        Me.DmsLabel13.TextAlign = Nothing
        '
        'ChannelLookup
        '
        Me.ChannelLookup.AllowCreate = False
        Me.ChannelLookup.Amc = 2
        Me.ChannelLookup.DefaultValue = "0"
        Me.ChannelLookup.Description = Nothing
        Me.ChannelLookup.DmsRecordName = "Channels"
        Me.ChannelLookup.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChannelLookup.IsCompany = False
        Me.ChannelLookup.Location = New System.Drawing.Point(371, 507)
        Me.ChannelLookup.LookupAmc = "1"
        Me.ChannelLookup.LookupFileName = "PARAMETERS"
        Me.ChannelLookup.LookupItemName = "IVECO.CUSTOMER.TYPES"
        Me.ChannelLookup.Name = "ChannelLookup"
        Me.ChannelLookup.Size = New System.Drawing.Size(66, 24)
        Me.ChannelLookup.Svmc = 0
        Me.ChannelLookup.TabIndex = 48
        Me.ChannelLookup.Value = Nothing
        Me.ChannelLookup.Vmc = 0
        '
        'DmsLabel14
        '
        Me.DmsLabel14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel14.ImageAlign = Nothing
        Me.DmsLabel14.Location = New System.Drawing.Point(19, 507)
        Me.DmsLabel14.Name = "DmsLabel14"
        Me.DmsLabel14.Size = New System.Drawing.Size(58, 13)
        Me.DmsLabel14.TabIndex = 49
        Me.DmsLabel14.Text = "Parts Profile"
        Me.DmsLabel14.TextAlign = Nothing
        '
        'DmsLabel15
        '
        Me.DmsLabel15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel15.ImageAlign = Nothing
        Me.DmsLabel15.Location = New System.Drawing.Point(251, 507)
        Me.DmsLabel15.Name = "DmsLabel15"
        Me.DmsLabel15.Size = New System.Drawing.Size(114, 13)
        Me.DmsLabel15.TabIndex = 50
        Me.DmsLabel15.Text = "mapped to Sub Channel"
        Me.DmsLabel15.TextAlign = Nothing
        '
        'DmsButton2
        '
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(19, 540)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(113, 23)
        Me.DmsButton2.TabIndex = 51
        Me.DmsButton2.Text = "Link these codes"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'DmsReport1
        '
        Me.DmsReport1.AllowColumnMove = True
        Me.DmsReport1.AllowSort = True
        Me.DmsReport1.AllowUpdate = False
        Me.DmsReport1.AllowUpdateOnBlur = False
        Me.DmsReport1.AlternatingRows = False
        Me.DmsReport1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DmsReport1.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DmsReport1.Appearance.BorderColor = System.Drawing.Color.DarkGray
        Me.DmsReport1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsReport1.Appearance.Options.UseBackColor = True
        Me.DmsReport1.Appearance.Options.UseBorderColor = True
        Me.DmsReport1.Appearance.Options.UseFont = True
        Me.DmsReport1.AutoFilter = True
        Me.DmsReport1.CaptionHeight = 0
        Me.DmsReport1.CollapseColor = System.Drawing.Color.Empty
        Me.DmsReport1.Cursor = System.Windows.Forms.Cursors.Default
        Me.DmsReport1.DataMember = CType("", Object)
        Me.DmsReport1.DataSource = Nothing
        Me.DmsReport1.DataView = Nothing
        Me.DmsReport1.DmsDataControl = Nothing
        Me.DmsReport1.ExpandColor = System.Drawing.Color.Empty
        Me.DmsReport1.FetchRowStyles = False
        Me.DmsReport1.FilterBar = False
        Me.DmsReport1.GroupBar = False
        Me.DmsReport1.GroupByCaption = Nothing
        Me.DmsReport1.GroupSummary = DorleVo.DmsReport.GroupFooterMode.Combine
        Me.DmsReport1.Heading = Nothing
        Me.DmsReport1.Location = New System.Drawing.Point(19, 223)
        Me.DmsReport1.MainViewStyle = DorleVo.DmsReport.ViewStyles.Grid
        Me.DmsReport1.MarqueeStyle = Nothing
        Me.DmsReport1.MultiSelect = False
        Me.DmsReport1.Name = "DmsReport1"
        Me.DmsReport1.ReportFont = New System.Drawing.Font("Tahoma", 8.25!)
        Me.DmsReport1.ScrollTrack = False
        Me.DmsReport1.ShowSelectedCell = True
        Me.DmsReport1.Size = New System.Drawing.Size(418, 199)
        Me.DmsReport1.SourceDataView = Nothing
        Me.DmsReport1.TabIndex = 47
        Me.DmsReport1.ToolTipController = Nothing
        Me.DmsReport1.WrapCellPointer = False
        '
        'DmsLabel16
        '
        Me.DmsLabel16.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DmsLabel16.Appearance.Options.UseFont = True
        Me.DmsLabel16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel16.ImageAlign = Nothing
        Me.DmsLabel16.Location = New System.Drawing.Point(19, 199)
        Me.DmsLabel16.Name = "DmsLabel16"
        Me.DmsLabel16.Size = New System.Drawing.Size(154, 13)
        Me.DmsLabel16.TabIndex = 52
        Me.DmsLabel16.Text = "Sub Channel Mapping Table"
        Me.DmsLabel16.TextAlign = Nothing
        '
        'DmsButton4
        '
        Me.DmsButton4.DefaultButton = False
        Me.DmsButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton4.Location = New System.Drawing.Point(193, 194)
        Me.DmsButton4.Name = "DmsButton4"
        Me.DmsButton4.Size = New System.Drawing.Size(113, 23)
        Me.DmsButton4.TabIndex = 53
        Me.DmsButton4.Text = "Refresh Table"
        Me.DmsButton4.UseVisualStyleBackColor = False
        '
        'SeparatorControl1
        '
        Me.SeparatorControl1.Location = New System.Drawing.Point(3, 428)
        Me.SeparatorControl1.Name = "SeparatorControl1"
        Me.SeparatorControl1.Size = New System.Drawing.Size(426, 28)
        Me.SeparatorControl1.TabIndex = 54
        '
        'SeparatorControl2
        '
        Me.SeparatorControl2.Location = New System.Drawing.Point(-1, 162)
        Me.SeparatorControl2.Name = "SeparatorControl2"
        Me.SeparatorControl2.Size = New System.Drawing.Size(430, 26)
        Me.SeparatorControl2.TabIndex = 55
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.DmsLabel20)
        Me.Panel2.Controls.Add(Me.DmsLabel19)
        Me.Panel2.Controls.Add(Me.DmsLabel18)
        Me.Panel2.Controls.Add(Me.DmsLabel8)
        Me.Panel2.Controls.Add(Me.DmsAccountList3)
        Me.Panel2.Controls.Add(Me.DmsAccountList2)
        Me.Panel2.Controls.Add(Me.EnabledCheckBox)
        Me.Panel2.Controls.Add(Me.DmsAccountList1)
        Me.Panel2.Controls.Add(Me.DmsLabel17)
        Me.Panel2.Controls.Add(Me.btnSave)
        Me.Panel2.Controls.Add(Me.DmsTextBox5)
        Me.Panel2.Controls.Add(Me.DmsLabel7)
        Me.Panel2.Controls.Add(Me.DmsTextBox4)
        Me.Panel2.Controls.Add(Me.DmsLabel2)
        Me.Panel2.Controls.Add(Me.DmsLabel4)
        Me.Panel2.Controls.Add(Me.BranchLookup)
        Me.Panel2.Controls.Add(Me.DmsLabel1)
        Me.Panel2.Controls.Add(Me.DmsLabel3)
        Me.Panel2.Controls.Add(Me.SapTextBox)
        Me.Panel2.Controls.Add(Me.DmsTextBox1)
        Me.Panel2.Controls.Add(Me.DmsTextBox2)
        Me.Panel2.Controls.Add(Me.DmsLabel5)
        Me.Panel2.Controls.Add(Me.DmsTextBox3)
        Me.Panel2.Controls.Add(Me.DmsLabel6)
        Me.Panel2.Location = New System.Drawing.Point(22, 26)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(519, 532)
        Me.Panel2.TabIndex = 46
        '
        'DmsLabel17
        '
        Me.DmsLabel17.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.DmsLabel17.Appearance.Options.UseFont = True
        Me.DmsLabel17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel17.ImageAlign = Nothing
        Me.DmsLabel17.Location = New System.Drawing.Point(10, 15)
        Me.DmsLabel17.Name = "DmsLabel17"
        Me.DmsLabel17.Size = New System.Drawing.Size(75, 13)
        Me.DmsLabel17.TabIndex = 17
        Me.DmsLabel17.Text = "Branch Setup"
        Me.DmsLabel17.TextAlign = Nothing
        '
        'DmsAccountList1
        '
        Me.DmsAccountList1.AllCompanies = False
        Me.DmsAccountList1.Amc = 10
        Me.DmsAccountList1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAccountList1.Location = New System.Drawing.Point(235, 360)
        Me.DmsAccountList1.Name = "DmsAccountList1"
        Me.DmsAccountList1.RecordName = "NextSettings"
        Me.DmsAccountList1.Size = New System.Drawing.Size(257, 23)
        Me.DmsAccountList1.Svmc = 0
        Me.DmsAccountList1.TabIndex = 32
        Me.DmsAccountList1.Type = DorleVo.DmsAccountList.AccountType.SaleLedger
        Me.DmsAccountList1.Vmc = 1
        '
        'DmsAccountList2
        '
        Me.DmsAccountList2.AllCompanies = False
        Me.DmsAccountList2.Amc = 11
        Me.DmsAccountList2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAccountList2.Location = New System.Drawing.Point(235, 389)
        Me.DmsAccountList2.Name = "DmsAccountList2"
        Me.DmsAccountList2.RecordName = "NextSettings"
        Me.DmsAccountList2.Size = New System.Drawing.Size(257, 23)
        Me.DmsAccountList2.Svmc = 0
        Me.DmsAccountList2.TabIndex = 33
        Me.DmsAccountList2.Type = DorleVo.DmsAccountList.AccountType.SaleLedger
        Me.DmsAccountList2.Vmc = 1
        '
        'DmsAccountList3
        '
        Me.DmsAccountList3.AllCompanies = False
        Me.DmsAccountList3.Amc = 12
        Me.DmsAccountList3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsAccountList3.Location = New System.Drawing.Point(235, 418)
        Me.DmsAccountList3.Name = "DmsAccountList3"
        Me.DmsAccountList3.RecordName = "NextSettings"
        Me.DmsAccountList3.Size = New System.Drawing.Size(257, 23)
        Me.DmsAccountList3.Svmc = 0
        Me.DmsAccountList3.TabIndex = 34
        Me.DmsAccountList3.Type = DorleVo.DmsAccountList.AccountType.SaleLedger
        Me.DmsAccountList3.Vmc = 1
        '
        'DmsLabel18
        '
        Me.DmsLabel18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel18.ImageAlign = Nothing
        Me.DmsLabel18.Location = New System.Drawing.Point(9, 360)
        Me.DmsLabel18.Name = "DmsLabel18"
        Me.DmsLabel18.Size = New System.Drawing.Size(166, 13)
        Me.DmsLabel18.TabIndex = 35
        Me.DmsLabel18.Text = "E-Commerce Sales Ledger Account"
        Me.DmsLabel18.TextAlign = Nothing
        '
        'DmsLabel19
        '
        Me.DmsLabel19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel19.ImageAlign = Nothing
        Me.DmsLabel19.Location = New System.Drawing.Point(10, 389)
        Me.DmsLabel19.Name = "DmsLabel19"
        Me.DmsLabel19.Size = New System.Drawing.Size(140, 13)
        Me.DmsLabel19.TabIndex = 36
        Me.DmsLabel19.Text = "Vetrino Sales Ledger Account"
        Me.DmsLabel19.TextAlign = Nothing
        '
        'DmsLabel20
        '
        Me.DmsLabel20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel20.ImageAlign = Nothing
        Me.DmsLabel20.Location = New System.Drawing.Point(10, 418)
        Me.DmsLabel20.Name = "DmsLabel20"
        Me.DmsLabel20.Size = New System.Drawing.Size(201, 13)
        Me.DmsLabel20.TabIndex = 37
        Me.DmsLabel20.Text = "Extended Warranty Sales Ledger Account"
        Me.DmsLabel20.TextAlign = Nothing
        '
        'frmIvecoNextSettings
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1047, 612)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.TransmissionTextBox)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmIvecoNextSettings"
        Me.Text = "NEXT2"
        Me.Controls.SetChildIndex(Me.Panel2, 0)
        Me.Controls.SetChildIndex(Me.TransmissionTextBox, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        CType(Me.EnabledCheckBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.SeparatorControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeparatorControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DmsLabel4 As DorleVo.DmsLabel
    Friend WithEvents BranchLookup As DorleVo.DmsLookup
    Friend WithEvents SapTextBox As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents EnabledCheckBox As DorleVo.DmsCheckBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel5 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel6 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel7 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents TransmissionTextBox As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel8 As DorleVo.DmsLabel
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents TypeLookup As DorleVo.DmsLookup
    Friend WithEvents DmsLabel9 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents DmsButton3 As DorleVo.DmsButton
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel10 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel11 As DorleVo.DmsLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents DmsLabel12 As DorleVo.DmsLabel
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents DmsLabel15 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel14 As DorleVo.DmsLabel
    Friend WithEvents ChannelLookup As DorleVo.DmsLookup
    Friend WithEvents DmsLabel13 As DorleVo.DmsLabel
    Friend WithEvents ProfileLookup As DorleVo.DmsLookup
    Friend WithEvents DmsReport1 As DorleVo.DmsReport
    Friend WithEvents DmsLabel16 As DorleVo.DmsLabel
    Friend WithEvents DmsButton4 As DorleVo.DmsButton
    Friend WithEvents SeparatorControl2 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents SeparatorControl1 As DevExpress.XtraEditors.SeparatorControl
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents DmsAccountList1 As DorleVo.DmsAccountList
    Friend WithEvents DmsLabel17 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel20 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel19 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel18 As DorleVo.DmsLabel
    Friend WithEvents DmsAccountList3 As DorleVo.DmsAccountList
    Friend WithEvents DmsAccountList2 As DorleVo.DmsAccountList
End Class
