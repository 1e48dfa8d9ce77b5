<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHireViewDiary
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHireViewDiary))
        Me.gp1 = New System.Windows.Forms.GroupBox()
        Me.DmsTable1 = New DorleVo.DmsTable()
        Me.gp2 = New System.Windows.Forms.GroupBox()
        Me.DmsTable2 = New DorleVo.DmsTable()
        Me.gp3 = New System.Windows.Forms.GroupBox()
        Me.DmsTable3 = New DorleVo.DmsTable()
        Me.gp4 = New System.Windows.Forms.GroupBox()
        Me.DmsTable4 = New DorleVo.DmsTable()
        Me.gp5 = New System.Windows.Forms.GroupBox()
        Me.DmsTable5 = New DorleVo.DmsTable()
        Me.gp6 = New System.Windows.Forms.GroupBox()
        Me.DmsTable6 = New DorleVo.DmsTable()
        Me.gp11 = New System.Windows.Forms.GroupBox()
        Me.DmsTable11 = New DorleVo.DmsTable()
        Me.gp16 = New System.Windows.Forms.GroupBox()
        Me.DmsTable16 = New DorleVo.DmsTable()
        Me.gp17 = New System.Windows.Forms.GroupBox()
        Me.DmsTable17 = New DorleVo.DmsTable()
        Me.gp12 = New System.Windows.Forms.GroupBox()
        Me.DmsTable12 = New DorleVo.DmsTable()
        Me.gp7 = New System.Windows.Forms.GroupBox()
        Me.DmsTable7 = New DorleVo.DmsTable()
        Me.gp18 = New System.Windows.Forms.GroupBox()
        Me.DmsTable18 = New DorleVo.DmsTable()
        Me.gp13 = New System.Windows.Forms.GroupBox()
        Me.DmsTable13 = New DorleVo.DmsTable()
        Me.gp8 = New System.Windows.Forms.GroupBox()
        Me.DmsTable8 = New DorleVo.DmsTable()
        Me.gp19 = New System.Windows.Forms.GroupBox()
        Me.DmsTable19 = New DorleVo.DmsTable()
        Me.gp14 = New System.Windows.Forms.GroupBox()
        Me.DmsTable14 = New DorleVo.DmsTable()
        Me.gp9 = New System.Windows.Forms.GroupBox()
        Me.DmsTable9 = New DorleVo.DmsTable()
        Me.gp20 = New System.Windows.Forms.GroupBox()
        Me.DmsTable20 = New DorleVo.DmsTable()
        Me.gp15 = New System.Windows.Forms.GroupBox()
        Me.DmsTable15 = New DorleVo.DmsTable()
        Me.gp10 = New System.Windows.Forms.GroupBox()
        Me.DmsTable10 = New DorleVo.DmsTable()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.btnBack = New DorleVo.DmsButton()
        Me.btnForward = New DorleVo.DmsButton()
        Me.btnAllGroups = New DorleVo.DmsButton()
        Me.DmsLookup2 = New DorleVo.DmsLookup()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.gp1.SuspendLayout()
        Me.gp2.SuspendLayout()
        Me.gp3.SuspendLayout()
        Me.gp4.SuspendLayout()
        Me.gp5.SuspendLayout()
        Me.gp6.SuspendLayout()
        Me.gp11.SuspendLayout()
        Me.gp16.SuspendLayout()
        Me.gp17.SuspendLayout()
        Me.gp12.SuspendLayout()
        Me.gp7.SuspendLayout()
        Me.gp18.SuspendLayout()
        Me.gp13.SuspendLayout()
        Me.gp8.SuspendLayout()
        Me.gp19.SuspendLayout()
        Me.gp14.SuspendLayout()
        Me.gp9.SuspendLayout()
        Me.gp20.SuspendLayout()
        Me.gp15.SuspendLayout()
        Me.gp10.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 637)
        Me.StatusBar1.Size = New System.Drawing.Size(960, 24)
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
        'gp1
        '
        Me.gp1.Controls.Add(Me.DmsTable1)
        Me.gp1.Location = New System.Drawing.Point(0, 16)
        Me.gp1.Name = "gp1"
        Me.gp1.Size = New System.Drawing.Size(180, 120)
        Me.gp1.TabIndex = 99
        Me.gp1.TabStop = False
        Me.gp1.Tag = "1"
        Me.gp1.Text = "GroupBox1"
        '
        'DmsTable1
        '
        Me.DmsTable1.AllowManualSort = False
        Me.DmsTable1.AllowMultiSelect = False
        Me.DmsTable1.Backcolor = System.Drawing.Color.Empty
        Me.DmsTable1.Checked = False
        Me.DmsTable1.Cols = 0
        Me.DmsTable1.ColumnAutoSize = True
        Me.DmsTable1.DmsDataControl = Nothing
        Me.DmsTable1.Location = New System.Drawing.Point(8, 32)
        Me.DmsTable1.Name = "DmsTable1"
        Me.DmsTable1.NoRefresh = False
        Me.DmsTable1.Size = New System.Drawing.Size(160, 80)
        Me.DmsTable1.TabIndex = 0
        Me.DmsTable1.TableStyle = CType(1, DorleVo.DmsTable.Style)
        '
        'gp2
        '
        Me.gp2.Controls.Add(Me.DmsTable2)
        Me.gp2.Location = New System.Drawing.Point(192, 16)
        Me.gp2.Name = "gp2"
        Me.gp2.Size = New System.Drawing.Size(180, 120)
        Me.gp2.TabIndex = 3
        Me.gp2.TabStop = False
        Me.gp2.Tag = "2"
        Me.gp2.Text = "GroupBox1"
        '
        'DmsTable2
        '
        Me.DmsTable2.AllowManualSort = False
        Me.DmsTable2.AllowMultiSelect = False
        Me.DmsTable2.Backcolor = System.Drawing.Color.Empty
        Me.DmsTable2.Checked = False
        Me.DmsTable2.Cols = 0
        Me.DmsTable2.ColumnAutoSize = True
        Me.DmsTable2.DmsDataControl = Nothing
        Me.DmsTable2.Location = New System.Drawing.Point(8, 32)
        Me.DmsTable2.Name = "DmsTable2"
        Me.DmsTable2.NoRefresh = False
        Me.DmsTable2.Size = New System.Drawing.Size(160, 80)
        Me.DmsTable2.TabIndex = 1
        Me.DmsTable2.TableStyle = CType(1, DorleVo.DmsTable.Style)
        '
        'gp3
        '
        Me.gp3.Controls.Add(Me.DmsTable3)
        Me.gp3.Location = New System.Drawing.Point(384, 16)
        Me.gp3.Name = "gp3"
        Me.gp3.Size = New System.Drawing.Size(180, 120)
        Me.gp3.TabIndex = 4
        Me.gp3.TabStop = False
        Me.gp3.Tag = "3"
        Me.gp3.Text = "GroupBox1"
        '
        'DmsTable3
        '
        Me.DmsTable3.AllowManualSort = False
        Me.DmsTable3.AllowMultiSelect = False
        Me.DmsTable3.Backcolor = System.Drawing.Color.Empty
        Me.DmsTable3.Checked = False
        Me.DmsTable3.Cols = 0
        Me.DmsTable3.ColumnAutoSize = True
        Me.DmsTable3.DmsDataControl = Nothing
        Me.DmsTable3.Location = New System.Drawing.Point(8, 32)
        Me.DmsTable3.Name = "DmsTable3"
        Me.DmsTable3.NoRefresh = False
        Me.DmsTable3.Size = New System.Drawing.Size(160, 80)
        Me.DmsTable3.TabIndex = 1
        Me.DmsTable3.TableStyle = CType(1, DorleVo.DmsTable.Style)
        '
        'gp4
        '
        Me.gp4.Controls.Add(Me.DmsTable4)
        Me.gp4.Location = New System.Drawing.Point(576, 16)
        Me.gp4.Name = "gp4"
        Me.gp4.Size = New System.Drawing.Size(180, 120)
        Me.gp4.TabIndex = 5
        Me.gp4.TabStop = False
        Me.gp4.Tag = "4"
        Me.gp4.Text = "GroupBox1"
        '
        'DmsTable4
        '
        Me.DmsTable4.AllowManualSort = False
        Me.DmsTable4.AllowMultiSelect = False
        Me.DmsTable4.Backcolor = System.Drawing.Color.Empty
        Me.DmsTable4.Checked = False
        Me.DmsTable4.Cols = 0
        Me.DmsTable4.ColumnAutoSize = True
        Me.DmsTable4.DmsDataControl = Nothing
        Me.DmsTable4.Location = New System.Drawing.Point(8, 32)
        Me.DmsTable4.Name = "DmsTable4"
        Me.DmsTable4.NoRefresh = False
        Me.DmsTable4.Size = New System.Drawing.Size(160, 80)
        Me.DmsTable4.TabIndex = 1
        Me.DmsTable4.TableStyle = CType(1, DorleVo.DmsTable.Style)
        '
        'gp5
        '
        Me.gp5.Controls.Add(Me.DmsTable5)
        Me.gp5.Location = New System.Drawing.Point(768, 16)
        Me.gp5.Name = "gp5"
        Me.gp5.Size = New System.Drawing.Size(180, 120)
        Me.gp5.TabIndex = 6
        Me.gp5.TabStop = False
        Me.gp5.Tag = "5"
        Me.gp5.Text = "GroupBox1"
        '
        'DmsTable5
        '
        Me.DmsTable5.AllowManualSort = False
        Me.DmsTable5.AllowMultiSelect = False
        Me.DmsTable5.Backcolor = System.Drawing.Color.Empty
        Me.DmsTable5.Checked = False
        Me.DmsTable5.Cols = 0
        Me.DmsTable5.ColumnAutoSize = True
        Me.DmsTable5.DmsDataControl = Nothing
        Me.DmsTable5.Location = New System.Drawing.Point(10, 24)
        Me.DmsTable5.Name = "DmsTable5"
        Me.DmsTable5.NoRefresh = False
        Me.DmsTable5.Size = New System.Drawing.Size(160, 80)
        Me.DmsTable5.TabIndex = 1
        Me.DmsTable5.TableStyle = CType(1, DorleVo.DmsTable.Style)
        '
        'gp6
        '
        Me.gp6.Controls.Add(Me.DmsTable6)
        Me.gp6.Location = New System.Drawing.Point(0, 144)
        Me.gp6.Name = "gp6"
        Me.gp6.Size = New System.Drawing.Size(180, 120)
        Me.gp6.TabIndex = 7
        Me.gp6.TabStop = False
        Me.gp6.Tag = "6"
        Me.gp6.Text = "GroupBox1"
        '
        'DmsTable6
        '
        Me.DmsTable6.AllowManualSort = False
        Me.DmsTable6.AllowMultiSelect = False
        Me.DmsTable6.Backcolor = System.Drawing.Color.Empty
        Me.DmsTable6.Checked = False
        Me.DmsTable6.Cols = 0
        Me.DmsTable6.ColumnAutoSize = True
        Me.DmsTable6.DmsDataControl = Nothing
        Me.DmsTable6.Location = New System.Drawing.Point(8, 24)
        Me.DmsTable6.Name = "DmsTable6"
        Me.DmsTable6.NoRefresh = False
        Me.DmsTable6.Size = New System.Drawing.Size(160, 80)
        Me.DmsTable6.TabIndex = 1
        Me.DmsTable6.TableStyle = CType(1, DorleVo.DmsTable.Style)
        '
        'gp11
        '
        Me.gp11.Controls.Add(Me.DmsTable11)
        Me.gp11.Location = New System.Drawing.Point(0, 280)
        Me.gp11.Name = "gp11"
        Me.gp11.Size = New System.Drawing.Size(180, 120)
        Me.gp11.TabIndex = 8
        Me.gp11.TabStop = False
        Me.gp11.Tag = "11"
        Me.gp11.Text = "GroupBox1"
        '
        'DmsTable11
        '
        Me.DmsTable11.AllowManualSort = False
        Me.DmsTable11.AllowMultiSelect = False
        Me.DmsTable11.Backcolor = System.Drawing.Color.Empty
        Me.DmsTable11.Checked = False
        Me.DmsTable11.Cols = 0
        Me.DmsTable11.ColumnAutoSize = True
        Me.DmsTable11.DmsDataControl = Nothing
        Me.DmsTable11.Location = New System.Drawing.Point(8, 24)
        Me.DmsTable11.Name = "DmsTable11"
        Me.DmsTable11.NoRefresh = False
        Me.DmsTable11.Size = New System.Drawing.Size(160, 80)
        Me.DmsTable11.TabIndex = 1
        Me.DmsTable11.TableStyle = CType(1, DorleVo.DmsTable.Style)
        '
        'gp16
        '
        Me.gp16.Controls.Add(Me.DmsTable16)
        Me.gp16.Location = New System.Drawing.Point(0, 416)
        Me.gp16.Name = "gp16"
        Me.gp16.Size = New System.Drawing.Size(180, 120)
        Me.gp16.TabIndex = 9
        Me.gp16.TabStop = False
        Me.gp16.Tag = "16"
        Me.gp16.Text = "GroupBox1"
        '
        'DmsTable16
        '
        Me.DmsTable16.AllowManualSort = False
        Me.DmsTable16.AllowMultiSelect = False
        Me.DmsTable16.Backcolor = System.Drawing.Color.Empty
        Me.DmsTable16.Checked = False
        Me.DmsTable16.Cols = 0
        Me.DmsTable16.ColumnAutoSize = True
        Me.DmsTable16.DmsDataControl = Nothing
        Me.DmsTable16.Location = New System.Drawing.Point(8, 24)
        Me.DmsTable16.Name = "DmsTable16"
        Me.DmsTable16.NoRefresh = False
        Me.DmsTable16.Size = New System.Drawing.Size(160, 80)
        Me.DmsTable16.TabIndex = 1
        Me.DmsTable16.TableStyle = CType(1, DorleVo.DmsTable.Style)
        '
        'gp17
        '
        Me.gp17.Controls.Add(Me.DmsTable17)
        Me.gp17.Location = New System.Drawing.Point(192, 416)
        Me.gp17.Name = "gp17"
        Me.gp17.Size = New System.Drawing.Size(180, 120)
        Me.gp17.TabIndex = 12
        Me.gp17.TabStop = False
        Me.gp17.Tag = "17"
        Me.gp17.Text = "GroupBox1"
        '
        'DmsTable17
        '
        Me.DmsTable17.AllowManualSort = False
        Me.DmsTable17.AllowMultiSelect = False
        Me.DmsTable17.Backcolor = System.Drawing.Color.Empty
        Me.DmsTable17.Checked = False
        Me.DmsTable17.Cols = 0
        Me.DmsTable17.ColumnAutoSize = True
        Me.DmsTable17.DmsDataControl = Nothing
        Me.DmsTable17.Location = New System.Drawing.Point(8, 24)
        Me.DmsTable17.Name = "DmsTable17"
        Me.DmsTable17.NoRefresh = False
        Me.DmsTable17.Size = New System.Drawing.Size(160, 80)
        Me.DmsTable17.TabIndex = 1
        Me.DmsTable17.TableStyle = CType(1, DorleVo.DmsTable.Style)
        '
        'gp12
        '
        Me.gp12.Controls.Add(Me.DmsTable12)
        Me.gp12.Location = New System.Drawing.Point(192, 280)
        Me.gp12.Name = "gp12"
        Me.gp12.Size = New System.Drawing.Size(180, 120)
        Me.gp12.TabIndex = 11
        Me.gp12.TabStop = False
        Me.gp12.Tag = "12"
        Me.gp12.Text = "GroupBox1"
        '
        'DmsTable12
        '
        Me.DmsTable12.AllowManualSort = False
        Me.DmsTable12.AllowMultiSelect = False
        Me.DmsTable12.Backcolor = System.Drawing.Color.Empty
        Me.DmsTable12.Checked = False
        Me.DmsTable12.Cols = 0
        Me.DmsTable12.ColumnAutoSize = True
        Me.DmsTable12.DmsDataControl = Nothing
        Me.DmsTable12.Location = New System.Drawing.Point(8, 24)
        Me.DmsTable12.Name = "DmsTable12"
        Me.DmsTable12.NoRefresh = False
        Me.DmsTable12.Size = New System.Drawing.Size(160, 80)
        Me.DmsTable12.TabIndex = 1
        Me.DmsTable12.TableStyle = CType(1, DorleVo.DmsTable.Style)
        '
        'gp7
        '
        Me.gp7.Controls.Add(Me.DmsTable7)
        Me.gp7.Location = New System.Drawing.Point(192, 144)
        Me.gp7.Name = "gp7"
        Me.gp7.Size = New System.Drawing.Size(180, 120)
        Me.gp7.TabIndex = 10
        Me.gp7.TabStop = False
        Me.gp7.Tag = "7"
        Me.gp7.Text = "GroupBox1"
        '
        'DmsTable7
        '
        Me.DmsTable7.AllowManualSort = False
        Me.DmsTable7.AllowMultiSelect = False
        Me.DmsTable7.Backcolor = System.Drawing.Color.Empty
        Me.DmsTable7.Checked = False
        Me.DmsTable7.Cols = 0
        Me.DmsTable7.ColumnAutoSize = True
        Me.DmsTable7.DmsDataControl = Nothing
        Me.DmsTable7.Location = New System.Drawing.Point(8, 24)
        Me.DmsTable7.Name = "DmsTable7"
        Me.DmsTable7.NoRefresh = False
        Me.DmsTable7.Size = New System.Drawing.Size(160, 80)
        Me.DmsTable7.TabIndex = 1
        Me.DmsTable7.TableStyle = CType(1, DorleVo.DmsTable.Style)
        '
        'gp18
        '
        Me.gp18.Controls.Add(Me.DmsTable18)
        Me.gp18.Location = New System.Drawing.Point(384, 416)
        Me.gp18.Name = "gp18"
        Me.gp18.Size = New System.Drawing.Size(180, 120)
        Me.gp18.TabIndex = 15
        Me.gp18.TabStop = False
        Me.gp18.Tag = "18"
        Me.gp18.Text = "GroupBox1"
        '
        'DmsTable18
        '
        Me.DmsTable18.AllowManualSort = False
        Me.DmsTable18.AllowMultiSelect = False
        Me.DmsTable18.Backcolor = System.Drawing.Color.Empty
        Me.DmsTable18.Checked = False
        Me.DmsTable18.Cols = 0
        Me.DmsTable18.ColumnAutoSize = True
        Me.DmsTable18.DmsDataControl = Nothing
        Me.DmsTable18.Location = New System.Drawing.Point(8, 24)
        Me.DmsTable18.Name = "DmsTable18"
        Me.DmsTable18.NoRefresh = False
        Me.DmsTable18.Size = New System.Drawing.Size(160, 80)
        Me.DmsTable18.TabIndex = 1
        Me.DmsTable18.TableStyle = CType(1, DorleVo.DmsTable.Style)
        '
        'gp13
        '
        Me.gp13.Controls.Add(Me.DmsTable13)
        Me.gp13.Location = New System.Drawing.Point(384, 280)
        Me.gp13.Name = "gp13"
        Me.gp13.Size = New System.Drawing.Size(180, 120)
        Me.gp13.TabIndex = 14
        Me.gp13.TabStop = False
        Me.gp13.Tag = "13"
        Me.gp13.Text = "GroupBox1"
        '
        'DmsTable13
        '
        Me.DmsTable13.AllowManualSort = False
        Me.DmsTable13.AllowMultiSelect = False
        Me.DmsTable13.Backcolor = System.Drawing.Color.Empty
        Me.DmsTable13.Checked = False
        Me.DmsTable13.Cols = 0
        Me.DmsTable13.ColumnAutoSize = True
        Me.DmsTable13.DmsDataControl = Nothing
        Me.DmsTable13.Location = New System.Drawing.Point(8, 24)
        Me.DmsTable13.Name = "DmsTable13"
        Me.DmsTable13.NoRefresh = False
        Me.DmsTable13.Size = New System.Drawing.Size(160, 80)
        Me.DmsTable13.TabIndex = 1
        Me.DmsTable13.TableStyle = CType(1, DorleVo.DmsTable.Style)
        '
        'gp8
        '
        Me.gp8.Controls.Add(Me.DmsTable8)
        Me.gp8.Location = New System.Drawing.Point(384, 144)
        Me.gp8.Name = "gp8"
        Me.gp8.Size = New System.Drawing.Size(180, 120)
        Me.gp8.TabIndex = 13
        Me.gp8.TabStop = False
        Me.gp8.Tag = "8"
        Me.gp8.Text = "GroupBox1"
        '
        'DmsTable8
        '
        Me.DmsTable8.AllowManualSort = False
        Me.DmsTable8.AllowMultiSelect = False
        Me.DmsTable8.Backcolor = System.Drawing.Color.Empty
        Me.DmsTable8.Checked = False
        Me.DmsTable8.Cols = 0
        Me.DmsTable8.ColumnAutoSize = True
        Me.DmsTable8.DmsDataControl = Nothing
        Me.DmsTable8.Location = New System.Drawing.Point(8, 24)
        Me.DmsTable8.Name = "DmsTable8"
        Me.DmsTable8.NoRefresh = False
        Me.DmsTable8.Size = New System.Drawing.Size(160, 80)
        Me.DmsTable8.TabIndex = 1
        Me.DmsTable8.TableStyle = CType(1, DorleVo.DmsTable.Style)
        '
        'gp19
        '
        Me.gp19.Controls.Add(Me.DmsTable19)
        Me.gp19.Location = New System.Drawing.Point(576, 416)
        Me.gp19.Name = "gp19"
        Me.gp19.Size = New System.Drawing.Size(180, 120)
        Me.gp19.TabIndex = 18
        Me.gp19.TabStop = False
        Me.gp19.Tag = "19"
        Me.gp19.Text = "GroupBox1"
        '
        'DmsTable19
        '
        Me.DmsTable19.AllowManualSort = False
        Me.DmsTable19.AllowMultiSelect = False
        Me.DmsTable19.Backcolor = System.Drawing.Color.Empty
        Me.DmsTable19.Checked = False
        Me.DmsTable19.Cols = 0
        Me.DmsTable19.ColumnAutoSize = True
        Me.DmsTable19.DmsDataControl = Nothing
        Me.DmsTable19.Location = New System.Drawing.Point(8, 24)
        Me.DmsTable19.Name = "DmsTable19"
        Me.DmsTable19.NoRefresh = False
        Me.DmsTable19.Size = New System.Drawing.Size(160, 80)
        Me.DmsTable19.TabIndex = 1
        Me.DmsTable19.TableStyle = CType(1, DorleVo.DmsTable.Style)
        '
        'gp14
        '
        Me.gp14.Controls.Add(Me.DmsTable14)
        Me.gp14.Location = New System.Drawing.Point(576, 280)
        Me.gp14.Name = "gp14"
        Me.gp14.Size = New System.Drawing.Size(180, 120)
        Me.gp14.TabIndex = 17
        Me.gp14.TabStop = False
        Me.gp14.Tag = "14"
        Me.gp14.Text = "GroupBox1"
        '
        'DmsTable14
        '
        Me.DmsTable14.AllowManualSort = False
        Me.DmsTable14.AllowMultiSelect = False
        Me.DmsTable14.Backcolor = System.Drawing.Color.Empty
        Me.DmsTable14.Checked = False
        Me.DmsTable14.Cols = 0
        Me.DmsTable14.ColumnAutoSize = True
        Me.DmsTable14.DmsDataControl = Nothing
        Me.DmsTable14.Location = New System.Drawing.Point(8, 24)
        Me.DmsTable14.Name = "DmsTable14"
        Me.DmsTable14.NoRefresh = False
        Me.DmsTable14.Size = New System.Drawing.Size(160, 80)
        Me.DmsTable14.TabIndex = 1
        Me.DmsTable14.TableStyle = CType(1, DorleVo.DmsTable.Style)
        '
        'gp9
        '
        Me.gp9.Controls.Add(Me.DmsTable9)
        Me.gp9.Location = New System.Drawing.Point(576, 144)
        Me.gp9.Name = "gp9"
        Me.gp9.Size = New System.Drawing.Size(180, 120)
        Me.gp9.TabIndex = 16
        Me.gp9.TabStop = False
        Me.gp9.Tag = "9"
        Me.gp9.Text = "GroupBox1"
        '
        'DmsTable9
        '
        Me.DmsTable9.AllowManualSort = False
        Me.DmsTable9.AllowMultiSelect = False
        Me.DmsTable9.Backcolor = System.Drawing.Color.Empty
        Me.DmsTable9.Checked = False
        Me.DmsTable9.Cols = 0
        Me.DmsTable9.ColumnAutoSize = True
        Me.DmsTable9.DmsDataControl = Nothing
        Me.DmsTable9.Location = New System.Drawing.Point(8, 24)
        Me.DmsTable9.Name = "DmsTable9"
        Me.DmsTable9.NoRefresh = False
        Me.DmsTable9.Size = New System.Drawing.Size(160, 80)
        Me.DmsTable9.TabIndex = 1
        Me.DmsTable9.TableStyle = CType(1, DorleVo.DmsTable.Style)
        '
        'gp20
        '
        Me.gp20.Controls.Add(Me.DmsTable20)
        Me.gp20.Location = New System.Drawing.Point(768, 416)
        Me.gp20.Name = "gp20"
        Me.gp20.Size = New System.Drawing.Size(180, 120)
        Me.gp20.TabIndex = 21
        Me.gp20.TabStop = False
        Me.gp20.Tag = "20"
        Me.gp20.Text = "GroupBox1"
        '
        'DmsTable20
        '
        Me.DmsTable20.AllowManualSort = False
        Me.DmsTable20.AllowMultiSelect = False
        Me.DmsTable20.Backcolor = System.Drawing.Color.Empty
        Me.DmsTable20.Checked = False
        Me.DmsTable20.Cols = 0
        Me.DmsTable20.ColumnAutoSize = True
        Me.DmsTable20.DmsDataControl = Nothing
        Me.DmsTable20.Location = New System.Drawing.Point(8, 24)
        Me.DmsTable20.Name = "DmsTable20"
        Me.DmsTable20.NoRefresh = False
        Me.DmsTable20.Size = New System.Drawing.Size(160, 80)
        Me.DmsTable20.TabIndex = 1
        Me.DmsTable20.TableStyle = CType(1, DorleVo.DmsTable.Style)
        '
        'gp15
        '
        Me.gp15.Controls.Add(Me.DmsTable15)
        Me.gp15.Location = New System.Drawing.Point(768, 280)
        Me.gp15.Name = "gp15"
        Me.gp15.Size = New System.Drawing.Size(180, 120)
        Me.gp15.TabIndex = 20
        Me.gp15.TabStop = False
        Me.gp15.Tag = "15"
        Me.gp15.Text = "GroupBox1"
        '
        'DmsTable15
        '
        Me.DmsTable15.AllowManualSort = False
        Me.DmsTable15.AllowMultiSelect = False
        Me.DmsTable15.Backcolor = System.Drawing.Color.Empty
        Me.DmsTable15.Checked = False
        Me.DmsTable15.Cols = 0
        Me.DmsTable15.ColumnAutoSize = True
        Me.DmsTable15.DmsDataControl = Nothing
        Me.DmsTable15.Location = New System.Drawing.Point(10, 24)
        Me.DmsTable15.Name = "DmsTable15"
        Me.DmsTable15.NoRefresh = False
        Me.DmsTable15.Size = New System.Drawing.Size(160, 80)
        Me.DmsTable15.TabIndex = 1
        Me.DmsTable15.TableStyle = CType(1, DorleVo.DmsTable.Style)
        '
        'gp10
        '
        Me.gp10.Controls.Add(Me.DmsTable10)
        Me.gp10.Location = New System.Drawing.Point(768, 144)
        Me.gp10.Name = "gp10"
        Me.gp10.Size = New System.Drawing.Size(180, 120)
        Me.gp10.TabIndex = 19
        Me.gp10.TabStop = False
        Me.gp10.Tag = "10"
        Me.gp10.Text = "GroupBox1"
        '
        'DmsTable10
        '
        Me.DmsTable10.AllowManualSort = False
        Me.DmsTable10.AllowMultiSelect = False
        Me.DmsTable10.Backcolor = System.Drawing.Color.Empty
        Me.DmsTable10.Checked = False
        Me.DmsTable10.Cols = 0
        Me.DmsTable10.ColumnAutoSize = True
        Me.DmsTable10.DmsDataControl = Nothing
        Me.DmsTable10.Location = New System.Drawing.Point(8, 24)
        Me.DmsTable10.Name = "DmsTable10"
        Me.DmsTable10.NoRefresh = False
        Me.DmsTable10.Size = New System.Drawing.Size(160, 80)
        Me.DmsTable10.TabIndex = 1
        Me.DmsTable10.TableStyle = CType(1, DorleVo.DmsTable.Style)
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(8, 576)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(51, 13)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Hire Group"
        Me.Label1.TextAlign = Nothing
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 1
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsRecordName = "GROUP"
        Me.DmsLookup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Location = New System.Drawing.Point(112, 576)
        Me.DmsLookup1.LookupAmc = "1"
        Me.DmsLookup1.LookupFileName = "PROFILE.TABLES"
        Me.DmsLookup1.LookupItemName = "HSGROUPS"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(240, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 23
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Vmc = 0
        '
        'btnBack
        '
        Me.btnBack.DefaultButton = False
        Me.btnBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnBack.Location = New System.Drawing.Point(784, 576)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 24
        Me.btnBack.Text = "<<<<"
        Me.btnBack.UseVisualStyleBackColor = False
        '
        'btnForward
        '
        Me.btnForward.DefaultButton = False
        Me.btnForward.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnForward.Location = New System.Drawing.Point(880, 576)
        Me.btnForward.Name = "btnForward"
        Me.btnForward.Size = New System.Drawing.Size(75, 23)
        Me.btnForward.TabIndex = 1
        Me.btnForward.Text = ">>>>"
        Me.btnForward.UseVisualStyleBackColor = False
        '
        'btnAllGroups
        '
        Me.btnAllGroups.DefaultButton = False
        Me.btnAllGroups.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAllGroups.Location = New System.Drawing.Point(360, 576)
        Me.btnAllGroups.Name = "btnAllGroups"
        Me.btnAllGroups.Size = New System.Drawing.Size(64, 23)
        Me.btnAllGroups.TabIndex = 100
        Me.btnAllGroups.Text = "All Groups"
        Me.btnAllGroups.UseVisualStyleBackColor = False
        '
        'DmsLookup2
        '
        Me.DmsLookup2.AllowCreate = False
        Me.DmsLookup2.Amc = 2
        Me.DmsLookup2.DefaultValue = Nothing
        Me.DmsLookup2.Description = Nothing
        Me.DmsLookup2.DmsRecordName = "GROUP"
        Me.DmsLookup2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup2.Location = New System.Drawing.Point(112, 608)
        Me.DmsLookup2.LookupAmc = "1"
        Me.DmsLookup2.LookupFileName = "PARAMETERS"
        Me.DmsLookup2.LookupItemName = "BRANCH.LIST"
        Me.DmsLookup2.Name = "DmsLookup2"
        Me.DmsLookup2.Size = New System.Drawing.Size(240, 24)
        Me.DmsLookup2.Svmc = 0
        Me.DmsLookup2.TabIndex = 101
        Me.DmsLookup2.Value = Nothing
        Me.DmsLookup2.Vmc = 0
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(8, 608)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 13)
        Me.Label2.TabIndex = 102
        Me.Label2.Text = "Branch"
        Me.Label2.TextAlign = Nothing
        '
        'frmHireViewDiary
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(960, 661)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DmsLookup2)
        Me.Controls.Add(Me.btnAllGroups)
        Me.Controls.Add(Me.btnForward)
        Me.Controls.Add(Me.btnBack)
        Me.Controls.Add(Me.DmsLookup1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.gp20)
        Me.Controls.Add(Me.gp15)
        Me.Controls.Add(Me.gp10)
        Me.Controls.Add(Me.gp19)
        Me.Controls.Add(Me.gp14)
        Me.Controls.Add(Me.gp9)
        Me.Controls.Add(Me.gp18)
        Me.Controls.Add(Me.gp13)
        Me.Controls.Add(Me.gp8)
        Me.Controls.Add(Me.gp17)
        Me.Controls.Add(Me.gp12)
        Me.Controls.Add(Me.gp7)
        Me.Controls.Add(Me.gp16)
        Me.Controls.Add(Me.gp11)
        Me.Controls.Add(Me.gp6)
        Me.Controls.Add(Me.gp5)
        Me.Controls.Add(Me.gp4)
        Me.Controls.Add(Me.gp3)
        Me.Controls.Add(Me.gp2)
        Me.Controls.Add(Me.gp1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmHireViewDiary"
        Me.Text = "View Diary"
        Me.Controls.SetChildIndex(Me.gp1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.gp2, 0)
        Me.Controls.SetChildIndex(Me.gp3, 0)
        Me.Controls.SetChildIndex(Me.gp4, 0)
        Me.Controls.SetChildIndex(Me.gp5, 0)
        Me.Controls.SetChildIndex(Me.gp6, 0)
        Me.Controls.SetChildIndex(Me.gp11, 0)
        Me.Controls.SetChildIndex(Me.gp16, 0)
        Me.Controls.SetChildIndex(Me.gp7, 0)
        Me.Controls.SetChildIndex(Me.gp12, 0)
        Me.Controls.SetChildIndex(Me.gp17, 0)
        Me.Controls.SetChildIndex(Me.gp8, 0)
        Me.Controls.SetChildIndex(Me.gp13, 0)
        Me.Controls.SetChildIndex(Me.gp18, 0)
        Me.Controls.SetChildIndex(Me.gp9, 0)
        Me.Controls.SetChildIndex(Me.gp14, 0)
        Me.Controls.SetChildIndex(Me.gp19, 0)
        Me.Controls.SetChildIndex(Me.gp10, 0)
        Me.Controls.SetChildIndex(Me.gp15, 0)
        Me.Controls.SetChildIndex(Me.gp20, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup1, 0)
        Me.Controls.SetChildIndex(Me.btnBack, 0)
        Me.Controls.SetChildIndex(Me.btnForward, 0)
        Me.Controls.SetChildIndex(Me.btnAllGroups, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup2, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.gp1.ResumeLayout(False)
        Me.gp2.ResumeLayout(False)
        Me.gp3.ResumeLayout(False)
        Me.gp4.ResumeLayout(False)
        Me.gp5.ResumeLayout(False)
        Me.gp6.ResumeLayout(False)
        Me.gp11.ResumeLayout(False)
        Me.gp16.ResumeLayout(False)
        Me.gp17.ResumeLayout(False)
        Me.gp12.ResumeLayout(False)
        Me.gp7.ResumeLayout(False)
        Me.gp18.ResumeLayout(False)
        Me.gp13.ResumeLayout(False)
        Me.gp8.ResumeLayout(False)
        Me.gp19.ResumeLayout(False)
        Me.gp14.ResumeLayout(False)
        Me.gp9.ResumeLayout(False)
        Me.gp20.ResumeLayout(False)
        Me.gp15.ResumeLayout(False)
        Me.gp10.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gp1 As System.Windows.Forms.GroupBox
    Friend WithEvents gp2 As System.Windows.Forms.GroupBox
    Friend WithEvents gp3 As System.Windows.Forms.GroupBox
    Friend WithEvents gp4 As System.Windows.Forms.GroupBox
    Friend WithEvents gp5 As System.Windows.Forms.GroupBox
    Friend WithEvents gp6 As System.Windows.Forms.GroupBox
    Friend WithEvents gp11 As System.Windows.Forms.GroupBox
    Friend WithEvents gp16 As System.Windows.Forms.GroupBox
    Friend WithEvents gp17 As System.Windows.Forms.GroupBox
    Friend WithEvents gp12 As System.Windows.Forms.GroupBox
    Friend WithEvents gp7 As System.Windows.Forms.GroupBox
    Friend WithEvents gp18 As System.Windows.Forms.GroupBox
    Friend WithEvents gp13 As System.Windows.Forms.GroupBox
    Friend WithEvents gp8 As System.Windows.Forms.GroupBox
    Friend WithEvents gp19 As System.Windows.Forms.GroupBox
    Friend WithEvents gp14 As System.Windows.Forms.GroupBox
    Friend WithEvents gp9 As System.Windows.Forms.GroupBox
    Friend WithEvents gp20 As System.Windows.Forms.GroupBox
    Friend WithEvents gp15 As System.Windows.Forms.GroupBox
    Friend WithEvents gp10 As System.Windows.Forms.GroupBox
    Friend WithEvents DmsTable1 As DorleVo.DmsTable
    Friend WithEvents DmsTable2 As DorleVo.DmsTable
    Friend WithEvents DmsTable3 As DorleVo.DmsTable
    Friend WithEvents DmsTable4 As DorleVo.DmsTable
    Friend WithEvents DmsTable5 As DorleVo.DmsTable
    Friend WithEvents DmsTable6 As DorleVo.DmsTable
    Friend WithEvents DmsTable7 As DorleVo.DmsTable
    Friend WithEvents DmsTable8 As DorleVo.DmsTable
    Friend WithEvents DmsTable9 As DorleVo.DmsTable
    Friend WithEvents DmsTable10 As DorleVo.DmsTable
    Friend WithEvents DmsTable11 As DorleVo.DmsTable
    Friend WithEvents DmsTable12 As DorleVo.DmsTable
    Friend WithEvents DmsTable13 As DorleVo.DmsTable
    Friend WithEvents DmsTable14 As DorleVo.DmsTable
    Friend WithEvents DmsTable15 As DorleVo.DmsTable
    Friend WithEvents DmsTable16 As DorleVo.DmsTable
    Friend WithEvents DmsTable17 As DorleVo.DmsTable
    Friend WithEvents DmsTable18 As DorleVo.DmsTable
    Friend WithEvents DmsTable19 As DorleVo.DmsTable
    Friend WithEvents DmsTable20 As DorleVo.DmsTable
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents btnBack As DorleVo.DmsButton
    Friend WithEvents btnForward As DorleVo.DmsButton
    Friend WithEvents btnAllGroups As DorleVo.DmsButton
    Friend WithEvents DmsLookup2 As DorleVo.DmsLookup
    Friend WithEvents Label2 As DorleVo.DmsLabel
End Class
