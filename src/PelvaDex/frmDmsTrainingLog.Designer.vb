<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDmsTrainingLog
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDmsTrainingLog))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsItemList1 = New DorleVo.DmsItemList()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsTextBox5 = New DorleVo.DmsTextBox()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.DmsTextBox6 = New DorleVo.DmsTextBox()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.DmsTextBox7 = New DorleVo.DmsTextBox()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.DmsTextBox8 = New DorleVo.DmsTextBox()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.DmsTextBox9 = New DorleVo.DmsTextBox()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.DmsCheckBox1 = New DorleVo.DmsCheckBox()
        Me.DmsCheckBox2 = New DorleVo.DmsCheckBox()
        Me.btnSave = New DorleVo.DmsButton()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.DmsTextBox10 = New DorleVo.DmsTextBox()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.tblAddlOptions = New DorleVo.DmsTable()
        Me.btnAddCharge = New DorleVo.DmsButton()
        Me.btnDelete = New DorleVo.DmsButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnInvoice = New DorleVo.DmsButton()
        Me.DmsTextBox11 = New DorleVo.DmsTextBox()
        Me.btnCancel = New DorleVo.DmsButton()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 617)
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Empty
        Me.Label1.Location = New System.Drawing.Point(16, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Log No"
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(128, 24)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "Log"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 1
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Empty
        Me.Label2.Location = New System.Drawing.Point(16, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 23)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Customer "
        '
        'DmsItemList1
        '
        Me.DmsItemList1.Amc = 2
        Me.DmsItemList1.DisplayId = True
        Me.DmsItemList1.DmsRecordName = "Log"
        Me.DmsItemList1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsItemList1.Location = New System.Drawing.Point(504, 56)
        Me.DmsItemList1.LookupAmc = 10
        Me.DmsItemList1.LookupFileName = "DMS.BILLING"
        Me.DmsItemList1.Name = "DmsItemList1"
        Me.DmsItemList1.Prefix = Nothing
        Me.DmsItemList1.Selection = DorleVo.DmsItemList.SelectionList.Single
        Me.DmsItemList1.Size = New System.Drawing.Size(88, 24)
        Me.DmsItemList1.Sorted = True
        Me.DmsItemList1.Svmc = 0
        Me.DmsItemList1.TabIndex = 4
        Me.DmsItemList1.Vmc = 0
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Empty
        Me.Label3.Location = New System.Drawing.Point(16, 136)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 23)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Starting Date"
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 3
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(128, 136)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Log"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 6
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.DmsTextBox2.Vmc = 0
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Empty
        Me.Label4.Location = New System.Drawing.Point(16, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 23)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "No of Days"
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 4
        Me.DmsTextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(128, 32)
        Me.DmsTextBox3.MultiLine = False
        Me.DmsTextBox3.MultiLineSeperator = "ü"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "Log"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(40, 24)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 7
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox3.Vmc = 1
        '
        'Label5
        '
        Me.Label5.ForeColor = System.Drawing.Color.Empty
        Me.Label5.Location = New System.Drawing.Point(16, 96)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 23)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Consultant"
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = True
        Me.DmsLookup1.Amc = 5
        Me.DmsLookup1.DefaultValue = "1"
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsRecordName = "Log"
        Me.DmsLookup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Location = New System.Drawing.Point(128, 96)
        Me.DmsLookup1.LookupAmc = "1"
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = "DMS.CONSULTANT"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(296, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 5
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Vmc = 0
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.Empty
        Me.Label6.Location = New System.Drawing.Point(16, 72)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 23)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Daily Rate"
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 6
        Me.DmsTextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(128, 72)
        Me.DmsTextBox4.MultiLine = False
        Me.DmsTextBox4.MultiLineSeperator = "ü"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "Log"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 12
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox4.Vmc = 1
        '
        'DmsTextBox5
        '
        Me.DmsTextBox5.Amc = 6
        Me.DmsTextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox5.IsSage = False
        Me.DmsTextBox5.Location = New System.Drawing.Point(320, 72)
        Me.DmsTextBox5.MultiLine = False
        Me.DmsTextBox5.MultiLineSeperator = "ü"
        Me.DmsTextBox5.Name = "DmsTextBox5"
        Me.DmsTextBox5.Password = False
        Me.DmsTextBox5.RecordName = "Log"
        Me.DmsTextBox5.SelectionStart = 0
        Me.DmsTextBox5.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox5.Svmc = 0
        Me.DmsTextBox5.TabIndex = 13
        Me.DmsTextBox5.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox5.Vmc = 2
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.Empty
        Me.Label7.Location = New System.Drawing.Point(208, 72)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 23)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Overnight Rate"
        '
        'DmsTextBox6
        '
        Me.DmsTextBox6.Amc = 6
        Me.DmsTextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox6.IsSage = False
        Me.DmsTextBox6.Location = New System.Drawing.Point(512, 72)
        Me.DmsTextBox6.MultiLine = False
        Me.DmsTextBox6.MultiLineSeperator = "ü"
        Me.DmsTextBox6.Name = "DmsTextBox6"
        Me.DmsTextBox6.Password = False
        Me.DmsTextBox6.RecordName = "Log"
        Me.DmsTextBox6.SelectionStart = 0
        Me.DmsTextBox6.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox6.Svmc = 0
        Me.DmsTextBox6.TabIndex = 14
        Me.DmsTextBox6.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox6.Vmc = 3
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.Empty
        Me.Label8.Location = New System.Drawing.Point(400, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 23)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Sustenenance Rate"
        '
        'DmsTextBox7
        '
        Me.DmsTextBox7.Amc = 6
        Me.DmsTextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox7.IsSage = False
        Me.DmsTextBox7.Location = New System.Drawing.Point(704, 72)
        Me.DmsTextBox7.MultiLine = False
        Me.DmsTextBox7.MultiLineSeperator = "ü"
        Me.DmsTextBox7.Name = "DmsTextBox7"
        Me.DmsTextBox7.Password = False
        Me.DmsTextBox7.RecordName = "Log"
        Me.DmsTextBox7.SelectionStart = 0
        Me.DmsTextBox7.Size = New System.Drawing.Size(64, 24)
        Me.DmsTextBox7.Svmc = 0
        Me.DmsTextBox7.TabIndex = 15
        Me.DmsTextBox7.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.DmsTextBox7.Vmc = 4
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.Empty
        Me.Label9.Location = New System.Drawing.Point(592, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 23)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Mileage Rate "
        '
        'DmsTextBox8
        '
        Me.DmsTextBox8.Amc = 7
        Me.DmsTextBox8.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox8.IsSage = False
        Me.DmsTextBox8.Location = New System.Drawing.Point(320, 32)
        Me.DmsTextBox8.MultiLine = False
        Me.DmsTextBox8.MultiLineSeperator = "ü"
        Me.DmsTextBox8.Name = "DmsTextBox8"
        Me.DmsTextBox8.Password = False
        Me.DmsTextBox8.RecordName = "Log"
        Me.DmsTextBox8.SelectionStart = 0
        Me.DmsTextBox8.Size = New System.Drawing.Size(40, 24)
        Me.DmsTextBox8.Svmc = 0
        Me.DmsTextBox8.TabIndex = 8
        Me.DmsTextBox8.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox8.Vmc = 1
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.Color.Empty
        Me.Label10.Location = New System.Drawing.Point(208, 32)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 23)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "No of Overnights"
        '
        'DmsTextBox9
        '
        Me.DmsTextBox9.Amc = 8
        Me.DmsTextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(226, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.DmsTextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox9.IsSage = False
        Me.DmsTextBox9.Location = New System.Drawing.Point(512, 32)
        Me.DmsTextBox9.MultiLine = False
        Me.DmsTextBox9.MultiLineSeperator = "ü"
        Me.DmsTextBox9.Name = "DmsTextBox9"
        Me.DmsTextBox9.Password = False
        Me.DmsTextBox9.RecordName = "Log"
        Me.DmsTextBox9.SelectionStart = 0
        Me.DmsTextBox9.Size = New System.Drawing.Size(40, 24)
        Me.DmsTextBox9.Svmc = 0
        Me.DmsTextBox9.TabIndex = 9
        Me.DmsTextBox9.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox9.Vmc = 1
        '
        'Label11
        '
        Me.Label11.ForeColor = System.Drawing.Color.Empty
        Me.Label11.Location = New System.Drawing.Point(400, 32)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 32)
        Me.Label11.TabIndex = 21
        Me.Label11.Text = "No of Sustenance Only Days"
        '
        'DmsCheckBox1
        '
        Me.DmsCheckBox1.Amc = 9
        Me.DmsCheckBox1.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox1.enabled = True
        Me.DmsCheckBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsCheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox1.ForeColor = System.Drawing.Color.Empty
        Me.DmsCheckBox1.Location = New System.Drawing.Point(592, 32)
        Me.DmsCheckBox1.Name = "DmsCheckBox1"
        Me.DmsCheckBox1.RecordName = "Log"
        Me.DmsCheckBox1.Size = New System.Drawing.Size(168, 16)
        Me.DmsCheckBox1.Svmc = 0
        Me.DmsCheckBox1.TabIndex = 11
        Me.DmsCheckBox1.Text = "Mileage to site ?"
        Me.DmsCheckBox1.Vmc = 0
        '
        'DmsCheckBox2
        '
        Me.DmsCheckBox2.Amc = 10
        Me.DmsCheckBox2.CheckAlign = DevExpress.Utils.HorzAlignment.Far
        Me.DmsCheckBox2.enabled = True
        Me.DmsCheckBox2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsCheckBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsCheckBox2.ForeColor = System.Drawing.Color.Empty
        Me.DmsCheckBox2.Location = New System.Drawing.Point(592, 48)
        Me.DmsCheckBox2.Name = "DmsCheckBox2"
        Me.DmsCheckBox2.RecordName = "Log"
        Me.DmsCheckBox2.Size = New System.Drawing.Size(168, 16)
        Me.DmsCheckBox2.Svmc = 0
        Me.DmsCheckBox2.TabIndex = 12
        Me.DmsCheckBox2.Text = "Mileage from site ?"
        Me.DmsCheckBox2.Vmc = 0
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.MediumBlue
        Me.btnSave.DefaultButton = False
        Me.btnSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.ForeColor = System.Drawing.Color.White
        Me.btnSave.Location = New System.Drawing.Point(712, 552)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 23)
        Me.btnSave.TabIndex = 18
        Me.btnSave.Text = "Save"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.ForeColor = System.Drawing.Color.Empty
        Me.Label12.Location = New System.Drawing.Point(24, 448)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(192, 23)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "Consultancy Description"
        '
        'DmsTextBox10
        '
        Me.DmsTextBox10.Amc = 19
        Me.DmsTextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox10.IsSage = False
        Me.DmsTextBox10.Location = New System.Drawing.Point(24, 464)
        Me.DmsTextBox10.MultiLine = True
        Me.DmsTextBox10.MultiLineSeperator = "ü"
        Me.DmsTextBox10.Name = "DmsTextBox10"
        Me.DmsTextBox10.Password = False
        Me.DmsTextBox10.RecordName = "Log"
        Me.DmsTextBox10.SelectionStart = 0
        Me.DmsTextBox10.Size = New System.Drawing.Size(464, 112)
        Me.DmsTextBox10.Svmc = 0
        Me.DmsTextBox10.TabIndex = 20
        Me.DmsTextBox10.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox10.Vmc = 0
        '
        'Label13
        '
        Me.Label13.ForeColor = System.Drawing.Color.Empty
        Me.Label13.Location = New System.Drawing.Point(16, 304)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(100, 23)
        Me.Label13.TabIndex = 28
        Me.Label13.Text = "Additional Charges"
        '
        'tblAddlOptions
        '
        Me.tblAddlOptions.AllowManualSort = False
        Me.tblAddlOptions.AllowMultiSelect = False
        Me.tblAddlOptions.Backcolor = System.Drawing.Color.Empty
        Me.tblAddlOptions.Checked = False
        Me.tblAddlOptions.Cols = 0
        Me.tblAddlOptions.ColumnAutoSize = True
        Me.tblAddlOptions.DmsDataControl = Nothing
        Me.tblAddlOptions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblAddlOptions.Location = New System.Drawing.Point(24, 328)
        Me.tblAddlOptions.Name = "tblAddlOptions"
        Me.tblAddlOptions.NoRefresh = False
        Me.tblAddlOptions.Size = New System.Drawing.Size(456, 112)
        Me.tblAddlOptions.TabIndex = 29
        Me.tblAddlOptions.TableStyle = DorleVo.DmsTable.Style.Grid
        '
        'btnAddCharge
        '
        Me.btnAddCharge.BackColor = System.Drawing.Color.MediumBlue
        Me.btnAddCharge.DefaultButton = False
        Me.btnAddCharge.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddCharge.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddCharge.ForeColor = System.Drawing.Color.White
        Me.btnAddCharge.Location = New System.Drawing.Point(504, 424)
        Me.btnAddCharge.Name = "btnAddCharge"
        Me.btnAddCharge.Size = New System.Drawing.Size(48, 23)
        Me.btnAddCharge.TabIndex = 16
        Me.btnAddCharge.Text = "Add"
        Me.btnAddCharge.UseVisualStyleBackColor = False
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.MediumBlue
        Me.btnDelete.DefaultButton = False
        Me.btnDelete.Enabled = False
        Me.btnDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.White
        Me.btnDelete.Location = New System.Drawing.Point(504, 392)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(48, 23)
        Me.btnDelete.TabIndex = 17
        Me.btnDelete.Text = "Delete"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox4)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox5)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox6)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox7)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox8)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox9)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox1)
        Me.GroupBox1.Controls.Add(Me.DmsCheckBox2)
        Me.GroupBox1.Controls.Add(Me.DmsTextBox3)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 176)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(776, 120)
        Me.GroupBox1.TabIndex = 44
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Training/Consultancy"
        '
        'btnInvoice
        '
        Me.btnInvoice.BackColor = System.Drawing.Color.MediumBlue
        Me.btnInvoice.DefaultButton = False
        Me.btnInvoice.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnInvoice.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInvoice.ForeColor = System.Drawing.Color.White
        Me.btnInvoice.Location = New System.Drawing.Point(624, 552)
        Me.btnInvoice.Name = "btnInvoice"
        Me.btnInvoice.Size = New System.Drawing.Size(75, 23)
        Me.btnInvoice.TabIndex = 19
        Me.btnInvoice.Text = "Invoice"
        Me.btnInvoice.UseVisualStyleBackColor = False
        '
        'DmsTextBox11
        '
        Me.DmsTextBox11.Amc = 21
        Me.DmsTextBox11.Enabled = False
        Me.DmsTextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox11.IsSage = False
        Me.DmsTextBox11.Location = New System.Drawing.Point(128, 56)
        Me.DmsTextBox11.MultiLine = False
        Me.DmsTextBox11.MultiLineSeperator = "ü"
        Me.DmsTextBox11.Name = "DmsTextBox11"
        Me.DmsTextBox11.Password = False
        Me.DmsTextBox11.RecordName = "Log"
        Me.DmsTextBox11.SelectionStart = 0
        Me.DmsTextBox11.Size = New System.Drawing.Size(336, 24)
        Me.DmsTextBox11.Svmc = 0
        Me.DmsTextBox11.TabIndex = 3
        Me.DmsTextBox11.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox11.Vmc = 0
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.MediumBlue
        Me.btnCancel.DefaultButton = False
        Me.btnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.White
        Me.btnCancel.Location = New System.Drawing.Point(288, 24)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel Log"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'frmDmsTrainingLog
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(800, 641)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.DmsTextBox11)
        Me.Controls.Add(Me.btnInvoice)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnAddCharge)
        Me.Controls.Add(Me.tblAddlOptions)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.DmsTextBox10)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.DmsLookup1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DmsItemList1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmDmsTrainingLog"
        Me.Text = "Training Log"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.DmsItemList1, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.Label5, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup1, 0)
        Me.Controls.SetChildIndex(Me.btnSave, 0)
        Me.Controls.SetChildIndex(Me.Label12, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox10, 0)
        Me.Controls.SetChildIndex(Me.Label13, 0)
        Me.Controls.SetChildIndex(Me.tblAddlOptions, 0)
        Me.Controls.SetChildIndex(Me.btnAddCharge, 0)
        Me.Controls.SetChildIndex(Me.btnDelete, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.btnInvoice, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox11, 0)
        Me.Controls.SetChildIndex(Me.btnCancel, 0)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsItemList1 As DorleVo.DmsItemList
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox5 As DorleVo.DmsTextBox
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox6 As DorleVo.DmsTextBox
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox7 As DorleVo.DmsTextBox
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox8 As DorleVo.DmsTextBox
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox9 As DorleVo.DmsTextBox
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents DmsCheckBox1 As DorleVo.DmsCheckBox
    Friend WithEvents DmsCheckBox2 As DorleVo.DmsCheckBox
    Friend WithEvents btnSave As DorleVo.DmsButton
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox10 As DorleVo.DmsTextBox
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents btnAddCharge As DorleVo.DmsButton
    Friend WithEvents btnDelete As DorleVo.DmsButton
    Friend WithEvents tblAddlOptions As DorleVo.DmsTable
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnInvoice As DorleVo.DmsButton
    Friend WithEvents DmsTextBox11 As DorleVo.DmsTextBox
    Friend WithEvents btnCancel As DorleVo.DmsButton
End Class
