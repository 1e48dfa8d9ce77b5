<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmiContactSelect
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents DmsTable1 As DorleVo.DmsTable
    Friend WithEvents btnCreate As DorleVo.DmsButton
    Friend WithEvents btnRefresh As DorleVo.DmsButton
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmiContactSelect))
        DmsTable1 = New DorleVo.DmsTable()
        btnCreate = New DorleVo.DmsButton()
        btnRefresh = New DorleVo.DmsButton()
        SuspendLayout()
        ' 
        ' StatusBar1
        ' 
        StatusBar1.Location = New System.Drawing.Point(24, 342)
        StatusBar1.Size = New System.Drawing.Size(592, 24)
        ' 
        ' imgIcons
        ' 
        imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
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
        ' DmsTable1
        ' 
        DmsTable1.AllowManualSort = False
        DmsTable1.AllowMultiSelect = False
        DmsTable1.Backcolor = Color.Empty
        DmsTable1.Checked = False
        DmsTable1.Cols = 0
        DmsTable1.ColumnAutoSize = True
        DmsTable1.DmsDataControl = Nothing
        DmsTable1.Location = New System.Drawing.Point(16, 16)
        DmsTable1.Name = "DmsTable1"
        DmsTable1.NoRefresh = False
        DmsTable1.Size = New System.Drawing.Size(448, 320)
        DmsTable1.TabIndex = 1
        DmsTable1.TableStyle = DorleVo.DmsTable.Style.Purple
        ' 
        ' btnCreate
        ' 
        btnCreate.DefaultButton = False
        btnCreate.FlatStyle = Windows.Forms.FlatStyle.Flat
        btnCreate.Location = New System.Drawing.Point(488, 24)
        btnCreate.Name = "btnCreate"
        btnCreate.Size = New System.Drawing.Size(75, 23)
        btnCreate.TabIndex = 2
        btnCreate.Text = "Create"
        btnCreate.UseVisualStyleBackColor = False
        ' 
        ' btnRefresh
        ' 
        btnRefresh.DefaultButton = False
        btnRefresh.FlatStyle = Windows.Forms.FlatStyle.Flat
        btnRefresh.Location = New System.Drawing.Point(488, 72)
        btnRefresh.Name = "btnRefresh"
        btnRefresh.Size = New System.Drawing.Size(75, 23)
        btnRefresh.TabIndex = 3
        btnRefresh.Text = "Refresh"
        btnRefresh.UseVisualStyleBackColor = False
        ' 
        ' frmiContactSelect
        ' 
        Appearance.Options.UseFont = True
        AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        ClientSize = New System.Drawing.Size(592, 366)
        Controls.Add(btnRefresh)
        Controls.Add(btnCreate)
        Controls.Add(DmsTable1)
        FormBorderStyle = FormBorderStyle.FixedSingle
        Name = "frmiContactSelect"
        Text = "iContact Select Email"
        Controls.SetChildIndex(DmsTable1, 0)
        Controls.SetChildIndex(btnCreate, 0)
        Controls.SetChildIndex(StatusBar1, 0)
        Controls.SetChildIndex(btnRefresh, 0)
        ResumeLayout(False)
    End Sub

End Class
