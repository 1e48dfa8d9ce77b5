Partial Class frmFordFCJ
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents fcodelabel As DorleVo.DmsLabel
    Friend WithEvents LonCodeLabel As DorleVo.DmsLabel
    Friend WithEvents code As DorleVo.DmsLookup
    Friend WithEvents fgrouplabel As DorleVo.DmsLabel
    Friend WithEvents group As DorleVo.DmsLookup
    Friend WithEvents section As DorleVo.DmsLookup
    Friend WithEvents fsectionlabel As DorleVo.DmsLabel
    Friend WithEvents jobcode As DorleVo.DmsLookup
    Friend WithEvents fjobcodelabel As DorleVo.DmsLabel
    Friend WithEvents TotalHoursLabel As DorleVo.DmsLabel
    Friend WithEvents LabourHoursTextBox As DorleVo.DmsTextBox
    Friend WithEvents LabourPriceTextBox As DorleVo.DmsTextBox
    Friend WithEvents LabourPriceLabel As DorleVo.DmsLabel
    Friend WithEvents FordPrice1Box As DorleVo.DmsTextBox
    Friend WithEvents FordFcjPriceLabel As DorleVo.DmsLabel
    Friend WithEvents FordPrice1 As DorleVo.DmsTextBox
    Friend WithEvents btnAddJob As DorleVo.DmsButton
    Friend WithEvents FcjCodeLabel As DorleVo.DmsLabel
    Friend WithEvents FCJCodeTextBox As DorleVo.DmsTextBox
    Friend WithEvents LonCodeTextBox As DorleVo.DmsTextBox
    Friend WithEvents PartsPriceLabel As DorleVo.DmsLabel
    Friend WithEvents PartsPriceTextBox As DorleVo.DmsTextBox
    Friend WithEvents SetPriceLabel As DorleVo.DmsLabel
    Friend WithEvents SetPriceTextBox As DorleVo.DmsTextBox
    Friend WithEvents LabourModelCodeLabel As DorleVo.DmsLabel
    Friend WithEvents FcjPriceLabel As DorleVo.DmsLabel
    Friend WithEvents FcjPriceTextBox As DorleVo.DmsTextBox
    Friend WithEvents model As DorleVo.DmsLookup
    Friend WithEvents FluidPriceTextBox As DorleVo.DmsTextBox
    Friend WithEvents FluidPriceLabel As DorleVo.DmsLabel
    Friend WithEvents CreatePickListButton As DorleVo.DmsButton
    Friend WithEvents FordPrice2Box As DorleVo.DmsTextBox
    Friend WithEvents FordPrice2 As DorleVo.DmsTextBox
    Friend WithEvents FordPrice3Box As DorleVo.DmsTextBox
    Friend WithEvents FordPrice3 As DorleVo.DmsTextBox
    Friend WithEvents FordPrice4Box As DorleVo.DmsTextBox
    Friend WithEvents FordPrice4 As DorleVo.DmsTextBox
    Friend WithEvents FordPrice5Box As DorleVo.DmsTextBox
    Friend WithEvents FordPrice5 As DorleVo.DmsTextBox
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents DmsLabel4 As DorleVo.DmsLabel

    'Required method for Designer support - do not modify
    'the contents of this method with the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFordFCJ))
        Me.fcodelabel = New DorleVo.DmsLabel()
        Me.code = New DorleVo.DmsLookup()
        Me.LonCodeLabel = New DorleVo.DmsLabel()
        Me.group = New DorleVo.DmsLookup()
        Me.fgrouplabel = New DorleVo.DmsLabel()
        Me.section = New DorleVo.DmsLookup()
        Me.fsectionlabel = New DorleVo.DmsLabel()
        Me.jobcode = New DorleVo.DmsLookup()
        Me.fjobcodelabel = New DorleVo.DmsLabel()
        Me.TotalHoursLabel = New DorleVo.DmsLabel()
        Me.LabourHoursTextBox = New DorleVo.DmsTextBox()
        Me.LabourPriceTextBox = New DorleVo.DmsTextBox()
        Me.LabourPriceLabel = New DorleVo.DmsLabel()
        Me.FordPrice1Box = New DorleVo.DmsTextBox()
        Me.FordFcjPriceLabel = New DorleVo.DmsLabel()
        Me.FordPrice1 = New DorleVo.DmsTextBox()
        Me.btnAddJob = New DorleVo.DmsButton()
        Me.FcjCodeLabel = New DorleVo.DmsLabel()
        Me.FCJCodeTextBox = New DorleVo.DmsTextBox()
        Me.LonCodeTextBox = New DorleVo.DmsTextBox()
        Me.PartsPriceLabel = New DorleVo.DmsLabel()
        Me.PartsPriceTextBox = New DorleVo.DmsTextBox()
        Me.SetPriceLabel = New DorleVo.DmsLabel()
        Me.SetPriceTextBox = New DorleVo.DmsTextBox()
        Me.LabourModelCodeLabel = New DorleVo.DmsLabel()
        Me.FcjPriceLabel = New DorleVo.DmsLabel()
        Me.FcjPriceTextBox = New DorleVo.DmsTextBox()
        Me.model = New DorleVo.DmsLookup()
        Me.FluidPriceTextBox = New DorleVo.DmsTextBox()
        Me.FluidPriceLabel = New DorleVo.DmsLabel()
        Me.CreatePickListButton = New DorleVo.DmsButton()
        Me.FordPrice2Box = New DorleVo.DmsTextBox()
        Me.FordPrice2 = New DorleVo.DmsTextBox()
        Me.FordPrice3Box = New DorleVo.DmsTextBox()
        Me.FordPrice3 = New DorleVo.DmsTextBox()
        Me.FordPrice4Box = New DorleVo.DmsTextBox()
        Me.FordPrice4 = New DorleVo.DmsTextBox()
        Me.FordPrice5Box = New DorleVo.DmsTextBox()
        Me.FordPrice5 = New DorleVo.DmsTextBox()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsLabel1 = New DorleVo.DmsLabel()
        Me.DmsLabel2 = New DorleVo.DmsLabel()
        Me.DmsTextBox3 = New DorleVo.DmsTextBox()
        Me.DmsTextBox4 = New DorleVo.DmsTextBox()
        Me.DmsLabel3 = New DorleVo.DmsLabel()
        Me.DmsLabel4 = New DorleVo.DmsLabel()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(8, 674)
        Me.StatusBar1.Size = New System.Drawing.Size(645, 24)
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
        'fcodelabel
        '
        Me.fcodelabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fcodelabel.ImageAlign = Nothing
        Me.fcodelabel.Location = New System.Drawing.Point(8, 132)
        Me.fcodelabel.Name = "fcodelabel"
        Me.fcodelabel.Size = New System.Drawing.Size(25, 13)
        Me.fcodelabel.TabIndex = 7
        Me.fcodelabel.Text = "Code"
        Me.fcodelabel.TextAlign = Nothing
        '
        'code
        '
        Me.code.AllowCreate = False
        Me.code.Amc = 4
        Me.code.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.code.Appearance.Options.UseFont = True
        Me.code.DefaultValue = ""
        Me.code.Description = Nothing
        Me.code.DmsDataControl = Nothing
        Me.code.DmsRecordName = "Data"
        Me.code.Enabled = False
        Me.code.IsCompany = False
        Me.code.Location = New System.Drawing.Point(120, 132)
        Me.code.LookupAmc = "2"
        Me.code.LookupFileName = "FORD.FCJ.INDEX"
        Me.code.LookupItemName = ""
        Me.code.Name = "code"
        Me.code.Size = New System.Drawing.Size(351, 24)
        Me.code.Svmc = 0
        Me.code.TabIndex = 8
        Me.code.Value = Nothing
        Me.code.Vmc = 0
        '
        'LonCodeLabel
        '
        Me.LonCodeLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LonCodeLabel.ImageAlign = Nothing
        Me.LonCodeLabel.Location = New System.Drawing.Point(8, 192)
        Me.LonCodeLabel.Name = "LonCodeLabel"
        Me.LonCodeLabel.Size = New System.Drawing.Size(73, 13)
        Me.LonCodeLabel.TabIndex = 9
        Me.LonCodeLabel.Text = "LON14 Code(s)"
        Me.LonCodeLabel.TextAlign = Nothing
        '
        'group
        '
        Me.group.AllowCreate = False
        Me.group.Amc = 1
        Me.group.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.group.Appearance.Options.UseFont = True
        Me.group.DefaultValue = ""
        Me.group.Description = Nothing
        Me.group.DmsDataControl = Nothing
        Me.group.DmsRecordName = "Data"
        Me.group.IsCompany = False
        Me.group.Location = New System.Drawing.Point(120, 39)
        Me.group.LookupAmc = "3"
        Me.group.LookupFileName = "FORD.FCJ.INDEX"
        Me.group.LookupItemName = "FGRP"
        Me.group.Name = "group"
        Me.group.Size = New System.Drawing.Size(351, 24)
        Me.group.Svmc = 0
        Me.group.TabIndex = 2
        Me.group.Value = Nothing
        Me.group.Vmc = 0
        '
        'fgrouplabel
        '
        Me.fgrouplabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fgrouplabel.ImageAlign = Nothing
        Me.fgrouplabel.Location = New System.Drawing.Point(8, 39)
        Me.fgrouplabel.Name = "fgrouplabel"
        Me.fgrouplabel.Size = New System.Drawing.Size(29, 13)
        Me.fgrouplabel.TabIndex = 1
        Me.fgrouplabel.Text = "Group"
        Me.fgrouplabel.TextAlign = Nothing
        '
        'section
        '
        Me.section.AllowCreate = False
        Me.section.Amc = 2
        Me.section.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.section.Appearance.Options.UseFont = True
        Me.section.DefaultValue = ""
        Me.section.Description = Nothing
        Me.section.DmsDataControl = Nothing
        Me.section.DmsRecordName = "Data"
        Me.section.Enabled = False
        Me.section.IsCompany = False
        Me.section.Location = New System.Drawing.Point(120, 69)
        Me.section.LookupAmc = "2"
        Me.section.LookupFileName = "FORD.FCJ.INDEX"
        Me.section.LookupItemName = ""
        Me.section.Name = "section"
        Me.section.Size = New System.Drawing.Size(351, 24)
        Me.section.Svmc = 0
        Me.section.TabIndex = 4
        Me.section.Value = Nothing
        Me.section.Vmc = 0
        '
        'fsectionlabel
        '
        Me.fsectionlabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fsectionlabel.ImageAlign = Nothing
        Me.fsectionlabel.Location = New System.Drawing.Point(8, 70)
        Me.fsectionlabel.Name = "fsectionlabel"
        Me.fsectionlabel.Size = New System.Drawing.Size(35, 13)
        Me.fsectionlabel.TabIndex = 3
        Me.fsectionlabel.Text = "Section"
        Me.fsectionlabel.TextAlign = Nothing
        '
        'jobcode
        '
        Me.jobcode.AllowCreate = False
        Me.jobcode.Amc = 3
        Me.jobcode.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jobcode.Appearance.Options.UseFont = True
        Me.jobcode.DefaultValue = ""
        Me.jobcode.Description = Nothing
        Me.jobcode.DmsDataControl = Nothing
        Me.jobcode.DmsRecordName = "Data"
        Me.jobcode.Enabled = False
        Me.jobcode.IsCompany = False
        Me.jobcode.Location = New System.Drawing.Point(120, 102)
        Me.jobcode.LookupAmc = "2"
        Me.jobcode.LookupFileName = "FORD.FCJ.INDEX"
        Me.jobcode.LookupItemName = ""
        Me.jobcode.Name = "jobcode"
        Me.jobcode.Size = New System.Drawing.Size(351, 24)
        Me.jobcode.Svmc = 0
        Me.jobcode.TabIndex = 6
        Me.jobcode.Value = Nothing
        Me.jobcode.Vmc = 0
        '
        'fjobcodelabel
        '
        Me.fjobcodelabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.fjobcodelabel.ImageAlign = Nothing
        Me.fjobcodelabel.Location = New System.Drawing.Point(8, 102)
        Me.fjobcodelabel.Name = "fjobcodelabel"
        Me.fjobcodelabel.Size = New System.Drawing.Size(45, 13)
        Me.fjobcodelabel.TabIndex = 5
        Me.fjobcodelabel.Text = "Job Code"
        Me.fjobcodelabel.TextAlign = Nothing
        '
        'TotalHoursLabel
        '
        Me.TotalHoursLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TotalHoursLabel.ImageAlign = Nothing
        Me.TotalHoursLabel.Location = New System.Drawing.Point(8, 249)
        Me.TotalHoursLabel.Name = "TotalHoursLabel"
        Me.TotalHoursLabel.Size = New System.Drawing.Size(55, 13)
        Me.TotalHoursLabel.TabIndex = 11
        Me.TotalHoursLabel.Text = "Total Hours"
        Me.TotalHoursLabel.TextAlign = Nothing
        '
        'LabourHoursTextBox
        '
        Me.LabourHoursTextBox.Amc = 5
        Me.LabourHoursTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabourHoursTextBox.Appearance.Options.UseFont = True
        Me.LabourHoursTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.LabourHoursTextBox.DmsDataControl = Nothing
        Me.LabourHoursTextBox.Enabled = False
        Me.LabourHoursTextBox.IsModified = False
        Me.LabourHoursTextBox.IsSage = False
        Me.LabourHoursTextBox.Location = New System.Drawing.Point(120, 249)
        Me.LabourHoursTextBox.MultiLine = False
        Me.LabourHoursTextBox.MultiLineSeperator = "ü"
        Me.LabourHoursTextBox.Name = "LabourHoursTextBox"
        Me.LabourHoursTextBox.Password = False
        Me.LabourHoursTextBox.RecordName = "FcjData"
        Me.LabourHoursTextBox.SelectionStart = 0
        Me.LabourHoursTextBox.Size = New System.Drawing.Size(67, 24)
        Me.LabourHoursTextBox.Svmc = 0
        Me.LabourHoursTextBox.TabIndex = 12
        Me.LabourHoursTextBox.Type = DorleVo.DmsTextBox.DataType.Number
        Me.LabourHoursTextBox.Vmc = 0
        '
        'LabourPriceTextBox
        '
        Me.LabourPriceTextBox.Amc = 14
        Me.LabourPriceTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabourPriceTextBox.Appearance.Options.UseFont = True
        Me.LabourPriceTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.LabourPriceTextBox.DmsDataControl = Nothing
        Me.LabourPriceTextBox.Enabled = False
        Me.LabourPriceTextBox.IsModified = False
        Me.LabourPriceTextBox.IsSage = False
        Me.LabourPriceTextBox.Location = New System.Drawing.Point(387, 249)
        Me.LabourPriceTextBox.MultiLine = False
        Me.LabourPriceTextBox.MultiLineSeperator = "ü"
        Me.LabourPriceTextBox.Name = "LabourPriceTextBox"
        Me.LabourPriceTextBox.Password = False
        Me.LabourPriceTextBox.RecordName = "FcjData"
        Me.LabourPriceTextBox.SelectionStart = 0
        Me.LabourPriceTextBox.Size = New System.Drawing.Size(67, 24)
        Me.LabourPriceTextBox.Svmc = 0
        Me.LabourPriceTextBox.TabIndex = 14
        Me.LabourPriceTextBox.Type = DorleVo.DmsTextBox.DataType.Number
        Me.LabourPriceTextBox.Vmc = 0
        '
        'LabourPriceLabel
        '
        Me.LabourPriceLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabourPriceLabel.ImageAlign = Nothing
        Me.LabourPriceLabel.Location = New System.Drawing.Point(261, 249)
        Me.LabourPriceLabel.Name = "LabourPriceLabel"
        Me.LabourPriceLabel.Size = New System.Drawing.Size(106, 13)
        Me.LabourPriceLabel.TabIndex = 13
        Me.LabourPriceLabel.Text = "Labour Price (exc vat)"
        Me.LabourPriceLabel.TextAlign = Nothing
        '
        'FordPrice1Box
        '
        Me.FordPrice1Box.Amc = 50
        Me.FordPrice1Box.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FordPrice1Box.Appearance.Options.UseFont = True
        Me.FordPrice1Box.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FordPrice1Box.DmsDataControl = Nothing
        Me.FordPrice1Box.Enabled = False
        Me.FordPrice1Box.IsModified = False
        Me.FordPrice1Box.IsSage = False
        Me.FordPrice1Box.Location = New System.Drawing.Point(132, 511)
        Me.FordPrice1Box.MultiLine = False
        Me.FordPrice1Box.MultiLineSeperator = "ü"
        Me.FordPrice1Box.Name = "FordPrice1Box"
        Me.FordPrice1Box.Password = False
        Me.FordPrice1Box.RecordName = "FcjData"
        Me.FordPrice1Box.SelectionStart = 0
        Me.FordPrice1Box.Size = New System.Drawing.Size(162, 24)
        Me.FordPrice1Box.Svmc = 1
        Me.FordPrice1Box.TabIndex = 16
        Me.FordPrice1Box.Type = DorleVo.DmsTextBox.DataType.String
        Me.FordPrice1Box.Visible = False
        Me.FordPrice1Box.Vmc = 1
        '
        'FordFcjPriceLabel
        '
        Me.FordFcjPriceLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FordFcjPriceLabel.ImageAlign = Nothing
        Me.FordFcjPriceLabel.Location = New System.Drawing.Point(6, 511)
        Me.FordFcjPriceLabel.Name = "FordFcjPriceLabel"
        Me.FordFcjPriceLabel.Size = New System.Drawing.Size(74, 13)
        Me.FordFcjPriceLabel.TabIndex = 15
        Me.FordFcjPriceLabel.Text = "Ford FCJ Prices"
        Me.FordFcjPriceLabel.TextAlign = Nothing
        Me.FordFcjPriceLabel.Visible = False
        '
        'FordPrice1
        '
        Me.FordPrice1.Amc = 50
        Me.FordPrice1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FordPrice1.Appearance.Options.UseFont = True
        Me.FordPrice1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FordPrice1.DmsDataControl = Nothing
        Me.FordPrice1.Enabled = False
        Me.FordPrice1.IsModified = False
        Me.FordPrice1.IsSage = False
        Me.FordPrice1.Location = New System.Drawing.Point(300, 511)
        Me.FordPrice1.MultiLine = False
        Me.FordPrice1.MultiLineSeperator = "ü"
        Me.FordPrice1.Name = "FordPrice1"
        Me.FordPrice1.Password = False
        Me.FordPrice1.RecordName = "FcjData"
        Me.FordPrice1.SelectionStart = 0
        Me.FordPrice1.Size = New System.Drawing.Size(88, 24)
        Me.FordPrice1.Svmc = 3
        Me.FordPrice1.TabIndex = 18
        Me.FordPrice1.Type = DorleVo.DmsTextBox.DataType.Number
        Me.FordPrice1.Visible = False
        Me.FordPrice1.Vmc = 1
        '
        'btnAddJob
        '
        Me.btnAddJob.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddJob.Appearance.Options.UseFont = True
        Me.btnAddJob.DefaultButton = False
        Me.btnAddJob.DmsDataControl = Nothing
        Me.btnAddJob.Enabled = False
        Me.btnAddJob.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddJob.Location = New System.Drawing.Point(477, 481)
        Me.btnAddJob.Name = "btnAddJob"
        Me.btnAddJob.Size = New System.Drawing.Size(109, 23)
        Me.btnAddJob.TabIndex = 19
        Me.btnAddJob.Text = "Add Labour Job(s)"
        Me.btnAddJob.UseVisualStyleBackColor = False
        '
        'FcjCodeLabel
        '
        Me.FcjCodeLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FcjCodeLabel.ImageAlign = Nothing
        Me.FcjCodeLabel.Location = New System.Drawing.Point(8, 162)
        Me.FcjCodeLabel.Name = "FcjCodeLabel"
        Me.FcjCodeLabel.Size = New System.Drawing.Size(81, 13)
        Me.FcjCodeLabel.TabIndex = 20
        Me.FcjCodeLabel.Text = "Menu code (FCJ)"
        Me.FcjCodeLabel.TextAlign = Nothing
        '
        'FCJCodeTextBox
        '
        Me.FCJCodeTextBox.Amc = 1
        Me.FCJCodeTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FCJCodeTextBox.Appearance.Options.UseFont = True
        Me.FCJCodeTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FCJCodeTextBox.DmsDataControl = Nothing
        Me.FCJCodeTextBox.IsModified = False
        Me.FCJCodeTextBox.IsSage = False
        Me.FCJCodeTextBox.Location = New System.Drawing.Point(120, 162)
        Me.FCJCodeTextBox.MultiLine = False
        Me.FCJCodeTextBox.MultiLineSeperator = "ü"
        Me.FCJCodeTextBox.Name = "FCJCodeTextBox"
        Me.FCJCodeTextBox.Password = False
        Me.FCJCodeTextBox.RecordName = "FcjData"
        Me.FCJCodeTextBox.SelectionStart = 0
        Me.FCJCodeTextBox.Size = New System.Drawing.Size(351, 24)
        Me.FCJCodeTextBox.Svmc = 0
        Me.FCJCodeTextBox.TabIndex = 21
        Me.FCJCodeTextBox.Type = DorleVo.DmsTextBox.DataType.String
        Me.FCJCodeTextBox.Vmc = 0
        '
        'LonCodeTextBox
        '
        Me.LonCodeTextBox.Amc = 3
        Me.LonCodeTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LonCodeTextBox.Appearance.Options.UseFont = True
        Me.LonCodeTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.LonCodeTextBox.DmsDataControl = Nothing
        Me.LonCodeTextBox.Enabled = False
        Me.LonCodeTextBox.IsModified = False
        Me.LonCodeTextBox.IsSage = False
        Me.LonCodeTextBox.Location = New System.Drawing.Point(120, 192)
        Me.LonCodeTextBox.MultiLine = True
        Me.LonCodeTextBox.MultiLineSeperator = "ý"
        Me.LonCodeTextBox.Name = "LonCodeTextBox"
        Me.LonCodeTextBox.Password = False
        Me.LonCodeTextBox.RecordName = "FcjData"
        Me.LonCodeTextBox.SelectionStart = 0
        Me.LonCodeTextBox.Size = New System.Drawing.Size(351, 51)
        Me.LonCodeTextBox.Svmc = 0
        Me.LonCodeTextBox.TabIndex = 22
        Me.LonCodeTextBox.Type = DorleVo.DmsTextBox.DataType.String
        Me.LonCodeTextBox.Vmc = 0
        '
        'PartsPriceLabel
        '
        Me.PartsPriceLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PartsPriceLabel.ImageAlign = Nothing
        Me.PartsPriceLabel.Location = New System.Drawing.Point(261, 419)
        Me.PartsPriceLabel.Name = "PartsPriceLabel"
        Me.PartsPriceLabel.Size = New System.Drawing.Size(98, 13)
        Me.PartsPriceLabel.TabIndex = 23
        Me.PartsPriceLabel.Text = "Parts Price (exc vat)"
        Me.PartsPriceLabel.TextAlign = Nothing
        '
        'PartsPriceTextBox
        '
        Me.PartsPriceTextBox.Amc = 16
        Me.PartsPriceTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartsPriceTextBox.Appearance.Options.UseFont = True
        Me.PartsPriceTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.PartsPriceTextBox.DmsDataControl = Nothing
        Me.PartsPriceTextBox.Enabled = False
        Me.PartsPriceTextBox.IsModified = False
        Me.PartsPriceTextBox.IsSage = False
        Me.PartsPriceTextBox.Location = New System.Drawing.Point(387, 419)
        Me.PartsPriceTextBox.MultiLine = False
        Me.PartsPriceTextBox.MultiLineSeperator = "ü"
        Me.PartsPriceTextBox.Name = "PartsPriceTextBox"
        Me.PartsPriceTextBox.Password = False
        Me.PartsPriceTextBox.RecordName = "FcjData"
        Me.PartsPriceTextBox.SelectionStart = 0
        Me.PartsPriceTextBox.Size = New System.Drawing.Size(67, 24)
        Me.PartsPriceTextBox.Svmc = 0
        Me.PartsPriceTextBox.TabIndex = 24
        Me.PartsPriceTextBox.Type = DorleVo.DmsTextBox.DataType.Number
        Me.PartsPriceTextBox.Vmc = 0
        '
        'SetPriceLabel
        '
        Me.SetPriceLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SetPriceLabel.ImageAlign = Nothing
        Me.SetPriceLabel.Location = New System.Drawing.Point(261, 481)
        Me.SetPriceLabel.Name = "SetPriceLabel"
        Me.SetPriceLabel.Size = New System.Drawing.Size(95, 13)
        Me.SetPriceLabel.TabIndex = 25
        Me.SetPriceLabel.Text = "Fixed Price (inc vat)"
        Me.SetPriceLabel.TextAlign = Nothing
        '
        'SetPriceTextBox
        '
        Me.SetPriceTextBox.Amc = 11
        Me.SetPriceTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetPriceTextBox.Appearance.Options.UseFont = True
        Me.SetPriceTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.SetPriceTextBox.DmsDataControl = Nothing
        Me.SetPriceTextBox.IsModified = False
        Me.SetPriceTextBox.IsSage = False
        Me.SetPriceTextBox.Location = New System.Drawing.Point(387, 481)
        Me.SetPriceTextBox.MultiLine = False
        Me.SetPriceTextBox.MultiLineSeperator = "ü"
        Me.SetPriceTextBox.Name = "SetPriceTextBox"
        Me.SetPriceTextBox.Password = False
        Me.SetPriceTextBox.RecordName = "FcjData"
        Me.SetPriceTextBox.SelectionStart = 0
        Me.SetPriceTextBox.Size = New System.Drawing.Size(67, 24)
        Me.SetPriceTextBox.Svmc = 0
        Me.SetPriceTextBox.TabIndex = 26
        Me.SetPriceTextBox.Type = DorleVo.DmsTextBox.DataType.Number
        Me.SetPriceTextBox.Vmc = 0
        '
        'LabourModelCodeLabel
        '
        Me.LabourModelCodeLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabourModelCodeLabel.ImageAlign = Nothing
        Me.LabourModelCodeLabel.Location = New System.Drawing.Point(8, 9)
        Me.LabourModelCodeLabel.Name = "LabourModelCodeLabel"
        Me.LabourModelCodeLabel.Size = New System.Drawing.Size(92, 13)
        Me.LabourModelCodeLabel.TabIndex = 27
        Me.LabourModelCodeLabel.Text = "Labour Model Code"
        Me.LabourModelCodeLabel.TextAlign = Nothing
        '
        'FcjPriceLabel
        '
        Me.FcjPriceLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FcjPriceLabel.ImageAlign = Nothing
        Me.FcjPriceLabel.Location = New System.Drawing.Point(261, 451)
        Me.FcjPriceLabel.Name = "FcjPriceLabel"
        Me.FcjPriceLabel.Size = New System.Drawing.Size(87, 13)
        Me.FcjPriceLabel.TabIndex = 29
        Me.FcjPriceLabel.Text = "FCJ Price (inc vat)"
        Me.FcjPriceLabel.TextAlign = Nothing
        '
        'FcjPriceTextBox
        '
        Me.FcjPriceTextBox.Amc = 22
        Me.FcjPriceTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FcjPriceTextBox.Appearance.Options.UseFont = True
        Me.FcjPriceTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FcjPriceTextBox.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.FcjPriceTextBox.DmsDataControl = Nothing
        Me.FcjPriceTextBox.Enabled = False
        Me.FcjPriceTextBox.IsModified = False
        Me.FcjPriceTextBox.IsSage = False
        Me.FcjPriceTextBox.Location = New System.Drawing.Point(387, 451)
        Me.FcjPriceTextBox.MultiLine = False
        Me.FcjPriceTextBox.MultiLineSeperator = "ü"
        Me.FcjPriceTextBox.Name = "FcjPriceTextBox"
        Me.FcjPriceTextBox.Password = False
        Me.FcjPriceTextBox.RecordName = "FcjData"
        Me.FcjPriceTextBox.SelectionStart = 0
        Me.FcjPriceTextBox.Size = New System.Drawing.Size(67, 24)
        Me.FcjPriceTextBox.Svmc = 0
        Me.FcjPriceTextBox.TabIndex = 30
        Me.FcjPriceTextBox.Type = DorleVo.DmsTextBox.DataType.Number
        Me.FcjPriceTextBox.Vmc = 0
        '
        'model
        '
        Me.model.AllowCreate = False
        Me.model.Amc = 5
        Me.model.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.model.Appearance.Options.UseFont = True
        Me.model.DefaultValue = ""
        Me.model.Description = Nothing
        Me.model.DmsDataControl = Nothing
        Me.model.DmsRecordName = "Data"
        Me.model.IsCompany = False
        Me.model.Location = New System.Drawing.Point(120, 9)
        Me.model.LookupAmc = "1"
        Me.model.LookupFileName = "FORD.FCJ.INDEX"
        Me.model.LookupItemName = "MODELS"
        Me.model.Name = "model"
        Me.model.Size = New System.Drawing.Size(351, 24)
        Me.model.Svmc = 0
        Me.model.TabIndex = 31
        Me.model.Value = Nothing
        Me.model.Vmc = 0
        '
        'FluidPriceTextBox
        '
        Me.FluidPriceTextBox.Amc = 33
        Me.FluidPriceTextBox.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FluidPriceTextBox.Appearance.Options.UseFont = True
        Me.FluidPriceTextBox.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FluidPriceTextBox.DmsDataControl = Nothing
        Me.FluidPriceTextBox.Enabled = False
        Me.FluidPriceTextBox.IsModified = False
        Me.FluidPriceTextBox.IsSage = False
        Me.FluidPriceTextBox.Location = New System.Drawing.Point(387, 332)
        Me.FluidPriceTextBox.MultiLine = False
        Me.FluidPriceTextBox.MultiLineSeperator = "ü"
        Me.FluidPriceTextBox.Name = "FluidPriceTextBox"
        Me.FluidPriceTextBox.Password = False
        Me.FluidPriceTextBox.RecordName = "FcjData"
        Me.FluidPriceTextBox.SelectionStart = 0
        Me.FluidPriceTextBox.Size = New System.Drawing.Size(67, 24)
        Me.FluidPriceTextBox.Svmc = 0
        Me.FluidPriceTextBox.TabIndex = 32
        Me.FluidPriceTextBox.Type = DorleVo.DmsTextBox.DataType.Number
        Me.FluidPriceTextBox.Vmc = 0
        '
        'FluidPriceLabel
        '
        Me.FluidPriceLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FluidPriceLabel.ImageAlign = Nothing
        Me.FluidPriceLabel.Location = New System.Drawing.Point(261, 332)
        Me.FluidPriceLabel.Name = "FluidPriceLabel"
        Me.FluidPriceLabel.Size = New System.Drawing.Size(100, 13)
        Me.FluidPriceLabel.TabIndex = 33
        Me.FluidPriceLabel.Text = "Fluids Price (exc vat)"
        Me.FluidPriceLabel.TextAlign = Nothing
        '
        'CreatePickListButton
        '
        Me.CreatePickListButton.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CreatePickListButton.Appearance.Options.UseFont = True
        Me.CreatePickListButton.DefaultButton = False
        Me.CreatePickListButton.DmsDataControl = Nothing
        Me.CreatePickListButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CreatePickListButton.Location = New System.Drawing.Point(477, 451)
        Me.CreatePickListButton.Name = "CreatePickListButton"
        Me.CreatePickListButton.Size = New System.Drawing.Size(109, 23)
        Me.CreatePickListButton.TabIndex = 34
        Me.CreatePickListButton.Text = "Create Pick list"
        Me.CreatePickListButton.UseVisualStyleBackColor = False
        '
        'FordPrice2Box
        '
        Me.FordPrice2Box.Amc = 50
        Me.FordPrice2Box.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FordPrice2Box.Appearance.Options.UseFont = True
        Me.FordPrice2Box.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FordPrice2Box.DmsDataControl = Nothing
        Me.FordPrice2Box.Enabled = False
        Me.FordPrice2Box.IsModified = False
        Me.FordPrice2Box.IsSage = False
        Me.FordPrice2Box.Location = New System.Drawing.Point(132, 541)
        Me.FordPrice2Box.MultiLine = False
        Me.FordPrice2Box.MultiLineSeperator = "ü"
        Me.FordPrice2Box.Name = "FordPrice2Box"
        Me.FordPrice2Box.Password = False
        Me.FordPrice2Box.RecordName = "FcjData"
        Me.FordPrice2Box.SelectionStart = 0
        Me.FordPrice2Box.Size = New System.Drawing.Size(162, 24)
        Me.FordPrice2Box.Svmc = 1
        Me.FordPrice2Box.TabIndex = 35
        Me.FordPrice2Box.Type = DorleVo.DmsTextBox.DataType.String
        Me.FordPrice2Box.Visible = False
        Me.FordPrice2Box.Vmc = 2
        '
        'FordPrice2
        '
        Me.FordPrice2.Amc = 50
        Me.FordPrice2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FordPrice2.Appearance.Options.UseFont = True
        Me.FordPrice2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FordPrice2.DmsDataControl = Nothing
        Me.FordPrice2.Enabled = False
        Me.FordPrice2.IsModified = False
        Me.FordPrice2.IsSage = False
        Me.FordPrice2.Location = New System.Drawing.Point(300, 541)
        Me.FordPrice2.MultiLine = False
        Me.FordPrice2.MultiLineSeperator = "ü"
        Me.FordPrice2.Name = "FordPrice2"
        Me.FordPrice2.Password = False
        Me.FordPrice2.RecordName = "FcjData"
        Me.FordPrice2.SelectionStart = 0
        Me.FordPrice2.Size = New System.Drawing.Size(88, 24)
        Me.FordPrice2.Svmc = 3
        Me.FordPrice2.TabIndex = 36
        Me.FordPrice2.Type = DorleVo.DmsTextBox.DataType.Number
        Me.FordPrice2.Visible = False
        Me.FordPrice2.Vmc = 2
        '
        'FordPrice3Box
        '
        Me.FordPrice3Box.Amc = 50
        Me.FordPrice3Box.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FordPrice3Box.Appearance.Options.UseFont = True
        Me.FordPrice3Box.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FordPrice3Box.DmsDataControl = Nothing
        Me.FordPrice3Box.Enabled = False
        Me.FordPrice3Box.IsModified = False
        Me.FordPrice3Box.IsSage = False
        Me.FordPrice3Box.Location = New System.Drawing.Point(132, 571)
        Me.FordPrice3Box.MultiLine = False
        Me.FordPrice3Box.MultiLineSeperator = "ü"
        Me.FordPrice3Box.Name = "FordPrice3Box"
        Me.FordPrice3Box.Password = False
        Me.FordPrice3Box.RecordName = "FcjData"
        Me.FordPrice3Box.SelectionStart = 0
        Me.FordPrice3Box.Size = New System.Drawing.Size(162, 24)
        Me.FordPrice3Box.Svmc = 1
        Me.FordPrice3Box.TabIndex = 37
        Me.FordPrice3Box.Type = DorleVo.DmsTextBox.DataType.String
        Me.FordPrice3Box.Visible = False
        Me.FordPrice3Box.Vmc = 3
        '
        'FordPrice3
        '
        Me.FordPrice3.Amc = 50
        Me.FordPrice3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FordPrice3.Appearance.Options.UseFont = True
        Me.FordPrice3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FordPrice3.DmsDataControl = Nothing
        Me.FordPrice3.Enabled = False
        Me.FordPrice3.IsModified = False
        Me.FordPrice3.IsSage = False
        Me.FordPrice3.Location = New System.Drawing.Point(300, 571)
        Me.FordPrice3.MultiLine = False
        Me.FordPrice3.MultiLineSeperator = "ü"
        Me.FordPrice3.Name = "FordPrice3"
        Me.FordPrice3.Password = False
        Me.FordPrice3.RecordName = "FcjData"
        Me.FordPrice3.SelectionStart = 0
        Me.FordPrice3.Size = New System.Drawing.Size(88, 24)
        Me.FordPrice3.Svmc = 3
        Me.FordPrice3.TabIndex = 38
        Me.FordPrice3.Type = DorleVo.DmsTextBox.DataType.Number
        Me.FordPrice3.Visible = False
        Me.FordPrice3.Vmc = 3
        '
        'FordPrice4Box
        '
        Me.FordPrice4Box.Amc = 50
        Me.FordPrice4Box.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FordPrice4Box.Appearance.Options.UseFont = True
        Me.FordPrice4Box.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FordPrice4Box.DmsDataControl = Nothing
        Me.FordPrice4Box.Enabled = False
        Me.FordPrice4Box.IsModified = False
        Me.FordPrice4Box.IsSage = False
        Me.FordPrice4Box.Location = New System.Drawing.Point(132, 601)
        Me.FordPrice4Box.MultiLine = False
        Me.FordPrice4Box.MultiLineSeperator = "ü"
        Me.FordPrice4Box.Name = "FordPrice4Box"
        Me.FordPrice4Box.Password = False
        Me.FordPrice4Box.RecordName = "FcjData"
        Me.FordPrice4Box.SelectionStart = 0
        Me.FordPrice4Box.Size = New System.Drawing.Size(162, 24)
        Me.FordPrice4Box.Svmc = 1
        Me.FordPrice4Box.TabIndex = 39
        Me.FordPrice4Box.Type = DorleVo.DmsTextBox.DataType.String
        Me.FordPrice4Box.Visible = False
        Me.FordPrice4Box.Vmc = 4
        '
        'FordPrice4
        '
        Me.FordPrice4.Amc = 50
        Me.FordPrice4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FordPrice4.Appearance.Options.UseFont = True
        Me.FordPrice4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FordPrice4.DmsDataControl = Nothing
        Me.FordPrice4.Enabled = False
        Me.FordPrice4.IsModified = False
        Me.FordPrice4.IsSage = False
        Me.FordPrice4.Location = New System.Drawing.Point(300, 601)
        Me.FordPrice4.MultiLine = False
        Me.FordPrice4.MultiLineSeperator = "ü"
        Me.FordPrice4.Name = "FordPrice4"
        Me.FordPrice4.Password = False
        Me.FordPrice4.RecordName = "FcjData"
        Me.FordPrice4.SelectionStart = 0
        Me.FordPrice4.Size = New System.Drawing.Size(88, 24)
        Me.FordPrice4.Svmc = 3
        Me.FordPrice4.TabIndex = 40
        Me.FordPrice4.Type = DorleVo.DmsTextBox.DataType.Number
        Me.FordPrice4.Visible = False
        Me.FordPrice4.Vmc = 4
        '
        'FordPrice5Box
        '
        Me.FordPrice5Box.Amc = 50
        Me.FordPrice5Box.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FordPrice5Box.Appearance.Options.UseFont = True
        Me.FordPrice5Box.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FordPrice5Box.DmsDataControl = Nothing
        Me.FordPrice5Box.Enabled = False
        Me.FordPrice5Box.IsModified = False
        Me.FordPrice5Box.IsSage = False
        Me.FordPrice5Box.Location = New System.Drawing.Point(132, 631)
        Me.FordPrice5Box.MultiLine = False
        Me.FordPrice5Box.MultiLineSeperator = "ü"
        Me.FordPrice5Box.Name = "FordPrice5Box"
        Me.FordPrice5Box.Password = False
        Me.FordPrice5Box.RecordName = "FcjData"
        Me.FordPrice5Box.SelectionStart = 0
        Me.FordPrice5Box.Size = New System.Drawing.Size(162, 24)
        Me.FordPrice5Box.Svmc = 1
        Me.FordPrice5Box.TabIndex = 41
        Me.FordPrice5Box.Type = DorleVo.DmsTextBox.DataType.String
        Me.FordPrice5Box.Visible = False
        Me.FordPrice5Box.Vmc = 5
        '
        'FordPrice5
        '
        Me.FordPrice5.Amc = 50
        Me.FordPrice5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FordPrice5.Appearance.Options.UseFont = True
        Me.FordPrice5.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.FordPrice5.DmsDataControl = Nothing
        Me.FordPrice5.Enabled = False
        Me.FordPrice5.IsModified = False
        Me.FordPrice5.IsSage = False
        Me.FordPrice5.Location = New System.Drawing.Point(300, 631)
        Me.FordPrice5.MultiLine = False
        Me.FordPrice5.MultiLineSeperator = "ü"
        Me.FordPrice5.Name = "FordPrice5"
        Me.FordPrice5.Password = False
        Me.FordPrice5.RecordName = "FcjData"
        Me.FordPrice5.SelectionStart = 0
        Me.FordPrice5.Size = New System.Drawing.Size(88, 24)
        Me.FordPrice5.Svmc = 3
        Me.FordPrice5.TabIndex = 42
        Me.FordPrice5.Type = DorleVo.DmsTextBox.DataType.Number
        Me.FordPrice5.Visible = False
        Me.FordPrice5.Vmc = 5
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.DmsDataControl = Nothing
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(477, 162)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(109, 23)
        Me.DmsButton1.TabIndex = 43
        Me.DmsButton1.Text = "Submit FCJ Code"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 25
        Me.DmsTextBox1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Appearance.Options.UseFont = True
        Me.DmsTextBox1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox1.DmsDataControl = Nothing
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.IsModified = False
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(120, 279)
        Me.DmsTextBox1.MultiLine = True
        Me.DmsTextBox1.MultiLineSeperator = "ý"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "FcjData"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(205, 47)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 44
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox1.Vmc = 0
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 29
        Me.DmsTextBox2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Appearance.Options.UseFont = True
        Me.DmsTextBox2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox2.DmsDataControl = Nothing
        Me.DmsTextBox2.Enabled = False
        Me.DmsTextBox2.IsModified = False
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(120, 362)
        Me.DmsTextBox2.MultiLine = True
        Me.DmsTextBox2.MultiLineSeperator = "ý"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "FcjData"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(205, 51)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 45
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox2.Vmc = 0
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(8, 362)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(61, 13)
        Me.DmsLabel1.TabIndex = 46
        Me.DmsLabel1.Text = "Part Code(s)"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(6, 279)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(63, 13)
        Me.DmsLabel2.TabIndex = 47
        Me.DmsLabel2.Text = "Fluid Code(s)"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 26
        Me.DmsTextBox3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.Appearance.Options.UseFont = True
        Me.DmsTextBox3.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox3.DmsDataControl = Nothing
        Me.DmsTextBox3.Enabled = False
        Me.DmsTextBox3.IsModified = False
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(374, 279)
        Me.DmsTextBox3.MultiLine = True
        Me.DmsTextBox3.MultiLineSeperator = "ý"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "FcjData"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(97, 47)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 48
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox3.Vmc = 0
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 30
        Me.DmsTextBox4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.Appearance.Options.UseFont = True
        Me.DmsTextBox4.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.DmsTextBox4.DmsDataControl = Nothing
        Me.DmsTextBox4.Enabled = False
        Me.DmsTextBox4.IsModified = False
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(374, 362)
        Me.DmsTextBox4.MultiLine = True
        Me.DmsTextBox4.MultiLineSeperator = "ý"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "FcjData"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(97, 51)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 49
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.String
        Me.DmsTextBox4.Vmc = 0
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(336, 279)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(23, 13)
        Me.DmsLabel3.TabIndex = 50
        Me.DmsLabel3.Text = "Qtys"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'DmsLabel4
        '
        Me.DmsLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel4.ImageAlign = Nothing
        Me.DmsLabel4.Location = New System.Drawing.Point(336, 362)
        Me.DmsLabel4.Name = "DmsLabel4"
        Me.DmsLabel4.Size = New System.Drawing.Size(23, 13)
        Me.DmsLabel4.TabIndex = 51
        Me.DmsLabel4.Text = "Qtys"
        Me.DmsLabel4.TextAlign = Nothing
        '
        'frmFordFCJ
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(744, 398)
        Me.ControlBox = False
        Me.Controls.Add(Me.DmsLabel4)
        Me.Controls.Add(Me.DmsLabel3)
        Me.Controls.Add(Me.DmsTextBox4)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.DmsLabel2)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.FordPrice5)
        Me.Controls.Add(Me.FordPrice5Box)
        Me.Controls.Add(Me.FordPrice4)
        Me.Controls.Add(Me.FordPrice4Box)
        Me.Controls.Add(Me.FordPrice3)
        Me.Controls.Add(Me.FordPrice3Box)
        Me.Controls.Add(Me.FordPrice2)
        Me.Controls.Add(Me.FordPrice2Box)
        Me.Controls.Add(Me.CreatePickListButton)
        Me.Controls.Add(Me.FluidPriceLabel)
        Me.Controls.Add(Me.FluidPriceTextBox)
        Me.Controls.Add(Me.model)
        Me.Controls.Add(Me.FcjPriceTextBox)
        Me.Controls.Add(Me.FcjPriceLabel)
        Me.Controls.Add(Me.LabourModelCodeLabel)
        Me.Controls.Add(Me.SetPriceTextBox)
        Me.Controls.Add(Me.SetPriceLabel)
        Me.Controls.Add(Me.PartsPriceTextBox)
        Me.Controls.Add(Me.PartsPriceLabel)
        Me.Controls.Add(Me.LonCodeTextBox)
        Me.Controls.Add(Me.FCJCodeTextBox)
        Me.Controls.Add(Me.FcjCodeLabel)
        Me.Controls.Add(Me.btnAddJob)
        Me.Controls.Add(Me.FordPrice1)
        Me.Controls.Add(Me.FordPrice1Box)
        Me.Controls.Add(Me.FordFcjPriceLabel)
        Me.Controls.Add(Me.LabourPriceTextBox)
        Me.Controls.Add(Me.LabourPriceLabel)
        Me.Controls.Add(Me.LabourHoursTextBox)
        Me.Controls.Add(Me.TotalHoursLabel)
        Me.Controls.Add(Me.jobcode)
        Me.Controls.Add(Me.fjobcodelabel)
        Me.Controls.Add(Me.section)
        Me.Controls.Add(Me.fsectionlabel)
        Me.Controls.Add(Me.group)
        Me.Controls.Add(Me.fgrouplabel)
        Me.Controls.Add(Me.LonCodeLabel)
        Me.Controls.Add(Me.code)
        Me.Controls.Add(Me.fcodelabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.IconOptions.Icon = CType(resources.GetObject("frmFordFCJ.IconOptions.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(400, 400)
        Me.Name = "frmFordFCJ"
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.fcodelabel, 0)
        Me.Controls.SetChildIndex(Me.code, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.LonCodeLabel, 0)
        Me.Controls.SetChildIndex(Me.fgrouplabel, 0)
        Me.Controls.SetChildIndex(Me.group, 0)
        Me.Controls.SetChildIndex(Me.fsectionlabel, 0)
        Me.Controls.SetChildIndex(Me.section, 0)
        Me.Controls.SetChildIndex(Me.fjobcodelabel, 0)
        Me.Controls.SetChildIndex(Me.jobcode, 0)
        Me.Controls.SetChildIndex(Me.TotalHoursLabel, 0)
        Me.Controls.SetChildIndex(Me.LabourHoursTextBox, 0)
        Me.Controls.SetChildIndex(Me.LabourPriceLabel, 0)
        Me.Controls.SetChildIndex(Me.LabourPriceTextBox, 0)
        Me.Controls.SetChildIndex(Me.FordFcjPriceLabel, 0)
        Me.Controls.SetChildIndex(Me.FordPrice1Box, 0)
        Me.Controls.SetChildIndex(Me.FordPrice1, 0)
        Me.Controls.SetChildIndex(Me.btnAddJob, 0)
        Me.Controls.SetChildIndex(Me.FcjCodeLabel, 0)
        Me.Controls.SetChildIndex(Me.FCJCodeTextBox, 0)
        Me.Controls.SetChildIndex(Me.LonCodeTextBox, 0)
        Me.Controls.SetChildIndex(Me.PartsPriceLabel, 0)
        Me.Controls.SetChildIndex(Me.PartsPriceTextBox, 0)
        Me.Controls.SetChildIndex(Me.SetPriceLabel, 0)
        Me.Controls.SetChildIndex(Me.SetPriceTextBox, 0)
        Me.Controls.SetChildIndex(Me.LabourModelCodeLabel, 0)
        Me.Controls.SetChildIndex(Me.FcjPriceLabel, 0)
        Me.Controls.SetChildIndex(Me.FcjPriceTextBox, 0)
        Me.Controls.SetChildIndex(Me.model, 0)
        Me.Controls.SetChildIndex(Me.FluidPriceTextBox, 0)
        Me.Controls.SetChildIndex(Me.FluidPriceLabel, 0)
        Me.Controls.SetChildIndex(Me.CreatePickListButton, 0)
        Me.Controls.SetChildIndex(Me.FordPrice2Box, 0)
        Me.Controls.SetChildIndex(Me.FordPrice2, 0)
        Me.Controls.SetChildIndex(Me.FordPrice3Box, 0)
        Me.Controls.SetChildIndex(Me.FordPrice3, 0)
        Me.Controls.SetChildIndex(Me.FordPrice4Box, 0)
        Me.Controls.SetChildIndex(Me.FordPrice4, 0)
        Me.Controls.SetChildIndex(Me.FordPrice5Box, 0)
        Me.Controls.SetChildIndex(Me.FordPrice5, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox4, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel3, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel4, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
