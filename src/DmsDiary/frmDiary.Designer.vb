Partial Friend Class frmDiary
    Inherits TalvoTia.frmDmsBase

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Button1 = New DorleVo.DmsButton()
        Me.txtHeading1 = New DorleVo.DmsLabel()
        Me.txtHeading2 = New DorleVo.DmsLabel()
        Me.txtHeading3 = New DorleVo.DmsLabel()
        Me.txtHeading4 = New DorleVo.DmsLabel()
        Me.txtHeading5 = New DorleVo.DmsLabel()
        Me.txtHeading6 = New DorleVo.DmsLabel()
        Me.txtHeading7 = New DorleVo.DmsLabel()
        Me.txtLastWeek = New DorleVo.DmsButton()
        Me.txtNextWeek = New DorleVo.DmsButton()
        Me.btnToday = New DorleVo.DmsButton()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.grddiary1 = New DmsDiary.DiaryDay()
        Me.grddiary2 = New DmsDiary.DiaryDay()
        Me.grdDiary4 = New DmsDiary.DiaryDay()
        Me.grddiary3 = New DmsDiary.DiaryDay()
        Me.grdDiary5 = New DmsDiary.DiaryDay()
        Me.grddiary6 = New DmsDiary.DiaryDay()
        Me.grddiary7 = New DmsDiary.DiaryDay()
        Me.SuspendLayout()
        '
        'imgIcons
        '
        Me.imgIcons.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imgIcons.ImageSize = New System.Drawing.Size(32, 32)
        Me.imgIcons.ImageStream = Nothing
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Appearance.Options.UseFont = True
        Me.Button1.DefaultButton = False
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(24, 528)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "&New Diary Entry"
        Me.ToolTip1.SetToolTip(Me.Button1, "Create New Diary Entry")
        Me.Button1.UseVisualStyleBackColor = False
        '
        'txtHeading1
        '
        Me.txtHeading1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtHeading1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeading1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHeading1.Appearance.Options.UseBackColor = True
        Me.txtHeading1.Appearance.Options.UseFont = True
        Me.txtHeading1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtHeading1.ImageAlign = Nothing
        Me.txtHeading1.Location = New System.Drawing.Point(0, 0)
        Me.txtHeading1.Name = "txtHeading1"
        Me.txtHeading1.Size = New System.Drawing.Size(0, 15)
        Me.txtHeading1.TabIndex = 4
        Me.txtHeading1.TextAlign = "MiddleRight"
        '
        'txtHeading2
        '
        Me.txtHeading2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtHeading2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeading2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHeading2.Appearance.Options.UseBackColor = True
        Me.txtHeading2.Appearance.Options.UseFont = True
        Me.txtHeading2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtHeading2.ImageAlign = Nothing
        Me.txtHeading2.Location = New System.Drawing.Point(400, 0)
        Me.txtHeading2.Name = "txtHeading2"
        Me.txtHeading2.Size = New System.Drawing.Size(0, 15)
        Me.txtHeading2.TabIndex = 6
        Me.txtHeading2.TextAlign = "MiddleRight"
        '
        'txtHeading3
        '
        Me.txtHeading3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtHeading3.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeading3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHeading3.Appearance.Options.UseBackColor = True
        Me.txtHeading3.Appearance.Options.UseFont = True
        Me.txtHeading3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtHeading3.ImageAlign = Nothing
        Me.txtHeading3.Location = New System.Drawing.Point(0, 144)
        Me.txtHeading3.Name = "txtHeading3"
        Me.txtHeading3.Size = New System.Drawing.Size(0, 15)
        Me.txtHeading3.TabIndex = 8
        Me.txtHeading3.TextAlign = "MiddleRight"
        '
        'txtHeading4
        '
        Me.txtHeading4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtHeading4.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeading4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHeading4.Appearance.Options.UseBackColor = True
        Me.txtHeading4.Appearance.Options.UseFont = True
        Me.txtHeading4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtHeading4.ImageAlign = Nothing
        Me.txtHeading4.Location = New System.Drawing.Point(400, 144)
        Me.txtHeading4.Name = "txtHeading4"
        Me.txtHeading4.Size = New System.Drawing.Size(0, 15)
        Me.txtHeading4.TabIndex = 10
        Me.txtHeading4.TextAlign = "MiddleRight"
        '
        'txtHeading5
        '
        Me.txtHeading5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtHeading5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeading5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHeading5.Appearance.Options.UseBackColor = True
        Me.txtHeading5.Appearance.Options.UseFont = True
        Me.txtHeading5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtHeading5.ImageAlign = Nothing
        Me.txtHeading5.Location = New System.Drawing.Point(0, 288)
        Me.txtHeading5.Name = "txtHeading5"
        Me.txtHeading5.Size = New System.Drawing.Size(0, 15)
        Me.txtHeading5.TabIndex = 12
        Me.txtHeading5.TextAlign = "MiddleRight"
        '
        'txtHeading6
        '
        Me.txtHeading6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtHeading6.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeading6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHeading6.Appearance.Options.UseBackColor = True
        Me.txtHeading6.Appearance.Options.UseFont = True
        Me.txtHeading6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtHeading6.ImageAlign = Nothing
        Me.txtHeading6.Location = New System.Drawing.Point(400, 288)
        Me.txtHeading6.Name = "txtHeading6"
        Me.txtHeading6.Size = New System.Drawing.Size(0, 15)
        Me.txtHeading6.TabIndex = 14
        Me.txtHeading6.TextAlign = "MiddleRight"
        '
        'txtHeading7
        '
        Me.txtHeading7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.txtHeading7.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.txtHeading7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHeading7.Appearance.Options.UseBackColor = True
        Me.txtHeading7.Appearance.Options.UseFont = True
        Me.txtHeading7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtHeading7.ImageAlign = Nothing
        Me.txtHeading7.Location = New System.Drawing.Point(400, 360)
        Me.txtHeading7.Name = "txtHeading7"
        Me.txtHeading7.Size = New System.Drawing.Size(0, 15)
        Me.txtHeading7.TabIndex = 16
        Me.txtHeading7.TextAlign = "MiddleRight"
        '
        'txtLastWeek
        '
        Me.txtLastWeek.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtLastWeek.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLastWeek.Appearance.Options.UseFont = True
        Me.txtLastWeek.DefaultButton = False
        Me.txtLastWeek.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtLastWeek.Location = New System.Drawing.Point(288, 528)
        Me.txtLastWeek.Name = "txtLastWeek"
        Me.txtLastWeek.Size = New System.Drawing.Size(64, 24)
        Me.txtLastWeek.TabIndex = 17
        Me.txtLastWeek.Text = "<<<"
        Me.ToolTip1.SetToolTip(Me.txtLastWeek, "Back One Week")
        Me.txtLastWeek.UseVisualStyleBackColor = False
        '
        'txtNextWeek
        '
        Me.txtNextWeek.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNextWeek.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNextWeek.Appearance.Options.UseFont = True
        Me.txtNextWeek.DefaultButton = False
        Me.txtNextWeek.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.txtNextWeek.Location = New System.Drawing.Point(432, 528)
        Me.txtNextWeek.Name = "txtNextWeek"
        Me.txtNextWeek.Size = New System.Drawing.Size(64, 24)
        Me.txtNextWeek.TabIndex = 18
        Me.txtNextWeek.Text = ">>>"
        Me.ToolTip1.SetToolTip(Me.txtNextWeek, "Forward One Week")
        Me.txtNextWeek.UseVisualStyleBackColor = False
        '
        'btnToday
        '
        Me.btnToday.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnToday.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnToday.Appearance.Options.UseFont = True
        Me.btnToday.DefaultButton = False
        Me.btnToday.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnToday.Location = New System.Drawing.Point(360, 528)
        Me.btnToday.Name = "btnToday"
        Me.btnToday.Size = New System.Drawing.Size(64, 24)
        Me.btnToday.TabIndex = 19
        Me.btnToday.Text = "&Today"
        Me.ToolTip1.SetToolTip(Me.btnToday, "Display Today")
        Me.btnToday.UseVisualStyleBackColor = False
        '
        'grddiary1
        '
        Me.grddiary1.AllowManualSort = False
        Me.grddiary1.AllowMultiSelect = False
        Me.grddiary1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.grddiary1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grddiary1.Appearance.Options.UseFont = True
        Me.grddiary1.Backcolor = System.Drawing.Color.Empty
        Me.grddiary1.Checked = False
        Me.grddiary1.Cols = 0
        Me.grddiary1.ColumnAutoSize = True
        Me.grddiary1.DiaryDate = ""
        Me.grddiary1.DmsDataControl = Nothing
        Me.grddiary1.Location = New System.Drawing.Point(0, 24)
        Me.grddiary1.Name = "grddiary1"
        Me.grddiary1.NoRefresh = False
        Me.grddiary1.Salesman = "1"
        Me.grddiary1.Size = New System.Drawing.Size(400, 120)
        Me.grddiary1.TabIndex = 22
        Me.grddiary1.TableStyle = DorleVo.DmsTable.Style.General
        '
        'grddiary2
        '
        Me.grddiary2.AllowManualSort = False
        Me.grddiary2.AllowMultiSelect = False
        Me.grddiary2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.grddiary2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grddiary2.Appearance.Options.UseFont = True
        Me.grddiary2.Backcolor = System.Drawing.Color.Empty
        Me.grddiary2.Checked = False
        Me.grddiary2.Cols = 0
        Me.grddiary2.ColumnAutoSize = True
        Me.grddiary2.DiaryDate = ""
        Me.grddiary2.DmsDataControl = Nothing
        Me.grddiary2.Location = New System.Drawing.Point(400, 24)
        Me.grddiary2.Name = "grddiary2"
        Me.grddiary2.NoRefresh = False
        Me.grddiary2.Salesman = "2"
        Me.grddiary2.Size = New System.Drawing.Size(390, 120)
        Me.grddiary2.TabIndex = 23
        Me.grddiary2.TableStyle = DorleVo.DmsTable.Style.General
        '
        'grdDiary4
        '
        Me.grdDiary4.AllowManualSort = False
        Me.grdDiary4.AllowMultiSelect = False
        Me.grdDiary4.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.grdDiary4.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdDiary4.Appearance.Options.UseFont = True
        Me.grdDiary4.Backcolor = System.Drawing.Color.Empty
        Me.grdDiary4.Checked = False
        Me.grdDiary4.Cols = 0
        Me.grdDiary4.ColumnAutoSize = True
        Me.grdDiary4.DiaryDate = ""
        Me.grdDiary4.DmsDataControl = Nothing
        Me.grdDiary4.Location = New System.Drawing.Point(400, 168)
        Me.grdDiary4.Name = "grdDiary4"
        Me.grdDiary4.NoRefresh = False
        Me.grdDiary4.Salesman = "2"
        Me.grdDiary4.Size = New System.Drawing.Size(390, 120)
        Me.grdDiary4.TabIndex = 25
        Me.grdDiary4.TableStyle = DorleVo.DmsTable.Style.General
        '
        'grddiary3
        '
        Me.grddiary3.AllowManualSort = False
        Me.grddiary3.AllowMultiSelect = False
        Me.grddiary3.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.grddiary3.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grddiary3.Appearance.Options.UseFont = True
        Me.grddiary3.Backcolor = System.Drawing.Color.Empty
        Me.grddiary3.Checked = False
        Me.grddiary3.Cols = 0
        Me.grddiary3.ColumnAutoSize = True
        Me.grddiary3.DiaryDate = ""
        Me.grddiary3.DmsDataControl = Nothing
        Me.grddiary3.Location = New System.Drawing.Point(0, 168)
        Me.grddiary3.Name = "grddiary3"
        Me.grddiary3.NoRefresh = False
        Me.grddiary3.Salesman = "2"
        Me.grddiary3.Size = New System.Drawing.Size(400, 120)
        Me.grddiary3.TabIndex = 24
        Me.grddiary3.TableStyle = DorleVo.DmsTable.Style.General
        '
        'grdDiary5
        '
        Me.grdDiary5.AllowManualSort = False
        Me.grdDiary5.AllowMultiSelect = False
        Me.grdDiary5.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.grdDiary5.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grdDiary5.Appearance.Options.UseFont = True
        Me.grdDiary5.Backcolor = System.Drawing.Color.Empty
        Me.grdDiary5.Checked = False
        Me.grdDiary5.Cols = 0
        Me.grdDiary5.ColumnAutoSize = True
        Me.grdDiary5.DiaryDate = ""
        Me.grdDiary5.DmsDataControl = Nothing
        Me.grdDiary5.Location = New System.Drawing.Point(0, 312)
        Me.grdDiary5.Name = "grdDiary5"
        Me.grdDiary5.NoRefresh = False
        Me.grdDiary5.Salesman = "2"
        Me.grdDiary5.Size = New System.Drawing.Size(400, 120)
        Me.grdDiary5.TabIndex = 26
        Me.grdDiary5.TableStyle = DorleVo.DmsTable.Style.General
        '
        'grddiary6
        '
        Me.grddiary6.AllowManualSort = False
        Me.grddiary6.AllowMultiSelect = False
        Me.grddiary6.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.grddiary6.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grddiary6.Appearance.Options.UseFont = True
        Me.grddiary6.Backcolor = System.Drawing.Color.Empty
        Me.grddiary6.Checked = False
        Me.grddiary6.Cols = 0
        Me.grddiary6.ColumnAutoSize = True
        Me.grddiary6.DiaryDate = ""
        Me.grddiary6.DmsDataControl = Nothing
        Me.grddiary6.Location = New System.Drawing.Point(400, 312)
        Me.grddiary6.Name = "grddiary6"
        Me.grddiary6.NoRefresh = False
        Me.grddiary6.Salesman = "2"
        Me.grddiary6.Size = New System.Drawing.Size(390, 50)
        Me.grddiary6.TabIndex = 27
        Me.grddiary6.TableStyle = DorleVo.DmsTable.Style.General
        '
        'grddiary7
        '
        Me.grddiary7.AllowManualSort = False
        Me.grddiary7.AllowMultiSelect = False
        Me.grddiary7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.grddiary7.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grddiary7.Appearance.Options.UseFont = True
        Me.grddiary7.Backcolor = System.Drawing.Color.Empty
        Me.grddiary7.Checked = False
        Me.grddiary7.Cols = 0
        Me.grddiary7.ColumnAutoSize = True
        Me.grddiary7.DiaryDate = ""
        Me.grddiary7.DmsDataControl = Nothing
        Me.grddiary7.Location = New System.Drawing.Point(400, 384)
        Me.grddiary7.Name = "grddiary7"
        Me.grddiary7.NoRefresh = False
        Me.grddiary7.Salesman = "2"
        Me.grddiary7.Size = New System.Drawing.Size(390, 48)
        Me.grddiary7.TabIndex = 28
        Me.grddiary7.TableStyle = DorleVo.DmsTable.Style.General
        '
        'frmDiary
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(792, 573)
        Me.Controls.Add(Me.grddiary7)
        Me.Controls.Add(Me.grddiary6)
        Me.Controls.Add(Me.grdDiary5)
        Me.Controls.Add(Me.grdDiary4)
        Me.Controls.Add(Me.grddiary3)
        Me.Controls.Add(Me.grddiary2)
        Me.Controls.Add(Me.grddiary1)
        Me.Controls.Add(Me.btnToday)
        Me.Controls.Add(Me.txtNextWeek)
        Me.Controls.Add(Me.txtLastWeek)
        Me.Controls.Add(Me.txtHeading7)
        Me.Controls.Add(Me.txtHeading6)
        Me.Controls.Add(Me.txtHeading5)
        Me.Controls.Add(Me.txtHeading4)
        Me.Controls.Add(Me.txtHeading3)
        Me.Controls.Add(Me.txtHeading2)
        Me.Controls.Add(Me.txtHeading1)
        Me.Controls.Add(Me.Button1)
        Me.Name = "frmDiary"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
        Me.Text = "Weekly Diary"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Controls.SetChildIndex(Me.Button1, 0)
        Me.Controls.SetChildIndex(Me.txtHeading1, 0)
        Me.Controls.SetChildIndex(Me.txtHeading2, 0)
        Me.Controls.SetChildIndex(Me.txtHeading3, 0)
        Me.Controls.SetChildIndex(Me.txtHeading4, 0)
        Me.Controls.SetChildIndex(Me.txtHeading5, 0)
        Me.Controls.SetChildIndex(Me.txtHeading6, 0)
        Me.Controls.SetChildIndex(Me.txtHeading7, 0)
        Me.Controls.SetChildIndex(Me.txtLastWeek, 0)
        Me.Controls.SetChildIndex(Me.txtNextWeek, 0)
        Me.Controls.SetChildIndex(Me.btnToday, 0)
        Me.Controls.SetChildIndex(Me.grddiary1, 0)
        Me.Controls.SetChildIndex(Me.grddiary2, 0)
        Me.Controls.SetChildIndex(Me.grddiary3, 0)
        Me.Controls.SetChildIndex(Me.grdDiary4, 0)
        Me.Controls.SetChildIndex(Me.grdDiary5, 0)
        Me.Controls.SetChildIndex(Me.grddiary6, 0)
        Me.Controls.SetChildIndex(Me.grddiary7, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

    Friend WithEvents Button1 As DorleVo.DmsButton
    Friend WithEvents txtHeading1 As DorleVo.DmsLabel
    Friend WithEvents txtHeading2 As DorleVo.DmsLabel
    Friend WithEvents txtHeading3 As DorleVo.DmsLabel
    Friend WithEvents txtHeading4 As DorleVo.DmsLabel
    Friend WithEvents txtHeading5 As DorleVo.DmsLabel
    Friend WithEvents txtHeading6 As DorleVo.DmsLabel
    Friend WithEvents txtHeading7 As DorleVo.DmsLabel
    Friend WithEvents txtLastWeek As DorleVo.DmsButton
    Friend WithEvents txtNextWeek As DorleVo.DmsButton
    Friend WithEvents btnToday As DorleVo.DmsButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents grddiary1 As DmsDiary.DiaryDay
    Friend WithEvents grddiary2 As DmsDiary.DiaryDay
    Friend WithEvents grdDiary4 As DmsDiary.DiaryDay
    Friend WithEvents grddiary3 As DmsDiary.DiaryDay
    Friend WithEvents grdDiary5 As DmsDiary.DiaryDay
    Friend WithEvents grddiary6 As DmsDiary.DiaryDay
    Friend WithEvents grddiary7 As DmsDiary.DiaryDay
End Class
