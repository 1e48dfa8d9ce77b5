<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmParcAnalysis
    Inherits TalvoTia.fmDmsBaseReport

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
        Dim clsDmsData1 As DorleVo.clsDmsData = New DorleVo.clsDmsData()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.txtMake = New DorleVo.DmsLookup()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.btnAddMake = New DorleVo.DmsButton()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.tblMakes = New DorleVo.DmsTable()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.tblPostCodes = New DorleVo.DmsTable()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.btnReport = New DorleVo.DmsButton()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(225, Byte), Integer))
        Me.Panel1.Controls.Add(Me.btnReport)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.tblPostCodes)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.tblMakes)
        Me.Panel1.Controls.Add(Me.DmsTextBox2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.DmsButton1)
        Me.Panel1.Controls.Add(Me.btnAddMake)
        Me.Panel1.Controls.Add(Me.DmsTextBox1)
        Me.Panel1.Controls.Add(Me.txtMake)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Size = New System.Drawing.Size(880, 128)
        '
        'DmsReport
        '
        Me.DmsReport.Appearance.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsReport.Appearance.Options.UseFont = True
        clsDmsData1.NoEvents = False
        clsDmsData1.OperatingSilent = False
        Me.DmsReport.DmsDataControl = clsDmsData1
        Me.DmsReport.Location = New System.Drawing.Point(0, 134)
        Me.DmsReport.Size = New System.Drawing.Size(880, 386)
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 521)
        Me.StatusBar1.Size = New System.Drawing.Size(880, 24)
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
        Me.Label1.Location = New System.Drawing.Point(16, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Make"
        Me.Label1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(16, 47)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Post Code Area"
        Me.Label2.TextAlign = Nothing
        '
        'txtMake
        '
        Me.txtMake.AllowCreate = False
        Me.txtMake.Amc = 1
        Me.txtMake.DefaultValue = Nothing
        Me.txtMake.Description = Nothing
        Me.txtMake.DmsRecordName = "Make"
        Me.txtMake.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMake.Location = New System.Drawing.Point(120, 16)
        Me.txtMake.LookupAmc = "1"
        Me.txtMake.LookupFileName = "MODEL.DATA"
        Me.txtMake.LookupItemName = "MAKES"
        Me.txtMake.Name = "txtMake"
        Me.txtMake.Size = New System.Drawing.Size(176, 24)
        Me.txtMake.Svmc = 0
        Me.txtMake.TabIndex = 2
        Me.txtMake.Value = Nothing
        Me.txtMake.Vmc = 0
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.IsSage = False
        Me.DmsTextBox1.Location = New System.Drawing.Point(120, 45)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "PostCode"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(72, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 3
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.EveryThing
        Me.DmsTextBox1.Vmc = 0
        '
        'btnAddMake
        '
        Me.btnAddMake.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddMake.Appearance.Options.UseFont = True
        Me.btnAddMake.DefaultButton = False
        Me.btnAddMake.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddMake.Location = New System.Drawing.Point(304, 16)
        Me.btnAddMake.Name = "btnAddMake"
        Me.btnAddMake.Size = New System.Drawing.Size(48, 23)
        Me.btnAddMake.TabIndex = 4
        Me.btnAddMake.Text = "Add"
        Me.btnAddMake.UseVisualStyleBackColor = False
        '
        'DmsButton1
        '
        Me.DmsButton1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.Appearance.Options.UseFont = True
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(208, 43)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(48, 23)
        Me.DmsButton1.TabIndex = 5
        Me.DmsButton1.Text = "Add"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.ImageAlign = Nothing
        Me.Label3.Location = New System.Drawing.Point(16, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(181, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Date of Last Workshop Visit to include"
        Me.Label3.TextAlign = Nothing
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 1
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.IsSage = False
        Me.DmsTextBox2.Location = New System.Drawing.Point(120, 70)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "Date"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(96, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 7
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.[Date]
        Me.DmsTextBox2.Vmc = 0
        '
        'tblMakes
        '
        Me.tblMakes.AllowManualSort = False
        Me.tblMakes.AllowMultiSelect = False
        Me.tblMakes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblMakes.Appearance.Options.UseFont = True
        Me.tblMakes.Backcolor = System.Drawing.Color.Empty
        Me.tblMakes.Checked = False
        Me.tblMakes.Cols = 0
        Me.tblMakes.ColumnAutoSize = True
        Me.tblMakes.DmsDataControl = Nothing
        Me.tblMakes.Location = New System.Drawing.Point(440, 32)
        Me.tblMakes.Name = "tblMakes"
        Me.tblMakes.NoRefresh = False
        Me.tblMakes.Size = New System.Drawing.Size(112, 88)
        Me.tblMakes.TabIndex = 8
        Me.tblMakes.TableStyle = DorleVo.DmsTable.Style.NoTitles
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.ImageAlign = Nothing
        Me.Label4.Location = New System.Drawing.Point(440, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(81, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Makes to Include"
        Me.Label4.TextAlign = Nothing
        '
        'tblPostCodes
        '
        Me.tblPostCodes.AllowManualSort = False
        Me.tblPostCodes.AllowMultiSelect = False
        Me.tblPostCodes.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblPostCodes.Appearance.Options.UseFont = True
        Me.tblPostCodes.Backcolor = System.Drawing.Color.Empty
        Me.tblPostCodes.Checked = False
        Me.tblPostCodes.Cols = 0
        Me.tblPostCodes.ColumnAutoSize = True
        Me.tblPostCodes.DmsDataControl = Nothing
        Me.tblPostCodes.Location = New System.Drawing.Point(560, 32)
        Me.tblPostCodes.Name = "tblPostCodes"
        Me.tblPostCodes.NoRefresh = False
        Me.tblPostCodes.Size = New System.Drawing.Size(72, 88)
        Me.tblPostCodes.TabIndex = 10
        Me.tblPostCodes.TableStyle = DorleVo.DmsTable.Style.NoTitles
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.ImageAlign = Nothing
        Me.Label5.Location = New System.Drawing.Point(560, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Post Codes"
        Me.Label5.TextAlign = Nothing
        '
        'btnReport
        '
        Me.btnReport.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReport.Appearance.Options.UseFont = True
        Me.btnReport.DefaultButton = False
        Me.btnReport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReport.Location = New System.Drawing.Point(664, 94)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(72, 23)
        Me.btnReport.TabIndex = 12
        Me.btnReport.Text = "Report"
        Me.btnReport.UseVisualStyleBackColor = False
        '
        'frmParcAnalysis
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(880, 545)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.Name = "frmParcAnalysis"
        Me.Text = "frmParcAnalysis"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents btnAddMake As DorleVo.DmsButton
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents tblMakes As DorleVo.DmsTable
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents btnReport As DorleVo.DmsButton
    Friend WithEvents tblPostCodes As DorleVo.DmsTable
    Friend WithEvents txtMake As DorleVo.DmsLookup
End Class
