<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCrmStats
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents tblKeyStats As DorleVo.DmsTable
    Friend WithEvents tblCrmStats As DorleVo.DmsTable

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCrmStats))
        Me.tblCrmStats = New DorleVo.DmsTable
        Me.tblKeyStats = New DorleVo.DmsTable
        Me.SuspendLayout()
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
        'tblCrmStats
        '
        Me.tblCrmStats.AllowManualSort = False
        Me.tblCrmStats.AllowMultiSelect = False
        Me.tblCrmStats.Backcolor = System.Drawing.Color.Empty
        Me.tblCrmStats.Checked = False
        Me.tblCrmStats.Cols = 0
        Me.tblCrmStats.ColumnAutoSize = True
        Me.tblCrmStats.DmsDataControl = Nothing
        Me.tblCrmStats.Location = New System.Drawing.Point(0, 40)
        Me.tblCrmStats.Name = "tblCrmStats"
        Me.tblCrmStats.NoRefresh = False
        Me.tblCrmStats.Size = New System.Drawing.Size(400, 200)
        Me.tblCrmStats.TabIndex = 1
        Me.tblCrmStats.TableStyle = DorleVo.DmsTable.Style.StyleCell1
        '
        'tblKeyStats
        '
        Me.tblKeyStats.AllowManualSort = False
        Me.tblKeyStats.AllowMultiSelect = False
        Me.tblKeyStats.Backcolor = System.Drawing.Color.Empty
        Me.tblKeyStats.Checked = False
        Me.tblKeyStats.Cols = 0
        Me.tblKeyStats.ColumnAutoSize = True
        Me.tblKeyStats.DmsDataControl = Nothing
        Me.tblKeyStats.Location = New System.Drawing.Point(0, 400)
        Me.tblKeyStats.Name = "tblKeyStats"
        Me.tblKeyStats.NoRefresh = False
        Me.tblKeyStats.Size = New System.Drawing.Size(288, 176)
        Me.tblKeyStats.TabIndex = 2
        Me.tblKeyStats.TableStyle = DorleVo.DmsTable.Style.StyleCell1
        '
        'frmCrmStats
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.tblKeyStats)
        Me.Controls.Add(Me.tblCrmStats)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmCrmStats"
        Me.Text = "SalesMans Statistics"
        Me.Controls.SetChildIndex(Me.tblCrmStats, 0)
        Me.Controls.SetChildIndex(Me.tblKeyStats, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.ResumeLayout(False)

    End Sub

End Class
