<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFordFCJDisplay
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFordFCJDisplay))
        Me.FcjCodeLabel = New DorleVo.DmsLabel
        Me.FCJCodeTextBox = New DorleVo.DmsTextBox
        Me.DmsButton1 = New DorleVo.DmsButton
        Me.LonCodeLabel = New DorleVo.DmsLabel
        Me.LonCodeTextBox = New DorleVo.DmsTextBox
        Me.LabourHoursTextBox = New DorleVo.DmsTextBox
        Me.TotalHoursLabel = New DorleVo.DmsLabel
        Me.LabourPriceLabel = New DorleVo.DmsLabel
        Me.LabourPriceTextBox = New DorleVo.DmsTextBox
        Me.PartsPriceLabel = New DorleVo.DmsLabel
        Me.PartsPriceTextBox = New DorleVo.DmsTextBox
        Me.FluidPriceLabel = New DorleVo.DmsLabel
        Me.FluidPriceTextBox = New DorleVo.DmsTextBox
        Me.FcjPriceLabel = New DorleVo.DmsLabel
        Me.FcjPriceTextBox = New DorleVo.DmsTextBox
        Me.SetPriceLabel = New DorleVo.DmsLabel
        Me.SetPriceTextBox = New DorleVo.DmsTextBox
        Me.FordFcjPriceLabel = New DorleVo.DmsLabel
        Me.FordPrice1Box = New DorleVo.DmsTextBox
        Me.FordPrice1 = New DorleVo.DmsTextBox
        Me.FordPrice2Box = New DorleVo.DmsTextBox
        Me.FordPrice2 = New DorleVo.DmsTextBox
        Me.FordPrice3Box = New DorleVo.DmsTextBox
        Me.FordPrice3 = New DorleVo.DmsTextBox
        Me.FordPrice4Box = New DorleVo.DmsTextBox
        Me.FordPrice4 = New DorleVo.DmsTextBox
        Me.FordPrice5Box = New DorleVo.DmsTextBox
        Me.FordPrice5 = New DorleVo.DmsTextBox
        Me.DmsTextBox1 = New DorleVo.DmsTextBox
        Me.DmsLabel1 = New DorleVo.DmsLabel
        Me.DmsTextBox2 = New DorleVo.DmsTextBox
        Me.DmsLabel2 = New DorleVo.DmsLabel
        Me.DmsTextBox3 = New DorleVo.DmsTextBox
        Me.DmsLabel3 = New DorleVo.DmsLabel
        Me.DmsTextBox4 = New DorleVo.DmsTextBox
        Me.DmsLabel4 = New DorleVo.DmsLabel
        Me.DmsButton2 = New DorleVo.DmsButton
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Size = New System.Drawing.Size(0, 0)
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
        'FcjCodeLabel
        '
        Me.FcjCodeLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FcjCodeLabel.ImageAlign = Nothing
        Me.FcjCodeLabel.Location = New System.Drawing.Point(33, 32)
        Me.FcjCodeLabel.Name = "FcjCodeLabel"
        Me.FcjCodeLabel.Size = New System.Drawing.Size(81, 13)
        Me.FcjCodeLabel.TabIndex = 21
        Me.FcjCodeLabel.Text = "Menu code (FCJ)"
        Me.FcjCodeLabel.TextAlign = Nothing
        '
        'FCJCodeTextBox
        '
        Me.FCJCodeTextBox.Amc = 1
        Me.FCJCodeTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.FCJCodeTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FCJCodeTextBox.IsSage = False
        Me.FCJCodeTextBox.Location = New System.Drawing.Point(156, 32)
        Me.FCJCodeTextBox.MultiLine = False
        Me.FCJCodeTextBox.MultiLineSeperator = "ü"
        Me.FCJCodeTextBox.Name = "FCJCodeTextBox"
        Me.FCJCodeTextBox.Password = False
        Me.FCJCodeTextBox.RecordName = "FcjData"
        Me.FCJCodeTextBox.SelectionStart = 0
        Me.FCJCodeTextBox.Size = New System.Drawing.Size(200, 24)
        Me.FCJCodeTextBox.Svmc = 0
        Me.FCJCodeTextBox.TabIndex = 22
        Me.FCJCodeTextBox.Type = DorleVo.DmsTextBox.DataType.String_Renamed
        Me.FCJCodeTextBox.Vmc = 0
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(381, 32)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(109, 23)
        Me.DmsButton1.TabIndex = 44
        Me.DmsButton1.Text = "Submit FCJ Code"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'LonCodeLabel
        '
        Me.LonCodeLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LonCodeLabel.ImageAlign = Nothing
        Me.LonCodeLabel.Location = New System.Drawing.Point(33, 76)
        Me.LonCodeLabel.Name = "LonCodeLabel"
        Me.LonCodeLabel.Size = New System.Drawing.Size(73, 13)
        Me.LonCodeLabel.TabIndex = 45
        Me.LonCodeLabel.Text = "LON14 Code(s)"
        Me.LonCodeLabel.TextAlign = Nothing
        '
        'LonCodeTextBox
        '
        Me.LonCodeTextBox.Amc = 3
        Me.LonCodeTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.LonCodeTextBox.Enabled = False
        Me.LonCodeTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LonCodeTextBox.IsSage = False
        Me.LonCodeTextBox.Location = New System.Drawing.Point(156, 76)
        Me.LonCodeTextBox.MultiLine = True
        Me.LonCodeTextBox.MultiLineSeperator = "ý"
        Me.LonCodeTextBox.Name = "LonCodeTextBox"
        Me.LonCodeTextBox.Password = False
        Me.LonCodeTextBox.RecordName = "FcjData"
        Me.LonCodeTextBox.SelectionStart = 0
        Me.LonCodeTextBox.Size = New System.Drawing.Size(351, 75)
        Me.LonCodeTextBox.Svmc = 0
        Me.LonCodeTextBox.TabIndex = 46
        Me.LonCodeTextBox.Type = DorleVo.DmsTextBox.DataType.String_Renamed
        Me.LonCodeTextBox.Vmc = 0
        '
        'LabourHoursTextBox
        '
        Me.LabourHoursTextBox.Amc = 5
        Me.LabourHoursTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.LabourHoursTextBox.Enabled = False
        Me.LabourHoursTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabourHoursTextBox.IsSage = False
        Me.LabourHoursTextBox.Location = New System.Drawing.Point(156, 157)
        Me.LabourHoursTextBox.MultiLine = False
        Me.LabourHoursTextBox.MultiLineSeperator = "ü"
        Me.LabourHoursTextBox.Name = "LabourHoursTextBox"
        Me.LabourHoursTextBox.Password = False
        Me.LabourHoursTextBox.RecordName = "FcjData"
        Me.LabourHoursTextBox.SelectionStart = 0
        Me.LabourHoursTextBox.Size = New System.Drawing.Size(67, 24)
        Me.LabourHoursTextBox.Svmc = 0
        Me.LabourHoursTextBox.TabIndex = 47
        Me.LabourHoursTextBox.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.LabourHoursTextBox.Vmc = 0
        '
        'TotalHoursLabel
        '
        Me.TotalHoursLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.TotalHoursLabel.ImageAlign = Nothing
        Me.TotalHoursLabel.Location = New System.Drawing.Point(33, 157)
        Me.TotalHoursLabel.Name = "TotalHoursLabel"
        Me.TotalHoursLabel.Size = New System.Drawing.Size(55, 13)
        Me.TotalHoursLabel.TabIndex = 48
        Me.TotalHoursLabel.Text = "Total Hours"
        Me.TotalHoursLabel.TextAlign = Nothing
        '
        'LabourPriceLabel
        '
        Me.LabourPriceLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LabourPriceLabel.ImageAlign = Nothing
        Me.LabourPriceLabel.Location = New System.Drawing.Point(309, 157)
        Me.LabourPriceLabel.Name = "LabourPriceLabel"
        Me.LabourPriceLabel.Size = New System.Drawing.Size(106, 13)
        Me.LabourPriceLabel.TabIndex = 49
        Me.LabourPriceLabel.Text = "Labour Price (exc vat)"
        Me.LabourPriceLabel.TextAlign = Nothing
        '
        'LabourPriceTextBox
        '
        Me.LabourPriceTextBox.Amc = 14
        Me.LabourPriceTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.LabourPriceTextBox.Enabled = False
        Me.LabourPriceTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabourPriceTextBox.IsSage = False
        Me.LabourPriceTextBox.Location = New System.Drawing.Point(423, 157)
        Me.LabourPriceTextBox.MultiLine = False
        Me.LabourPriceTextBox.MultiLineSeperator = "ü"
        Me.LabourPriceTextBox.Name = "LabourPriceTextBox"
        Me.LabourPriceTextBox.Password = False
        Me.LabourPriceTextBox.RecordName = "FcjData"
        Me.LabourPriceTextBox.SelectionStart = 0
        Me.LabourPriceTextBox.Size = New System.Drawing.Size(67, 24)
        Me.LabourPriceTextBox.Svmc = 0
        Me.LabourPriceTextBox.TabIndex = 50
        Me.LabourPriceTextBox.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.LabourPriceTextBox.Vmc = 0
        '
        'PartsPriceLabel
        '
        Me.PartsPriceLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.PartsPriceLabel.ImageAlign = Nothing
        Me.PartsPriceLabel.Location = New System.Drawing.Point(309, 385)
        Me.PartsPriceLabel.Name = "PartsPriceLabel"
        Me.PartsPriceLabel.Size = New System.Drawing.Size(98, 13)
        Me.PartsPriceLabel.TabIndex = 51
        Me.PartsPriceLabel.Text = "Parts Price (exc vat)"
        Me.PartsPriceLabel.TextAlign = Nothing
        '
        'PartsPriceTextBox
        '
        Me.PartsPriceTextBox.Amc = 16
        Me.PartsPriceTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.PartsPriceTextBox.Enabled = False
        Me.PartsPriceTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PartsPriceTextBox.IsSage = False
        Me.PartsPriceTextBox.Location = New System.Drawing.Point(423, 385)
        Me.PartsPriceTextBox.MultiLine = False
        Me.PartsPriceTextBox.MultiLineSeperator = "ü"
        Me.PartsPriceTextBox.Name = "PartsPriceTextBox"
        Me.PartsPriceTextBox.Password = False
        Me.PartsPriceTextBox.RecordName = "FcjData"
        Me.PartsPriceTextBox.SelectionStart = 0
        Me.PartsPriceTextBox.Size = New System.Drawing.Size(67, 24)
        Me.PartsPriceTextBox.Svmc = 0
        Me.PartsPriceTextBox.TabIndex = 52
        Me.PartsPriceTextBox.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.PartsPriceTextBox.Vmc = 0
        '
        'FluidPriceLabel
        '
        Me.FluidPriceLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FluidPriceLabel.ImageAlign = Nothing
        Me.FluidPriceLabel.Location = New System.Drawing.Point(309, 268)
        Me.FluidPriceLabel.Name = "FluidPriceLabel"
        Me.FluidPriceLabel.Size = New System.Drawing.Size(100, 13)
        Me.FluidPriceLabel.TabIndex = 53
        Me.FluidPriceLabel.Text = "Fluids Price (exc vat)"
        Me.FluidPriceLabel.TextAlign = Nothing
        '
        'FluidPriceTextBox
        '
        Me.FluidPriceTextBox.Amc = 33
        Me.FluidPriceTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.FluidPriceTextBox.Enabled = False
        Me.FluidPriceTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FluidPriceTextBox.IsSage = False
        Me.FluidPriceTextBox.Location = New System.Drawing.Point(423, 268)
        Me.FluidPriceTextBox.MultiLine = False
        Me.FluidPriceTextBox.MultiLineSeperator = "ü"
        Me.FluidPriceTextBox.Name = "FluidPriceTextBox"
        Me.FluidPriceTextBox.Password = False
        Me.FluidPriceTextBox.RecordName = "FcjData"
        Me.FluidPriceTextBox.SelectionStart = 0
        Me.FluidPriceTextBox.Size = New System.Drawing.Size(67, 24)
        Me.FluidPriceTextBox.Svmc = 0
        Me.FluidPriceTextBox.TabIndex = 54
        Me.FluidPriceTextBox.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.FluidPriceTextBox.Vmc = 0
        '
        'FcjPriceLabel
        '
        Me.FcjPriceLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FcjPriceLabel.ImageAlign = Nothing
        Me.FcjPriceLabel.Location = New System.Drawing.Point(309, 440)
        Me.FcjPriceLabel.Name = "FcjPriceLabel"
        Me.FcjPriceLabel.Size = New System.Drawing.Size(87, 13)
        Me.FcjPriceLabel.TabIndex = 55
        Me.FcjPriceLabel.Text = "FCJ Price (inc vat)"
        Me.FcjPriceLabel.TextAlign = Nothing
        '
        'FcjPriceTextBox
        '
        Me.FcjPriceTextBox.Amc = 22
        Me.FcjPriceTextBox.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.FcjPriceTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.FcjPriceTextBox.Enabled = False
        Me.FcjPriceTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FcjPriceTextBox.IsSage = False
        Me.FcjPriceTextBox.Location = New System.Drawing.Point(423, 440)
        Me.FcjPriceTextBox.MultiLine = False
        Me.FcjPriceTextBox.MultiLineSeperator = "ü"
        Me.FcjPriceTextBox.Name = "FcjPriceTextBox"
        Me.FcjPriceTextBox.Password = False
        Me.FcjPriceTextBox.RecordName = "FcjData"
        Me.FcjPriceTextBox.SelectionStart = 0
        Me.FcjPriceTextBox.Size = New System.Drawing.Size(67, 24)
        Me.FcjPriceTextBox.Svmc = 0
        Me.FcjPriceTextBox.TabIndex = 56
        Me.FcjPriceTextBox.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.FcjPriceTextBox.Vmc = 0
        '
        'SetPriceLabel
        '
        Me.SetPriceLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SetPriceLabel.ImageAlign = Nothing
        Me.SetPriceLabel.Location = New System.Drawing.Point(309, 470)
        Me.SetPriceLabel.Name = "SetPriceLabel"
        Me.SetPriceLabel.Size = New System.Drawing.Size(95, 13)
        Me.SetPriceLabel.TabIndex = 57
        Me.SetPriceLabel.Text = "Fixed Price (inc vat)"
        Me.SetPriceLabel.TextAlign = Nothing
        '
        'SetPriceTextBox
        '
        Me.SetPriceTextBox.Amc = 11
        Me.SetPriceTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.SetPriceTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetPriceTextBox.IsSage = False
        Me.SetPriceTextBox.Location = New System.Drawing.Point(423, 470)
        Me.SetPriceTextBox.MultiLine = False
        Me.SetPriceTextBox.MultiLineSeperator = "ü"
        Me.SetPriceTextBox.Name = "SetPriceTextBox"
        Me.SetPriceTextBox.Password = False
        Me.SetPriceTextBox.RecordName = "FcjData"
        Me.SetPriceTextBox.SelectionStart = 0
        Me.SetPriceTextBox.Size = New System.Drawing.Size(67, 24)
        Me.SetPriceTextBox.Svmc = 0
        Me.SetPriceTextBox.TabIndex = 58
        Me.SetPriceTextBox.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.SetPriceTextBox.Vmc = 0
        '
        'FordFcjPriceLabel
        '
        Me.FordFcjPriceLabel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.FordFcjPriceLabel.ImageAlign = Nothing
        Me.FordFcjPriceLabel.Location = New System.Drawing.Point(33, 508)
        Me.FordFcjPriceLabel.Name = "FordFcjPriceLabel"
        Me.FordFcjPriceLabel.Size = New System.Drawing.Size(74, 13)
        Me.FordFcjPriceLabel.TabIndex = 59
        Me.FordFcjPriceLabel.Text = "Ford FCJ Prices"
        Me.FordFcjPriceLabel.TextAlign = Nothing
        '
        'FordPrice1Box
        '
        Me.FordPrice1Box.Amc = 50
        Me.FordPrice1Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.FordPrice1Box.Enabled = False
        Me.FordPrice1Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FordPrice1Box.IsSage = False
        Me.FordPrice1Box.Location = New System.Drawing.Point(156, 508)
        Me.FordPrice1Box.MultiLine = False
        Me.FordPrice1Box.MultiLineSeperator = "ü"
        Me.FordPrice1Box.Name = "FordPrice1Box"
        Me.FordPrice1Box.Password = False
        Me.FordPrice1Box.RecordName = "FcjData"
        Me.FordPrice1Box.SelectionStart = 0
        Me.FordPrice1Box.Size = New System.Drawing.Size(240, 24)
        Me.FordPrice1Box.Svmc = 1
        Me.FordPrice1Box.TabIndex = 60
        Me.FordPrice1Box.Type = DorleVo.DmsTextBox.DataType.String_Renamed
        Me.FordPrice1Box.Vmc = 1
        '
        'FordPrice1
        '
        Me.FordPrice1.Amc = 50
        Me.FordPrice1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.FordPrice1.Enabled = False
        Me.FordPrice1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FordPrice1.IsSage = False
        Me.FordPrice1.Location = New System.Drawing.Point(423, 508)
        Me.FordPrice1.MultiLine = False
        Me.FordPrice1.MultiLineSeperator = "ü"
        Me.FordPrice1.Name = "FordPrice1"
        Me.FordPrice1.Password = False
        Me.FordPrice1.RecordName = "FcjData"
        Me.FordPrice1.SelectionStart = 0
        Me.FordPrice1.Size = New System.Drawing.Size(67, 24)
        Me.FordPrice1.Svmc = 3
        Me.FordPrice1.TabIndex = 61
        Me.FordPrice1.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.FordPrice1.Vmc = 1
        '
        'FordPrice2Box
        '
        Me.FordPrice2Box.Amc = 50
        Me.FordPrice2Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.FordPrice2Box.Enabled = False
        Me.FordPrice2Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FordPrice2Box.IsSage = False
        Me.FordPrice2Box.Location = New System.Drawing.Point(156, 538)
        Me.FordPrice2Box.MultiLine = False
        Me.FordPrice2Box.MultiLineSeperator = "ü"
        Me.FordPrice2Box.Name = "FordPrice2Box"
        Me.FordPrice2Box.Password = False
        Me.FordPrice2Box.RecordName = "FcjData"
        Me.FordPrice2Box.SelectionStart = 0
        Me.FordPrice2Box.Size = New System.Drawing.Size(240, 24)
        Me.FordPrice2Box.Svmc = 1
        Me.FordPrice2Box.TabIndex = 62
        Me.FordPrice2Box.Type = DorleVo.DmsTextBox.DataType.String_Renamed
        Me.FordPrice2Box.Vmc = 2
        '
        'FordPrice2
        '
        Me.FordPrice2.Amc = 50
        Me.FordPrice2.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.FordPrice2.Enabled = False
        Me.FordPrice2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FordPrice2.IsSage = False
        Me.FordPrice2.Location = New System.Drawing.Point(423, 538)
        Me.FordPrice2.MultiLine = False
        Me.FordPrice2.MultiLineSeperator = "ü"
        Me.FordPrice2.Name = "FordPrice2"
        Me.FordPrice2.Password = False
        Me.FordPrice2.RecordName = "FcjData"
        Me.FordPrice2.SelectionStart = 0
        Me.FordPrice2.Size = New System.Drawing.Size(67, 24)
        Me.FordPrice2.Svmc = 3
        Me.FordPrice2.TabIndex = 63
        Me.FordPrice2.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.FordPrice2.Vmc = 2
        '
        'FordPrice3Box
        '
        Me.FordPrice3Box.Amc = 50
        Me.FordPrice3Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.FordPrice3Box.Enabled = False
        Me.FordPrice3Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FordPrice3Box.IsSage = False
        Me.FordPrice3Box.Location = New System.Drawing.Point(156, 568)
        Me.FordPrice3Box.MultiLine = False
        Me.FordPrice3Box.MultiLineSeperator = "ü"
        Me.FordPrice3Box.Name = "FordPrice3Box"
        Me.FordPrice3Box.Password = False
        Me.FordPrice3Box.RecordName = "FcjData"
        Me.FordPrice3Box.SelectionStart = 0
        Me.FordPrice3Box.Size = New System.Drawing.Size(240, 24)
        Me.FordPrice3Box.Svmc = 1
        Me.FordPrice3Box.TabIndex = 64
        Me.FordPrice3Box.Type = DorleVo.DmsTextBox.DataType.String_Renamed
        Me.FordPrice3Box.Vmc = 3
        '
        'FordPrice3
        '
        Me.FordPrice3.Amc = 50
        Me.FordPrice3.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.FordPrice3.Enabled = False
        Me.FordPrice3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FordPrice3.IsSage = False
        Me.FordPrice3.Location = New System.Drawing.Point(423, 568)
        Me.FordPrice3.MultiLine = False
        Me.FordPrice3.MultiLineSeperator = "ü"
        Me.FordPrice3.Name = "FordPrice3"
        Me.FordPrice3.Password = False
        Me.FordPrice3.RecordName = "FcjData"
        Me.FordPrice3.SelectionStart = 0
        Me.FordPrice3.Size = New System.Drawing.Size(67, 24)
        Me.FordPrice3.Svmc = 3
        Me.FordPrice3.TabIndex = 65
        Me.FordPrice3.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.FordPrice3.Vmc = 3
        '
        'FordPrice4Box
        '
        Me.FordPrice4Box.Amc = 50
        Me.FordPrice4Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.FordPrice4Box.Enabled = False
        Me.FordPrice4Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FordPrice4Box.IsSage = False
        Me.FordPrice4Box.Location = New System.Drawing.Point(156, 598)
        Me.FordPrice4Box.MultiLine = False
        Me.FordPrice4Box.MultiLineSeperator = "ü"
        Me.FordPrice4Box.Name = "FordPrice4Box"
        Me.FordPrice4Box.Password = False
        Me.FordPrice4Box.RecordName = "FcjData"
        Me.FordPrice4Box.SelectionStart = 0
        Me.FordPrice4Box.Size = New System.Drawing.Size(240, 24)
        Me.FordPrice4Box.Svmc = 1
        Me.FordPrice4Box.TabIndex = 66
        Me.FordPrice4Box.Type = DorleVo.DmsTextBox.DataType.String_Renamed
        Me.FordPrice4Box.Vmc = 4
        '
        'FordPrice4
        '
        Me.FordPrice4.Amc = 50
        Me.FordPrice4.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.FordPrice4.Enabled = False
        Me.FordPrice4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FordPrice4.IsSage = False
        Me.FordPrice4.Location = New System.Drawing.Point(423, 598)
        Me.FordPrice4.MultiLine = False
        Me.FordPrice4.MultiLineSeperator = "ü"
        Me.FordPrice4.Name = "FordPrice4"
        Me.FordPrice4.Password = False
        Me.FordPrice4.RecordName = "FcjData"
        Me.FordPrice4.SelectionStart = 0
        Me.FordPrice4.Size = New System.Drawing.Size(67, 24)
        Me.FordPrice4.Svmc = 3
        Me.FordPrice4.TabIndex = 67
        Me.FordPrice4.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.FordPrice4.Vmc = 4
        '
        'FordPrice5Box
        '
        Me.FordPrice5Box.Amc = 50
        Me.FordPrice5Box.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.FordPrice5Box.Enabled = False
        Me.FordPrice5Box.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FordPrice5Box.IsSage = False
        Me.FordPrice5Box.Location = New System.Drawing.Point(156, 628)
        Me.FordPrice5Box.MultiLine = False
        Me.FordPrice5Box.MultiLineSeperator = "ü"
        Me.FordPrice5Box.Name = "FordPrice5Box"
        Me.FordPrice5Box.Password = False
        Me.FordPrice5Box.RecordName = "FcjData"
        Me.FordPrice5Box.SelectionStart = 0
        Me.FordPrice5Box.Size = New System.Drawing.Size(240, 24)
        Me.FordPrice5Box.Svmc = 1
        Me.FordPrice5Box.TabIndex = 68
        Me.FordPrice5Box.Type = DorleVo.DmsTextBox.DataType.String_Renamed
        Me.FordPrice5Box.Vmc = 5
        '
        'FordPrice5
        '
        Me.FordPrice5.Amc = 50
        Me.FordPrice5.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.FordPrice5.Enabled = False
        Me.FordPrice5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FordPrice5.IsSage = False
        Me.FordPrice5.Location = New System.Drawing.Point(423, 628)
        Me.FordPrice5.MultiLine = False
        Me.FordPrice5.MultiLineSeperator = "ü"
        Me.FordPrice5.Name = "FordPrice5"
        Me.FordPrice5.Password = False
        Me.FordPrice5.RecordName = "FcjData"
        Me.FordPrice5.SelectionStart = 0
        Me.FordPrice5.Size = New System.Drawing.Size(67, 24)
        Me.FordPrice5.Svmc = 3
        Me.FordPrice5.TabIndex = 69
        Me.FordPrice5.Type = DorleVo.DmsTextBox.DataType.Numeric
        Me.FordPrice5.Vmc = 5
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 25
        Me.DmsTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox1.Enabled = False
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(156, 187)
        Me.DmsTextBox1.MultiLine = True
        Me.DmsTextBox1.MultiLineSeperator = "ý"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "FcjData"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(200, 75)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 70
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.String_Renamed
        Me.DmsTextBox1.Vmc = 0
        '
        'DmsLabel1
        '
        Me.DmsLabel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel1.ImageAlign = Nothing
        Me.DmsLabel1.Location = New System.Drawing.Point(33, 187)
        Me.DmsLabel1.Name = "DmsLabel1"
        Me.DmsLabel1.Size = New System.Drawing.Size(63, 13)
        Me.DmsLabel1.TabIndex = 71
        Me.DmsLabel1.Text = "Fluid Code(s)"
        Me.DmsLabel1.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 29
        Me.DmsTextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox2.Enabled = False
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(156, 304)
        Me.DmsTextBox2.MultiLine = True
        Me.DmsTextBox2.MultiLineSeperator = "ý"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "FcjData"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(200, 75)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 72
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.String_Renamed
        Me.DmsTextBox2.Vmc = 0
        '
        'DmsLabel2
        '
        Me.DmsLabel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel2.ImageAlign = Nothing
        Me.DmsLabel2.Location = New System.Drawing.Point(33, 304)
        Me.DmsLabel2.Name = "DmsLabel2"
        Me.DmsLabel2.Size = New System.Drawing.Size(61, 13)
        Me.DmsLabel2.TabIndex = 73
        Me.DmsLabel2.Text = "Part Code(s)"
        Me.DmsLabel2.TextAlign = Nothing
        '
        'DmsTextBox3
        '
        Me.DmsTextBox3.Amc = 30
        Me.DmsTextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox3.Enabled = False
        Me.DmsTextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox3.IsSage = False
        Me.DmsTextBox3.Location = New System.Drawing.Point(392, 304)
        Me.DmsTextBox3.MultiLine = True
        Me.DmsTextBox3.MultiLineSeperator = "ý"
        Me.DmsTextBox3.Name = "DmsTextBox3"
        Me.DmsTextBox3.Password = False
        Me.DmsTextBox3.RecordName = "FcjData"
        Me.DmsTextBox3.SelectionStart = 0
        Me.DmsTextBox3.Size = New System.Drawing.Size(115, 75)
        Me.DmsTextBox3.Svmc = 0
        Me.DmsTextBox3.TabIndex = 74
        Me.DmsTextBox3.Type = DorleVo.DmsTextBox.DataType.String_Renamed
        Me.DmsTextBox3.Vmc = 0
        '
        'DmsLabel3
        '
        Me.DmsLabel3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel3.ImageAlign = Nothing
        Me.DmsLabel3.Location = New System.Drawing.Point(363, 304)
        Me.DmsLabel3.Name = "DmsLabel3"
        Me.DmsLabel3.Size = New System.Drawing.Size(23, 13)
        Me.DmsLabel3.TabIndex = 75
        Me.DmsLabel3.Text = "Qtys"
        Me.DmsLabel3.TextAlign = Nothing
        '
        'DmsTextBox4
        '
        Me.DmsTextBox4.Amc = 26
        Me.DmsTextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.DmsTextBox4.Enabled = False
        Me.DmsTextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox4.IsSage = False
        Me.DmsTextBox4.Location = New System.Drawing.Point(392, 187)
        Me.DmsTextBox4.MultiLine = True
        Me.DmsTextBox4.MultiLineSeperator = "ý"
        Me.DmsTextBox4.Name = "DmsTextBox4"
        Me.DmsTextBox4.Password = False
        Me.DmsTextBox4.RecordName = "FcjData"
        Me.DmsTextBox4.SelectionStart = 0
        Me.DmsTextBox4.Size = New System.Drawing.Size(115, 75)
        Me.DmsTextBox4.Svmc = 0
        Me.DmsTextBox4.TabIndex = 76
        Me.DmsTextBox4.Type = DorleVo.DmsTextBox.DataType.String_Renamed
        Me.DmsTextBox4.Vmc = 0
        '
        'DmsLabel4
        '
        Me.DmsLabel4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsLabel4.ImageAlign = Nothing
        Me.DmsLabel4.Location = New System.Drawing.Point(363, 187)
        Me.DmsLabel4.Name = "DmsLabel4"
        Me.DmsLabel4.Size = New System.Drawing.Size(23, 13)
        Me.DmsLabel4.TabIndex = 77
        Me.DmsLabel4.Text = "Qtys"
        Me.DmsLabel4.TextAlign = Nothing
        '
        'DmsButton2
        '
        Me.DmsButton2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton2.Appearance.Options.UseFont = True
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(381, 674)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(109, 23)
        Me.DmsButton2.TabIndex = 78
        Me.DmsButton2.Text = "Close"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'frmFordFCJDisplay
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(821, 729)
        Me.Controls.Add(Me.DmsButton2)
        Me.Controls.Add(Me.DmsLabel4)
        Me.Controls.Add(Me.DmsTextBox4)
        Me.Controls.Add(Me.DmsLabel3)
        Me.Controls.Add(Me.DmsTextBox3)
        Me.Controls.Add(Me.DmsLabel2)
        Me.Controls.Add(Me.DmsTextBox2)
        Me.Controls.Add(Me.DmsLabel1)
        Me.Controls.Add(Me.DmsTextBox1)
        Me.Controls.Add(Me.FordPrice5)
        Me.Controls.Add(Me.FordPrice5Box)
        Me.Controls.Add(Me.FordPrice4)
        Me.Controls.Add(Me.FordPrice4Box)
        Me.Controls.Add(Me.FordPrice3)
        Me.Controls.Add(Me.FordPrice3Box)
        Me.Controls.Add(Me.FordPrice2)
        Me.Controls.Add(Me.FordPrice2Box)
        Me.Controls.Add(Me.FordPrice1)
        Me.Controls.Add(Me.FordPrice1Box)
        Me.Controls.Add(Me.FordFcjPriceLabel)
        Me.Controls.Add(Me.SetPriceTextBox)
        Me.Controls.Add(Me.SetPriceLabel)
        Me.Controls.Add(Me.FcjPriceTextBox)
        Me.Controls.Add(Me.FcjPriceLabel)
        Me.Controls.Add(Me.FluidPriceTextBox)
        Me.Controls.Add(Me.FluidPriceLabel)
        Me.Controls.Add(Me.PartsPriceTextBox)
        Me.Controls.Add(Me.PartsPriceLabel)
        Me.Controls.Add(Me.LabourPriceTextBox)
        Me.Controls.Add(Me.LabourPriceLabel)
        Me.Controls.Add(Me.TotalHoursLabel)
        Me.Controls.Add(Me.LabourHoursTextBox)
        Me.Controls.Add(Me.LonCodeTextBox)
        Me.Controls.Add(Me.LonCodeLabel)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.FCJCodeTextBox)
        Me.Controls.Add(Me.FcjCodeLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmFordFCJDisplay"
        Me.Text = "Ford FCJ"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.FcjCodeLabel, 0)
        Me.Controls.SetChildIndex(Me.FCJCodeTextBox, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.Controls.SetChildIndex(Me.LonCodeLabel, 0)
        Me.Controls.SetChildIndex(Me.LonCodeTextBox, 0)
        Me.Controls.SetChildIndex(Me.LabourHoursTextBox, 0)
        Me.Controls.SetChildIndex(Me.TotalHoursLabel, 0)
        Me.Controls.SetChildIndex(Me.LabourPriceLabel, 0)
        Me.Controls.SetChildIndex(Me.LabourPriceTextBox, 0)
        Me.Controls.SetChildIndex(Me.PartsPriceLabel, 0)
        Me.Controls.SetChildIndex(Me.PartsPriceTextBox, 0)
        Me.Controls.SetChildIndex(Me.FluidPriceLabel, 0)
        Me.Controls.SetChildIndex(Me.FluidPriceTextBox, 0)
        Me.Controls.SetChildIndex(Me.FcjPriceLabel, 0)
        Me.Controls.SetChildIndex(Me.FcjPriceTextBox, 0)
        Me.Controls.SetChildIndex(Me.SetPriceLabel, 0)
        Me.Controls.SetChildIndex(Me.SetPriceTextBox, 0)
        Me.Controls.SetChildIndex(Me.FordFcjPriceLabel, 0)
        Me.Controls.SetChildIndex(Me.FordPrice1Box, 0)
        Me.Controls.SetChildIndex(Me.FordPrice1, 0)
        Me.Controls.SetChildIndex(Me.FordPrice2Box, 0)
        Me.Controls.SetChildIndex(Me.FordPrice2, 0)
        Me.Controls.SetChildIndex(Me.FordPrice3Box, 0)
        Me.Controls.SetChildIndex(Me.FordPrice3, 0)
        Me.Controls.SetChildIndex(Me.FordPrice4Box, 0)
        Me.Controls.SetChildIndex(Me.FordPrice4, 0)
        Me.Controls.SetChildIndex(Me.FordPrice5Box, 0)
        Me.Controls.SetChildIndex(Me.FordPrice5, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox1, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel1, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox2, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel2, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox3, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel3, 0)
        Me.Controls.SetChildIndex(Me.DmsTextBox4, 0)
        Me.Controls.SetChildIndex(Me.DmsLabel4, 0)
        Me.Controls.SetChildIndex(Me.DmsButton2, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents FcjCodeLabel As DorleVo.DmsLabel
    Friend WithEvents FCJCodeTextBox As DorleVo.DmsTextBox
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents LonCodeLabel As DorleVo.DmsLabel
    Friend WithEvents LonCodeTextBox As DorleVo.DmsTextBox
    Friend WithEvents LabourHoursTextBox As DorleVo.DmsTextBox
    Friend WithEvents TotalHoursLabel As DorleVo.DmsLabel
    Friend WithEvents LabourPriceLabel As DorleVo.DmsLabel
    Friend WithEvents LabourPriceTextBox As DorleVo.DmsTextBox
    Friend WithEvents PartsPriceLabel As DorleVo.DmsLabel
    Friend WithEvents PartsPriceTextBox As DorleVo.DmsTextBox
    Friend WithEvents FluidPriceLabel As DorleVo.DmsLabel
    Friend WithEvents FluidPriceTextBox As DorleVo.DmsTextBox
    Friend WithEvents FcjPriceLabel As DorleVo.DmsLabel
    Friend WithEvents FcjPriceTextBox As DorleVo.DmsTextBox
    Friend WithEvents SetPriceLabel As DorleVo.DmsLabel
    Friend WithEvents SetPriceTextBox As DorleVo.DmsTextBox
    Friend WithEvents FordFcjPriceLabel As DorleVo.DmsLabel
    Friend WithEvents FordPrice1Box As DorleVo.DmsTextBox
    Friend WithEvents FordPrice1 As DorleVo.DmsTextBox
    Friend WithEvents FordPrice2Box As DorleVo.DmsTextBox
    Friend WithEvents FordPrice2 As DorleVo.DmsTextBox
    Friend WithEvents FordPrice3Box As DorleVo.DmsTextBox
    Friend WithEvents FordPrice3 As DorleVo.DmsTextBox
    Friend WithEvents FordPrice4Box As DorleVo.DmsTextBox
    Friend WithEvents FordPrice4 As DorleVo.DmsTextBox
    Friend WithEvents FordPrice5Box As DorleVo.DmsTextBox
    Friend WithEvents FordPrice5 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel1 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox3 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox4 As DorleVo.DmsTextBox
    Friend WithEvents DmsLabel4 As DorleVo.DmsLabel
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
End Class
