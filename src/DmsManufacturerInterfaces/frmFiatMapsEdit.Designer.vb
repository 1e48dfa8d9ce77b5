<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFiatMapsEdit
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
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents pnlOuter As System.Windows.Forms.Panel
    Friend WithEvents pnlInner As System.Windows.Forms.Panel
    Friend WithEvents lbltype As DorleVo.DmsLabel
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    Friend WithEvents tblMapTo As DorleVo.DmsTable
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFiatMapsEdit))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.pnlOuter = New System.Windows.Forms.Panel()
        Me.pnlInner = New System.Windows.Forms.Panel()
        Me.lbltype = New DorleVo.DmsLabel()
        Me.tblMapTo = New DorleVo.DmsTable()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.DmsButton2 = New DorleVo.DmsButton()
        Me.pnlOuter.SuspendLayout()
        Me.pnlInner.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 298)
        Me.StatusBar1.Size = New System.Drawing.Size(344, 8)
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
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(24, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(76, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Navigator Value"
        Me.Label1.TextAlign = Nothing
        '
        'Label2
        '
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(24, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "FGA Value"
        Me.Label2.TextAlign = Nothing
        '
        'pnlOuter
        '
        Me.pnlOuter.BackColor = System.Drawing.Color.RoyalBlue
        Me.pnlOuter.Controls.Add(Me.pnlInner)
        Me.pnlOuter.Location = New System.Drawing.Point(24, 40)
        Me.pnlOuter.Name = "pnlOuter"
        Me.pnlOuter.Size = New System.Drawing.Size(180, 30)
        Me.pnlOuter.TabIndex = 3
        '
        'pnlInner
        '
        Me.pnlInner.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pnlInner.BackColor = System.Drawing.Color.White
        Me.pnlInner.Controls.Add(Me.lbltype)
        Me.pnlInner.Location = New System.Drawing.Point(2, 2)
        Me.pnlInner.Name = "pnlInner"
        Me.pnlInner.Size = New System.Drawing.Size(176, 26)
        Me.pnlInner.TabIndex = 0
        '
        'lbltype
        '
        Me.lbltype.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lbltype.Appearance.BackColor = System.Drawing.Color.White
        Me.lbltype.Appearance.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltype.Appearance.Options.UseBackColor = True
        Me.lbltype.Appearance.Options.UseFont = True
        Me.lbltype.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbltype.ImageAlign = Nothing
        Me.lbltype.Location = New System.Drawing.Point(4, 2)
        Me.lbltype.Name = "lbltype"
        Me.lbltype.Size = New System.Drawing.Size(44, 15)
        Me.lbltype.TabIndex = 0
        Me.lbltype.Text = "internet"
        Me.lbltype.TextAlign = "MiddleLeft"
        '
        'tblMapTo
        '
        Me.tblMapTo.AllowManualSort = False
        Me.tblMapTo.AllowMultiSelect = False
        Me.tblMapTo.Backcolor = System.Drawing.Color.Empty
        Me.tblMapTo.Checked = False
        Me.tblMapTo.Cols = 2
        Me.tblMapTo.ColumnAutoSize = True
        Me.tblMapTo.DmsDataControl = Nothing
        Me.tblMapTo.Location = New System.Drawing.Point(24, 112)
        Me.tblMapTo.Name = "tblMapTo"
        Me.tblMapTo.NoRefresh = False
        Me.tblMapTo.Size = New System.Drawing.Size(304, 136)
        Me.tblMapTo.TabIndex = 4
        Me.tblMapTo.TableStyle = DorleVo.DmsTable.Style.ListviewTill
        '
        'DmsButton1
        '
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(248, 264)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton1.TabIndex = 5
        Me.DmsButton1.Text = "Close"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'DmsButton2
        '
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(160, 264)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton2.TabIndex = 6
        Me.DmsButton2.Text = "Save"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'frmFiatMapsEdit
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(344, 304)
        Me.Controls.Add(Me.DmsButton2)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.tblMapTo)
        Me.Controls.Add(Me.pnlOuter)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmFiatMapsEdit"
        Me.Text = "Edit Item"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.pnlOuter, 0)
        Me.Controls.SetChildIndex(Me.tblMapTo, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.Controls.SetChildIndex(Me.DmsButton2, 0)
        Me.pnlOuter.ResumeLayout(False)
        Me.pnlInner.ResumeLayout(False)
        Me.pnlInner.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
