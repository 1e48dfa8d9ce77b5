<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMimetoOverview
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMimetoOverview))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.dmsTblResults = New DorleVo.DmsTable()
        Me.DmsTextBox2 = New DorleVo.DmsTextBox()
        Me.DmsTextBox1 = New DorleVo.DmsTextBox()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.lblRecNo = New DorleVo.DmsLabel()
        Me.lblHeader = New DorleVo.DmsLabel()
        Me.DmsButton3 = New DorleVo.DmsButton()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label5 = New DorleVo.DmsLabel()
        Me.Label4 = New DorleVo.DmsLabel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.lblNextVhc = New DorleVo.DmsLabel()
        Me.Label20 = New DorleVo.DmsLabel()
        Me.Label26 = New DorleVo.DmsLabel()
        Me.Label25 = New DorleVo.DmsLabel()
        Me.Label24 = New DorleVo.DmsLabel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.lblBlEmail = New DorleVo.DmsLabel()
        Me.Label23 = New DorleVo.DmsLabel()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.lblBlMob = New DorleVo.DmsLabel()
        Me.Label21 = New DorleVo.DmsLabel()
        Me.Label19 = New DorleVo.DmsLabel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.lblMobile = New DorleVo.DmsLabel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.lblTel = New DorleVo.DmsLabel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.lblVeh = New DorleVo.DmsLabel()
        Me.Label18 = New DorleVo.DmsLabel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.lblEmail = New DorleVo.DmsLabel()
        Me.Label17 = New DorleVo.DmsLabel()
        Me.Label16 = New DorleVo.DmsLabel()
        Me.Label15 = New DorleVo.DmsLabel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.lblAdrr = New DorleVo.DmsLabel()
        Me.Label14 = New DorleVo.DmsLabel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.lblBookRef = New DorleVo.DmsLabel()
        Me.Label13 = New DorleVo.DmsLabel()
        Me.dmTblHist = New DorleVo.DmsTable()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.lblNextService = New DorleVo.DmsLabel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.lblNextMot = New DorleVo.DmsLabel()
        Me.Label12 = New DorleVo.DmsLabel()
        Me.Label11 = New DorleVo.DmsLabel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.lblLastInv = New DorleVo.DmsLabel()
        Me.Label10 = New DorleVo.DmsLabel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.lblApptDate = New DorleVo.DmsLabel()
        Me.Label9 = New DorleVo.DmsLabel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.lblBookDat = New DorleVo.DmsLabel()
        Me.Label8 = New DorleVo.DmsLabel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.lblLastAction = New DorleVo.DmsLabel()
        Me.Label7 = New DorleVo.DmsLabel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.lblDateOn = New DorleVo.DmsLabel()
        Me.Label6 = New DorleVo.DmsLabel()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblFUType = New DorleVo.DmsLabel()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 724)
        Me.StatusBar1.Size = New System.Drawing.Size(1008, 8)
        Me.StatusBar1.Visible = False
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Empty
        Me.Label1.Location = New System.Drawing.Point(712, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Reg Number"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dmsTblResults
        '
        Me.dmsTblResults.AllowManualSort = False
        Me.dmsTblResults.AllowMultiSelect = False
        Me.dmsTblResults.Backcolor = System.Drawing.Color.Empty
        Me.dmsTblResults.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dmsTblResults.Checked = False
        Me.dmsTblResults.Cols = 0
        Me.dmsTblResults.ColumnAutoSize = True
        Me.dmsTblResults.DmsDataControl = Nothing
        Me.dmsTblResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmsTblResults.Location = New System.Drawing.Point(16, 32)
        Me.dmsTblResults.Name = "dmsTblResults"
        Me.dmsTblResults.NoRefresh = False
        Me.dmsTblResults.Size = New System.Drawing.Size(672, 136)
        Me.dmsTblResults.TabIndex = 4
        Me.dmsTblResults.TableStyle = DorleVo.DmsTable.Style.Grid
        '
        'DmsTextBox2
        '
        Me.DmsTextBox2.Amc = 2
        Me.DmsTextBox2.BackColor = System.Drawing.Color.FromArgb(226, 234, 252)
        Me.DmsTextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox2.Location = New System.Drawing.Point(784, 40)
        Me.DmsTextBox2.MultiLine = False
        Me.DmsTextBox2.MultiLineSeperator = "ü"
        Me.DmsTextBox2.Name = "DmsTextBox2"
        Me.DmsTextBox2.Password = False
        Me.DmsTextBox2.RecordName = "search"
        Me.DmsTextBox2.SelectionStart = 0
        Me.DmsTextBox2.Size = New System.Drawing.Size(184, 24)
        Me.DmsTextBox2.Svmc = 0
        Me.DmsTextBox2.TabIndex = 1
        Me.DmsTextBox2.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox2.Vmc = 0
        '
        'DmsTextBox1
        '
        Me.DmsTextBox1.Amc = 1
        Me.DmsTextBox1.BackColor = System.Drawing.Color.FromArgb(226, 234, 252)
        Me.DmsTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsTextBox1.Location = New System.Drawing.Point(784, 72)
        Me.DmsTextBox1.MultiLine = False
        Me.DmsTextBox1.MultiLineSeperator = "ü"
        Me.DmsTextBox1.Name = "DmsTextBox1"
        Me.DmsTextBox1.Password = False
        Me.DmsTextBox1.RecordName = "search"
        Me.DmsTextBox1.SelectionStart = 0
        Me.DmsTextBox1.Size = New System.Drawing.Size(88, 24)
        Me.DmsTextBox1.Svmc = 0
        Me.DmsTextBox1.TabIndex = 2
        Me.DmsTextBox1.Type = DorleVo.DmsTextBox.DataType.Text
        Me.DmsTextBox1.Vmc = 0
        '
        'DmsButton1
        '
        Me.DmsButton1.BackColor = System.Drawing.Color.MediumBlue
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.ForeColor = System.Drawing.Color.White
        Me.DmsButton1.Location = New System.Drawing.Point(896, 72)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(72, 24)
        Me.DmsButton1.TabIndex = 3
        Me.DmsButton1.Text = "Search"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Empty
        Me.Label2.Location = New System.Drawing.Point(696, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 24)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Customer Name"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRecNo
        '
        Me.lblRecNo.ForeColor = System.Drawing.Color.Empty
        Me.lblRecNo.Location = New System.Drawing.Point(200, 40)
        Me.lblRecNo.Name = "lblRecNo"
        Me.lblRecNo.Size = New System.Drawing.Size(176, 24)
        Me.lblRecNo.TabIndex = 4
        Me.lblRecNo.Text = "Record 99999 of 99999"
        Me.lblRecNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHeader
        '
        Me.lblHeader.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblHeader.Font = New System.Drawing.Font("Arial", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblHeader.Location = New System.Drawing.Point(104, 8)
        Me.lblHeader.Name = "lblHeader"
        Me.lblHeader.Size = New System.Drawing.Size(864, 32)
        Me.lblHeader.TabIndex = 7
        Me.lblHeader.Text = "Jane Doe - Renault Megane AB12CDE"
        Me.lblHeader.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'DmsButton3
        '
        Me.DmsButton3.BackColor = System.Drawing.Color.MediumBlue
        Me.DmsButton3.DefaultButton = False
        Me.DmsButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton3.ForeColor = System.Drawing.Color.White
        Me.DmsButton3.Location = New System.Drawing.Point(152, 40)
        Me.DmsButton3.Name = "DmsButton3"
        Me.DmsButton3.Size = New System.Drawing.Size(40, 24)
        Me.DmsButton3.TabIndex = 6
        Me.DmsButton3.Text = ">"
        Me.DmsButton3.UseVisualStyleBackColor = False
        '
        'DmsButton2
        '
        Me.DmsButton2.BackColor = System.Drawing.Color.MediumBlue
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton2.ForeColor = System.Drawing.Color.White
        Me.DmsButton2.Location = New System.Drawing.Point(96, 40)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(40, 24)
        Me.DmsButton2.TabIndex = 5
        Me.DmsButton2.Text = "<"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.DmsTextBox2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.DmsTextBox1)
        Me.Panel1.Controls.Add(Me.dmsTblResults)
        Me.Panel1.Controls.Add(Me.DmsButton1)
        Me.Panel1.Location = New System.Drawing.Point(8, 536)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(984, 184)
        Me.Panel1.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Empty
        Me.Label5.Location = New System.Drawing.Point(8, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 16)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Refine"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Empty
        Me.Label4.Location = New System.Drawing.Point(8, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 24)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Navigation"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Panel19)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.Panel18)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.Panel17)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.Panel16)
        Me.Panel2.Controls.Add(Me.Panel15)
        Me.Panel2.Controls.Add(Me.Panel14)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.Panel13)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Panel12)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Panel11)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.dmTblHist)
        Me.Panel2.Controls.Add(Me.Panel10)
        Me.Panel2.Controls.Add(Me.Panel9)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Panel8)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Panel7)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Panel6)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.lblRecNo)
        Me.Panel2.Controls.Add(Me.DmsButton2)
        Me.Panel2.Controls.Add(Me.DmsButton3)
        Me.Panel2.Controls.Add(Me.lblHeader)
        Me.Panel2.Location = New System.Drawing.Point(8, 8)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(984, 520)
        Me.Panel2.TabIndex = 8
        '
        'Panel19
        '
        Me.Panel19.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Panel19.BackColor = System.Drawing.Color.White
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.lblNextVhc)
        Me.Panel19.Location = New System.Drawing.Point(808, 152)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(88, 24)
        Me.Panel19.TabIndex = 46
        '
        'lblNextVhc
        '
        Me.lblNextVhc.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblNextVhc.ForeColor = System.Drawing.Color.Empty
        Me.lblNextVhc.Location = New System.Drawing.Point(8, 0)
        Me.lblNextVhc.Name = "lblNextVhc"
        Me.lblNextVhc.Size = New System.Drawing.Size(72, 24)
        Me.lblNextVhc.TabIndex = 0
        Me.lblNextVhc.Text = "31/12/2014"
        Me.lblNextVhc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label20.ForeColor = System.Drawing.Color.Empty
        Me.Label20.Location = New System.Drawing.Point(712, 152)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(96, 24)
        Me.Label20.TabIndex = 45
        Me.Label20.Text = "Next VHC Date"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Empty
        Me.Label26.Location = New System.Drawing.Point(8, 64)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(104, 16)
        Me.Label26.TabIndex = 44
        Me.Label26.Text = "MIMETO"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Empty
        Me.Label25.Location = New System.Drawing.Point(8, 160)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(104, 21)
        Me.Label25.TabIndex = 43
        Me.Label25.Text = "Personal Info:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Empty
        Me.Label24.Location = New System.Drawing.Point(8, 360)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(104, 21)
        Me.Label24.TabIndex = 42
        Me.Label24.Text = "Actions:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.White
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.lblBlEmail)
        Me.Panel18.Location = New System.Drawing.Point(280, 320)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(240, 24)
        Me.Panel18.TabIndex = 41
        '
        'lblBlEmail
        '
        Me.lblBlEmail.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblBlEmail.ForeColor = System.Drawing.Color.Empty
        Me.lblBlEmail.Location = New System.Drawing.Point(8, 0)
        Me.lblBlEmail.Name = "lblBlEmail"
        Me.lblBlEmail.Size = New System.Drawing.Size(224, 24)
        Me.lblBlEmail.TabIndex = 0
        Me.lblBlEmail.Text = "07700900123"
        Me.lblBlEmail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.ForeColor = System.Drawing.Color.Empty
        Me.Label23.Location = New System.Drawing.Point(240, 320)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(40, 24)
        Me.Label23.TabIndex = 40
        Me.Label23.Text = "Email"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.White
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.lblBlMob)
        Me.Panel17.Location = New System.Drawing.Point(96, 320)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(128, 24)
        Me.Panel17.TabIndex = 39
        '
        'lblBlMob
        '
        Me.lblBlMob.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblBlMob.ForeColor = System.Drawing.Color.Empty
        Me.lblBlMob.Location = New System.Drawing.Point(8, 0)
        Me.lblBlMob.Name = "lblBlMob"
        Me.lblBlMob.Size = New System.Drawing.Size(112, 24)
        Me.lblBlMob.TabIndex = 0
        Me.lblBlMob.Text = "07700900123"
        Me.lblBlMob.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.ForeColor = System.Drawing.Color.Empty
        Me.Label21.Location = New System.Drawing.Point(48, 320)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(48, 24)
        Me.Label21.TabIndex = 38
        Me.Label21.Text = "Mobile"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Empty
        Me.Label19.Location = New System.Drawing.Point(8, 296)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(104, 21)
        Me.Label19.TabIndex = 37
        Me.Label19.Text = "Black-List Info:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.White
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.lblMobile)
        Me.Panel16.Location = New System.Drawing.Point(592, 216)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(128, 24)
        Me.Panel16.TabIndex = 36
        '
        'lblMobile
        '
        Me.lblMobile.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblMobile.ForeColor = System.Drawing.Color.Empty
        Me.lblMobile.Location = New System.Drawing.Point(8, 0)
        Me.lblMobile.Name = "lblMobile"
        Me.lblMobile.Size = New System.Drawing.Size(112, 24)
        Me.lblMobile.TabIndex = 0
        Me.lblMobile.Text = "07700900123"
        Me.lblMobile.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.White
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.lblTel)
        Me.Panel15.Location = New System.Drawing.Point(592, 184)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(128, 24)
        Me.Panel15.TabIndex = 35
        '
        'lblTel
        '
        Me.lblTel.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblTel.ForeColor = System.Drawing.Color.Empty
        Me.lblTel.Location = New System.Drawing.Point(8, 0)
        Me.lblTel.Name = "lblTel"
        Me.lblTel.Size = New System.Drawing.Size(112, 24)
        Me.lblTel.TabIndex = 0
        Me.lblTel.Text = "01632960123"
        Me.lblTel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.White
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.lblVeh)
        Me.Panel14.Location = New System.Drawing.Point(96, 264)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(624, 24)
        Me.Panel14.TabIndex = 34
        '
        'lblVeh
        '
        Me.lblVeh.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblVeh.ForeColor = System.Drawing.Color.Empty
        Me.lblVeh.Location = New System.Drawing.Point(8, 0)
        Me.lblVeh.Name = "lblVeh"
        Me.lblVeh.Size = New System.Drawing.Size(608, 24)
        Me.lblVeh.TabIndex = 0
        Me.lblVeh.Text = "Renault Megane Coupe Dynamique Coupe TomTom"
        Me.lblVeh.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.ForeColor = System.Drawing.Color.Empty
        Me.Label18.Location = New System.Drawing.Point(32, 264)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(248, 24)
        Me.Label18.TabIndex = 33
        Me.Label18.Text = "Vehicle"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.White
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.lblEmail)
        Me.Panel13.Location = New System.Drawing.Point(96, 232)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(424, 24)
        Me.Panel13.TabIndex = 32
        '
        'lblEmail
        '
        Me.lblEmail.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblEmail.ForeColor = System.Drawing.Color.Empty
        Me.lblEmail.Location = New System.Drawing.Point(8, 0)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(408, 24)
        Me.lblEmail.TabIndex = 0
        Me.lblEmail.Text = "jane.doe@mail.example"
        Me.lblEmail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.ForeColor = System.Drawing.Color.Empty
        Me.Label17.Location = New System.Drawing.Point(32, 232)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 24)
        Me.Label17.TabIndex = 31
        Me.Label17.Text = "Email"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.ForeColor = System.Drawing.Color.Empty
        Me.Label16.Location = New System.Drawing.Point(528, 216)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 24)
        Me.Label16.TabIndex = 30
        Me.Label16.Text = "Mobile"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.ForeColor = System.Drawing.Color.Empty
        Me.Label15.Location = New System.Drawing.Point(528, 184)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 21)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "Telephone"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.White
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.lblAdrr)
        Me.Panel12.Location = New System.Drawing.Point(96, 184)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(424, 40)
        Me.Panel12.TabIndex = 28
        '
        'lblAdrr
        '
        Me.lblAdrr.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblAdrr.ForeColor = System.Drawing.Color.Empty
        Me.lblAdrr.Location = New System.Drawing.Point(8, 0)
        Me.lblAdrr.Name = "lblAdrr"
        Me.lblAdrr.Size = New System.Drawing.Size(408, 40)
        Me.lblAdrr.TabIndex = 0
        Me.lblAdrr.Text = "1 Example Street, Exampletown, AB1 2CD"
        Me.lblAdrr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.ForeColor = System.Drawing.Color.Empty
        Me.Label14.Location = New System.Drawing.Point(32, 184)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(56, 24)
        Me.Label14.TabIndex = 27
        Me.Label14.Text = "Cust Addr"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.White
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.lblBookRef)
        Me.Panel11.Location = New System.Drawing.Point(592, 88)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(88, 24)
        Me.Panel11.TabIndex = 26
        '
        'lblBookRef
        '
        Me.lblBookRef.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblBookRef.ForeColor = System.Drawing.Color.Empty
        Me.lblBookRef.Location = New System.Drawing.Point(8, 0)
        Me.lblBookRef.Name = "lblBookRef"
        Me.lblBookRef.Size = New System.Drawing.Size(72, 24)
        Me.lblBookRef.TabIndex = 0
        Me.lblBookRef.Text = "31/12/2014"
        Me.lblBookRef.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.ForeColor = System.Drawing.Color.Empty
        Me.Label13.Location = New System.Drawing.Point(528, 88)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 24)
        Me.Label13.TabIndex = 25
        Me.Label13.Text = "Book Ref"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dmTblHist
        '
        Me.dmTblHist.AllowManualSort = False
        Me.dmTblHist.AllowMultiSelect = False
        Me.dmTblHist.Backcolor = System.Drawing.Color.Empty
        Me.dmTblHist.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.dmTblHist.Checked = False
        Me.dmTblHist.Cols = 5
        Me.dmTblHist.ColumnAutoSize = True
        Me.dmTblHist.DmsDataControl = Nothing
        Me.dmTblHist.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dmTblHist.Location = New System.Drawing.Point(16, 384)
        Me.dmTblHist.Name = "dmTblHist"
        Me.dmTblHist.NoRefresh = False
        Me.dmTblHist.Size = New System.Drawing.Size(952, 128)
        Me.dmTblHist.TabIndex = 24
        Me.dmTblHist.TableStyle = DorleVo.DmsTable.Style.Grid
        '
        'Panel10
        '
        Me.Panel10.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Panel10.BackColor = System.Drawing.Color.White
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.lblNextService)
        Me.Panel10.Location = New System.Drawing.Point(808, 120)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(88, 24)
        Me.Panel10.TabIndex = 23
        '
        'lblNextService
        '
        Me.lblNextService.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblNextService.ForeColor = System.Drawing.Color.Empty
        Me.lblNextService.Location = New System.Drawing.Point(8, 0)
        Me.lblNextService.Name = "lblNextService"
        Me.lblNextService.Size = New System.Drawing.Size(72, 24)
        Me.lblNextService.TabIndex = 0
        Me.lblNextService.Text = "31/12/2014"
        Me.lblNextService.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel9
        '
        Me.Panel9.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Panel9.BackColor = System.Drawing.Color.White
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.lblNextMot)
        Me.Panel9.Location = New System.Drawing.Point(808, 88)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(88, 24)
        Me.Panel9.TabIndex = 22
        '
        'lblNextMot
        '
        Me.lblNextMot.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblNextMot.ForeColor = System.Drawing.Color.Empty
        Me.lblNextMot.Location = New System.Drawing.Point(8, 0)
        Me.lblNextMot.Name = "lblNextMot"
        Me.lblNextMot.Size = New System.Drawing.Size(72, 24)
        Me.lblNextMot.TabIndex = 0
        Me.lblNextMot.Text = "31/12/2014"
        Me.lblNextMot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label12.ForeColor = System.Drawing.Color.Empty
        Me.Label12.Location = New System.Drawing.Point(712, 120)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(96, 24)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "Next Service Date"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.Label11.ForeColor = System.Drawing.Color.Empty
        Me.Label11.Location = New System.Drawing.Point(712, 88)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 24)
        Me.Label11.TabIndex = 20
        Me.Label11.Text = "Next MOT Date"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.lblLastInv)
        Me.Panel8.Location = New System.Drawing.Point(272, 120)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(88, 24)
        Me.Panel8.TabIndex = 19
        '
        'lblLastInv
        '
        Me.lblLastInv.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblLastInv.ForeColor = System.Drawing.Color.Empty
        Me.lblLastInv.Location = New System.Drawing.Point(8, 0)
        Me.lblLastInv.Name = "lblLastInv"
        Me.lblLastInv.Size = New System.Drawing.Size(72, 24)
        Me.lblLastInv.TabIndex = 0
        Me.lblLastInv.Text = "31/12/2014"
        Me.lblLastInv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.ForeColor = System.Drawing.Color.Empty
        Me.Label10.Location = New System.Drawing.Point(192, 120)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 24)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "Last Inv Date"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.White
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.lblApptDate)
        Me.Panel7.Location = New System.Drawing.Point(432, 120)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(88, 24)
        Me.Panel7.TabIndex = 17
        '
        'lblApptDate
        '
        Me.lblApptDate.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblApptDate.ForeColor = System.Drawing.Color.Empty
        Me.lblApptDate.Location = New System.Drawing.Point(8, 0)
        Me.lblApptDate.Name = "lblApptDate"
        Me.lblApptDate.Size = New System.Drawing.Size(72, 24)
        Me.lblApptDate.TabIndex = 0
        Me.lblApptDate.Text = "31/12/2014"
        Me.lblApptDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.Empty
        Me.Label9.Location = New System.Drawing.Point(368, 120)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 24)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Appt Date"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.lblBookDat)
        Me.Panel6.Location = New System.Drawing.Point(432, 88)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(88, 24)
        Me.Panel6.TabIndex = 15
        '
        'lblBookDat
        '
        Me.lblBookDat.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblBookDat.ForeColor = System.Drawing.Color.Empty
        Me.lblBookDat.Location = New System.Drawing.Point(8, 0)
        Me.lblBookDat.Name = "lblBookDat"
        Me.lblBookDat.Size = New System.Drawing.Size(72, 24)
        Me.lblBookDat.TabIndex = 0
        Me.lblBookDat.Text = "31/12/2014"
        Me.lblBookDat.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.ForeColor = System.Drawing.Color.Empty
        Me.Label8.Location = New System.Drawing.Point(368, 88)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 24)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Book Date"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.White
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.lblLastAction)
        Me.Panel5.Location = New System.Drawing.Point(96, 120)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(88, 24)
        Me.Panel5.TabIndex = 13
        '
        'lblLastAction
        '
        Me.lblLastAction.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblLastAction.ForeColor = System.Drawing.Color.Empty
        Me.lblLastAction.Location = New System.Drawing.Point(8, 0)
        Me.lblLastAction.Name = "lblLastAction"
        Me.lblLastAction.Size = New System.Drawing.Size(72, 24)
        Me.lblLastAction.TabIndex = 0
        Me.lblLastAction.Text = "31/12/2014"
        Me.lblLastAction.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.ForeColor = System.Drawing.Color.Empty
        Me.Label7.Location = New System.Drawing.Point(16, 120)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 24)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Last Actioned"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.lblDateOn)
        Me.Panel4.Location = New System.Drawing.Point(96, 88)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(88, 24)
        Me.Panel4.TabIndex = 11
        '
        'lblDateOn
        '
        Me.lblDateOn.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblDateOn.ForeColor = System.Drawing.Color.Empty
        Me.lblDateOn.Location = New System.Drawing.Point(8, 0)
        Me.lblDateOn.Name = "lblDateOn"
        Me.lblDateOn.Size = New System.Drawing.Size(72, 24)
        Me.lblDateOn.TabIndex = 0
        Me.lblDateOn.Text = "31/12/2014"
        Me.lblDateOn.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.ForeColor = System.Drawing.Color.Empty
        Me.Label6.Location = New System.Drawing.Point(16, 88)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 24)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Date Identified"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Empty
        Me.Label3.Location = New System.Drawing.Point(192, 88)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 24)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Job Identified"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.lblFUType)
        Me.Panel3.Location = New System.Drawing.Point(272, 88)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(88, 24)
        Me.Panel3.TabIndex = 8
        '
        'lblFUType
        '
        Me.lblFUType.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right
        Me.lblFUType.ForeColor = System.Drawing.Color.Empty
        Me.lblFUType.Location = New System.Drawing.Point(8, 0)
        Me.lblFUType.Name = "lblFUType"
        Me.lblFUType.Size = New System.Drawing.Size(72, 24)
        Me.lblFUType.TabIndex = 0
        Me.lblFUType.Text = "Service"
        Me.lblFUType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmMimetoOverview
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Name = "frmMimetoOverview"
        Me.Text = "Aftersales Contact Management - Overview"
        Me.Controls.SetChildIndex(Me.Panel2, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents DmsTextBox1 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox2 As DorleVo.DmsTextBox
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents DmsButton3 As DorleVo.DmsButton
    Friend WithEvents dmsTblResults As DorleVo.DmsTable
    Friend WithEvents lblRecNo As DorleVo.DmsLabel
    Friend WithEvents lblHeader As DorleVo.DmsLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents lblFUType As DorleVo.DmsLabel
    Friend WithEvents Label3 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents lblDateOn As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents lblLastAction As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents lblBookDat As DorleVo.DmsLabel
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents lblApptDate As DorleVo.DmsLabel
    Friend WithEvents Label10 As DorleVo.DmsLabel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents lblLastInv As DorleVo.DmsLabel
    Friend WithEvents Label11 As DorleVo.DmsLabel
    Friend WithEvents Label12 As DorleVo.DmsLabel
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents lblNextMot As DorleVo.DmsLabel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents lblNextService As DorleVo.DmsLabel
    Friend WithEvents dmTblHist As DorleVo.DmsTable
    Friend WithEvents Label13 As DorleVo.DmsLabel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents lblBookRef As DorleVo.DmsLabel
    Friend WithEvents Label14 As DorleVo.DmsLabel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents lblAdrr As DorleVo.DmsLabel
    Friend WithEvents Label15 As DorleVo.DmsLabel
    Friend WithEvents Label16 As DorleVo.DmsLabel
    Friend WithEvents Label17 As DorleVo.DmsLabel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents lblEmail As DorleVo.DmsLabel
    Friend WithEvents Label18 As DorleVo.DmsLabel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents lblVeh As DorleVo.DmsLabel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents lblTel As DorleVo.DmsLabel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents lblMobile As DorleVo.DmsLabel
    Friend WithEvents Label19 As DorleVo.DmsLabel
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Label21 As DorleVo.DmsLabel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Label23 As DorleVo.DmsLabel
    Friend WithEvents Label24 As DorleVo.DmsLabel
    Friend WithEvents Label25 As DorleVo.DmsLabel
    Friend WithEvents Label26 As DorleVo.DmsLabel
    Friend WithEvents lblBlMob As DorleVo.DmsLabel
    Friend WithEvents lblBlEmail As DorleVo.DmsLabel
    Friend WithEvents Label20 As DorleVo.DmsLabel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents lblNextVhc As DorleVo.DmsLabel
End Class
