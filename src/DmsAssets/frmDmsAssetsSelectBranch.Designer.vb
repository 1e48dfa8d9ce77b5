<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmDmsAssetsSelectBranch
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

    Friend WithEvents pnlTop As System.Windows.Forms.Panel    
    Friend WithEvents txtCurrentBranch As System.Windows.Forms.TextBox
    Friend WithEvents pnlCurrent As System.Windows.Forms.Panel
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents lvwBranches As System.Windows.Forms.ListView
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents pnlLvw As System.Windows.Forms.Panel
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDmsAssetsSelectBranch))
        Me.pnlTop = New System.Windows.Forms.Panel
        Me.DmsButton2 = New DorleVo.DmsButton
        Me.DmsButton1 = New DorleVo.DmsButton
        Me.pnlLvw = New System.Windows.Forms.Panel
        Me.lvwBranches = New System.Windows.Forms.ListView
        Me.ImageList1 = New System.Windows.Forms.ImageList
        Me.Label2 = New DorleVo.DmsLabel
        Me.Label1 = New DorleVo.DmsLabel
        Me.pnlCurrent = New System.Windows.Forms.Panel
        Me.txtCurrentBranch = New System.Windows.Forms.TextBox
        Me.pnlTop.SuspendLayout()
        Me.pnlLvw.SuspendLayout()
        Me.pnlCurrent.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(32, 256)
        Me.StatusBar1.Size = New System.Drawing.Size(320, 24)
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
        'pnlTop
        '
        Me.pnlTop.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.pnlTop.Controls.Add(Me.DmsButton2)
        Me.pnlTop.Controls.Add(Me.DmsButton1)
        Me.pnlTop.Controls.Add(Me.pnlLvw)
        Me.pnlTop.Controls.Add(Me.Label2)
        Me.pnlTop.Controls.Add(Me.Label1)
        Me.pnlTop.Controls.Add(Me.pnlCurrent)
        Me.pnlTop.Location = New System.Drawing.Point(8, 8)
        Me.pnlTop.Name = "pnlTop"
        Me.pnlTop.Size = New System.Drawing.Size(344, 272)
        Me.pnlTop.TabIndex = 1
        '
        'DmsButton2
        '
        Me.DmsButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.Location = New System.Drawing.Point(184, 240)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(72, 24)
        Me.DmsButton2.TabIndex = 5
        Me.DmsButton2.Text = "OK"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'DmsButton1
        '
        Me.DmsButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Location = New System.Drawing.Point(264, 240)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(72, 24)
        Me.DmsButton1.TabIndex = 4
        Me.DmsButton1.Text = "Cancel"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'pnlLvw
        '
        Me.pnlLvw.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlLvw.BackColor = System.Drawing.Color.White
        Me.pnlLvw.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlLvw.Controls.Add(Me.lvwBranches)
        Me.pnlLvw.Location = New System.Drawing.Point(96, 56)
        Me.pnlLvw.Name = "pnlLvw"
        Me.pnlLvw.Size = New System.Drawing.Size(240, 168)
        Me.pnlLvw.TabIndex = 3
        '
        'lvwBranches
        '
        Me.lvwBranches.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.lvwBranches.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lvwBranches.CheckBoxes = True
        Me.lvwBranches.Location = New System.Drawing.Point(8, 8)
        Me.lvwBranches.MultiSelect = False
        Me.lvwBranches.Name = "lvwBranches"
        Me.lvwBranches.Size = New System.Drawing.Size(224, 152)
        Me.lvwBranches.SmallImageList = Me.ImageList1
        Me.lvwBranches.TabIndex = 0
        Me.lvwBranches.UseCompatibleStateImageBehavior = False
        Me.lvwBranches.View = System.Windows.Forms.View.List
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "")
        '
        'Label2
        '
        Me.Label2.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Appearance.Options.UseFont = True
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.ImageAlign = Nothing
        Me.Label2.Location = New System.Drawing.Point(8, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Change To:"
        Me.Label2.TextAlign = Nothing
        '
        'Label1
        '
        Me.Label1.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Appearance.Options.UseFont = True
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Currently At:"
        Me.Label1.TextAlign = Nothing
        '
        'pnlCurrent
        '
        Me.pnlCurrent.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlCurrent.BackColor = System.Drawing.Color.White
        Me.pnlCurrent.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCurrent.Controls.Add(Me.txtCurrentBranch)
        Me.pnlCurrent.Location = New System.Drawing.Point(96, 16)
        Me.pnlCurrent.Name = "pnlCurrent"
        Me.pnlCurrent.Size = New System.Drawing.Size(240, 24)
        Me.pnlCurrent.TabIndex = 0
        '
        'txtCurrentBranch
        '
        Me.txtCurrentBranch.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtCurrentBranch.BackColor = System.Drawing.Color.White
        Me.txtCurrentBranch.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCurrentBranch.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCurrentBranch.Location = New System.Drawing.Point(2, 2)
        Me.txtCurrentBranch.Name = "txtCurrentBranch"
        Me.txtCurrentBranch.ReadOnly = True
        Me.txtCurrentBranch.Size = New System.Drawing.Size(224, 16)
        Me.txtCurrentBranch.TabIndex = 2
        Me.txtCurrentBranch.Text = "txtCurrentBranch"
        '
        'frmDmsAssetsSelectBranch
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(360, 290)
        Me.Controls.Add(Me.pnlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpButton = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDmsAssetsSelectBranch"
        Me.Text = "Select Branch"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.pnlTop, 0)
        Me.pnlTop.ResumeLayout(False)
        Me.pnlTop.PerformLayout()
        Me.pnlLvw.ResumeLayout(False)
        Me.pnlCurrent.ResumeLayout(False)
        Me.pnlCurrent.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
