<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMimetoProcess
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents tblMethods As DorleVo.DmsTable
    Friend WithEvents tblMain As DorleVo.DmsTable

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMimetoProcess))
		Me.Label1 = New DorleVo.DmsLabel()
        Me.tblMethods = New DorleVo.DmsTable()
        Me.tblMain = New DorleVo.DmsTable()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 706)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(1008, 24)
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
        Me.Label1.Size = New System.Drawing.Size(136, 23)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Select Process Item:"
        Me.Label1.TextAlign = 16
        '
        'tblMethods
        '
        Me.tblMethods.AllowManualSort = False
        Me.tblMethods.AllowMultiSelect = False
        Me.tblMethods.Backcolor = System.Drawing.Color.Empty
        Me.tblMethods.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblMethods.Checked = False
        Me.tblMethods.Cols = 1
        Me.tblMethods.ColumnAutoSize = True
        Me.tblMethods.DmsDataControl = Nothing
        Me.tblMethods.Location = New System.Drawing.Point(16, 48)
        Me.tblMethods.Name = "tblMethods"
        Me.tblMethods.NoRefresh = False
        Me.tblMethods.Size = New System.Drawing.Size(200, 96)
        Me.tblMethods.TabIndex = 2
        Me.tblMethods.TableStyle = DorleVo.DmsTable.Style.Trial
        '
        'tblMain
        '
        Me.tblMain.AllowManualSort = False
        Me.tblMain.AllowMultiSelect = False
        Me.tblMain.Backcolor = System.Drawing.Color.Empty
        Me.tblMain.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblMain.Checked = False
        Me.tblMain.Cols = 8
        Me.tblMain.ColumnAutoSize = True
        Me.tblMain.DmsDataControl = Nothing
        Me.tblMain.Location = New System.Drawing.Point(16, 152)
        Me.tblMain.Name = "tblMain"
        Me.tblMain.NoRefresh = False
        Me.tblMain.Size = New System.Drawing.Size(976, 536)
        Me.tblMain.TabIndex = 3
        Me.tblMain.TableStyle = DorleVo.DmsTable.Style.Trial
        '
        'frmMimetoProcess
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1008, 730)
        Me.Controls.Add(Me.tblMain)
        Me.Controls.Add(Me.tblMethods)
        Me.Controls.Add(Me.Label1)
        Me.Name = "frmMimetoProcess"
        Me.Text = "Marketing - Aftersales Contact Management"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.tblMethods, 0)
        Me.Controls.SetChildIndex(Me.tblMain, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.ResumeLayout(False)

    End Sub

End Class
