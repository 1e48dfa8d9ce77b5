Partial Class frmMimetoBlacklists
    Inherits TalvoTia.frmDmsBase

#Region "Windows Form Designer generated code"
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents DmsTable1 As DorleVo.DmsTable
    Friend WithEvents dmsBtnAdd As DorleVo.DmsButton
    Friend WithEvents DmsBtnRemove As DorleVo.DmsButton
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsButton1 As DorleVo.DmsButton

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMimetoBlacklists))
        Me.DmsTable1 = New DorleVo.DmsTable()
        Me.dmsBtnAdd = New DorleVo.DmsButton()
        Me.DmsBtnRemove = New DorleVo.DmsButton()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 456)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Size = New System.Drawing.Size(1018, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'DmsTable1
        '
        Me.DmsTable1.AllowManualSort = False
        Me.DmsTable1.AllowMultiSelect = False
        Me.DmsTable1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DmsTable1.Backcolor = System.Drawing.Color.Empty
        Me.DmsTable1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DmsTable1.Checked = False
        Me.DmsTable1.Cols = 7
        Me.DmsTable1.ColumnAutoSize = True
        Me.DmsTable1.DmsDataControl = Nothing
        Me.DmsTable1.Location = New System.Drawing.Point(16, 48)
        Me.DmsTable1.Name = "DmsTable1"
        Me.DmsTable1.NoRefresh = False
        Me.DmsTable1.Size = New System.Drawing.Size(984, 352)
        Me.DmsTable1.TabIndex = 1
        Me.DmsTable1.TableStyle = DorleVo.DmsTable.Style.Selection
        '
        'dmsBtnAdd
        '
        Me.dmsBtnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dmsBtnAdd.BackColor = System.Drawing.Color.MediumBlue
        Me.dmsBtnAdd.DefaultButton = False
        Me.dmsBtnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.dmsBtnAdd.ForeColor = System.Drawing.Color.White
        Me.dmsBtnAdd.Location = New System.Drawing.Point(840, 416)
        Me.dmsBtnAdd.Name = "dmsBtnAdd"
        Me.dmsBtnAdd.TabIndex = 2
        Me.dmsBtnAdd.Text = "Add"
        '
        'DmsBtnRemove
        '
        Me.DmsBtnRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsBtnRemove.BackColor = System.Drawing.Color.MediumBlue
        Me.DmsBtnRemove.DefaultButton = False
        Me.DmsBtnRemove.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsBtnRemove.ForeColor = System.Drawing.Color.White
        Me.DmsBtnRemove.Location = New System.Drawing.Point(928, 416)
        Me.DmsBtnRemove.Name = "DmsBtnRemove"
        Me.DmsBtnRemove.TabIndex = 3
        Me.DmsBtnRemove.Text = "Remove"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = New System.Drawing.Color()
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(976, 40)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Use this list to manage the contacts that should be ignored when retrieving Aftersa" &
            "les Contact Management items.  The automatic follow-up selection process will ign" &
            "ore the  contacts below.  The Override Master setting will ensure that even if t" &
            "he customer record is amended, that particular method of contact will not be sel" &
            "ected."
        '
        'DmsButton1
        '
        Me.DmsButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton1.BackColor = System.Drawing.Color.MediumBlue
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.ForeColor = System.Drawing.Color.White
        Me.DmsButton1.Location = New System.Drawing.Point(752, 416)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.TabIndex = 5
        Me.DmsButton1.Text = "Close"
        '
        'frmMimetoBlacklists
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1018, 480)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DmsBtnRemove)
        Me.Controls.Add(Me.dmsBtnAdd)
        Me.Controls.Add(Me.DmsTable1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmMimetoBlacklists"
        Me.Text = "Manage Email/Mobile Blacklist"
        Me.Controls.SetChildIndex(Me.DmsTable1, 0)
        Me.Controls.SetChildIndex(Me.dmsBtnAdd, 0)
        Me.Controls.SetChildIndex(Me.DmsBtnRemove, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
