Partial Class DmsJobList
    Inherits System.Windows.Forms.UserControl

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.btnAddJob = New DorleVo.DmsButton
        Me.btnSupercede = New DorleVo.DmsButton
        Me.btnAddRequest = New DorleVo.DmsButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.listStatus = New System.Windows.Forms.ListBox
        Me.txtCostedType = New System.Windows.Forms.ListBox
        Me.btnAddNonLabour = New DorleVo.DmsButton
        Me.VScrollBar1 = New System.Windows.Forms.VScrollBar
        Me.btnRebook = New DorleVo.DmsButton
        Me.btnFranchiseSpecific = New DorleVo.DmsButton
        Me.btnRenameRequest = New DorleVo.DmsButton
        Me.BtnReorderJoblines = New DorleVo.DmsButton
        Me.SuspendLayout()
        '
        'btnAddJob
        '
        Me.btnAddJob.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnAddJob.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddJob.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddJob.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddJob.Appearance.Options.UseBackColor = True
        Me.btnAddJob.Appearance.Options.UseFont = True
        Me.btnAddJob.Appearance.Options.UseForeColor = True
        Me.btnAddJob.DefaultButton = False
        Me.btnAddJob.DmsDataControl = Nothing
        Me.btnAddJob.Enabled = False
        Me.btnAddJob.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddJob.Location = New System.Drawing.Point(412, 48)
        Me.btnAddJob.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddJob.Name = "btnAddJob"
        Me.btnAddJob.Size = New System.Drawing.Size(104, 23)
        Me.btnAddJob.TabIndex = 0
        Me.btnAddJob.Text = "Add Job"
        Me.btnAddJob.UseVisualStyleBackColor = False
        '
        'btnSupercede
        '
        Me.btnSupercede.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnSupercede.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnSupercede.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSupercede.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnSupercede.Appearance.Options.UseBackColor = True
        Me.btnSupercede.Appearance.Options.UseFont = True
        Me.btnSupercede.Appearance.Options.UseForeColor = True
        Me.btnSupercede.DefaultButton = False
        Me.btnSupercede.DmsDataControl = Nothing
        Me.btnSupercede.Enabled = False
        Me.btnSupercede.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSupercede.Location = New System.Drawing.Point(412, 88)
        Me.btnSupercede.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnSupercede.Name = "btnSupercede"
        Me.btnSupercede.Size = New System.Drawing.Size(101, 23)
        Me.btnSupercede.TabIndex = 1
        Me.btnSupercede.Text = "Supercede"
        Me.btnSupercede.UseVisualStyleBackColor = False
        '
        'btnAddRequest
        '
        Me.btnAddRequest.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnAddRequest.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddRequest.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddRequest.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddRequest.Appearance.Options.UseBackColor = True
        Me.btnAddRequest.Appearance.Options.UseFont = True
        Me.btnAddRequest.Appearance.Options.UseForeColor = True
        Me.btnAddRequest.DefaultButton = False
        Me.btnAddRequest.DmsDataControl = Nothing
        Me.btnAddRequest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddRequest.Location = New System.Drawing.Point(412, 8)
        Me.btnAddRequest.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddRequest.Name = "btnAddRequest"
        Me.btnAddRequest.Size = New System.Drawing.Size(101, 23)
        Me.btnAddRequest.TabIndex = 2
        Me.btnAddRequest.Text = "Add Request"
        Me.btnAddRequest.UseVisualStyleBackColor = False
        '
        'ToolTip1
        '
        Me.ToolTip1.Active = False
        Me.ToolTip1.AutomaticDelay = 0
        Me.ToolTip1.AutoPopDelay = 250000
        Me.ToolTip1.InitialDelay = 0
        Me.ToolTip1.ReshowDelay = 0
        Me.ToolTip1.ShowAlways = True
        '
        'listStatus
        '
        Me.listStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.listStatus.ItemHeight = 20
        Me.listStatus.Items.AddRange(New Object() {"Complete", "Awaiting Parts", "Awaiting Instructions", "Awaiting Parts and Instructions", "Can be restarted"})
        Me.listStatus.Location = New System.Drawing.Point(48, 128)
        Me.listStatus.Name = "listStatus"
        Me.listStatus.Size = New System.Drawing.Size(248, 104)
        Me.listStatus.TabIndex = 3
        Me.listStatus.Visible = False
        '
        'txtCostedType
        '
        Me.txtCostedType.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCostedType.ItemHeight = 20
        Me.txtCostedType.Items.AddRange(New Object() {"Customer", "Warranty", "Internal", "Sales Dept", "Insurance", "Lease Company", "Combination", "Warranty Customer Services", "Warranty Service Contract", "Other Account"})
        Me.txtCostedType.Location = New System.Drawing.Point(246, 144)
        Me.txtCostedType.Name = "txtCostedType"
        Me.txtCostedType.Size = New System.Drawing.Size(234, 64)
        Me.txtCostedType.TabIndex = 4
        Me.txtCostedType.Visible = False
        '
        'btnAddNonLabour
        '
        Me.btnAddNonLabour.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnAddNonLabour.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnAddNonLabour.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddNonLabour.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnAddNonLabour.Appearance.Options.UseBackColor = True
        Me.btnAddNonLabour.Appearance.Options.UseFont = True
        Me.btnAddNonLabour.Appearance.Options.UseForeColor = True
        Me.btnAddNonLabour.DefaultButton = False
        Me.btnAddNonLabour.DmsDataControl = Nothing
        Me.btnAddNonLabour.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAddNonLabour.Location = New System.Drawing.Point(412, 128)
        Me.btnAddNonLabour.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnAddNonLabour.Name = "btnAddNonLabour"
        Me.btnAddNonLabour.Size = New System.Drawing.Size(101, 23)
        Me.btnAddNonLabour.TabIndex = 5
        Me.btnAddNonLabour.Text = "Non Labour"
        Me.btnAddNonLabour.UseVisualStyleBackColor = False
        '
        'VScrollBar1
        '
        Me.VScrollBar1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VScrollBar1.LargeChange = 25
        Me.VScrollBar1.Location = New System.Drawing.Point(393, 0)
        Me.VScrollBar1.Name = "VScrollBar1"
        Me.VScrollBar1.Size = New System.Drawing.Size(16, 312)
        Me.VScrollBar1.SmallChange = 5
        Me.VScrollBar1.TabIndex = 6
        Me.VScrollBar1.Visible = False
        '
        'btnRebook
        '
        Me.btnRebook.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnRebook.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnRebook.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRebook.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnRebook.Appearance.Options.UseBackColor = True
        Me.btnRebook.Appearance.Options.UseFont = True
        Me.btnRebook.Appearance.Options.UseForeColor = True
        Me.btnRebook.DefaultButton = False
        Me.btnRebook.DmsDataControl = Nothing
        Me.btnRebook.Enabled = False
        Me.btnRebook.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRebook.Location = New System.Drawing.Point(412, 168)
        Me.btnRebook.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnRebook.Name = "btnRebook"
        Me.btnRebook.Size = New System.Drawing.Size(104, 23)
        Me.btnRebook.TabIndex = 7
        Me.btnRebook.Text = "Rebook"
        Me.btnRebook.UseVisualStyleBackColor = False
        '
        'btnFranchiseSpecific
        '
        Me.btnFranchiseSpecific.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnFranchiseSpecific.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnFranchiseSpecific.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFranchiseSpecific.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnFranchiseSpecific.Appearance.Options.UseBackColor = True
        Me.btnFranchiseSpecific.Appearance.Options.UseFont = True
        Me.btnFranchiseSpecific.Appearance.Options.UseForeColor = True
        Me.btnFranchiseSpecific.DefaultButton = False
        Me.btnFranchiseSpecific.DmsDataControl = Nothing
        Me.btnFranchiseSpecific.Enabled = False
        Me.btnFranchiseSpecific.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnFranchiseSpecific.Location = New System.Drawing.Point(412, 208)
        Me.btnFranchiseSpecific.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnFranchiseSpecific.Name = "btnFranchiseSpecific"
        Me.btnFranchiseSpecific.Size = New System.Drawing.Size(104, 23)
        Me.btnFranchiseSpecific.TabIndex = 8
        Me.btnFranchiseSpecific.Text = "Frachise Specific Button"
        Me.btnFranchiseSpecific.UseVisualStyleBackColor = False
        Me.btnFranchiseSpecific.Visible = False
        '
        'btnRenameRequest
        '
        Me.btnRenameRequest.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.btnRenameRequest.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.btnRenameRequest.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRenameRequest.Appearance.ForeColor = System.Drawing.Color.Black
        Me.btnRenameRequest.Appearance.Options.UseBackColor = True
        Me.btnRenameRequest.Appearance.Options.UseFont = True
        Me.btnRenameRequest.Appearance.Options.UseForeColor = True
        Me.btnRenameRequest.DefaultButton = False
        Me.btnRenameRequest.DmsDataControl = Nothing
        Me.btnRenameRequest.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRenameRequest.Location = New System.Drawing.Point(412, 241)
        Me.btnRenameRequest.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.btnRenameRequest.Name = "btnRenameRequest"
        Me.btnRenameRequest.Size = New System.Drawing.Size(104, 23)
        Me.btnRenameRequest.TabIndex = 9
        Me.btnRenameRequest.Text = "Rename Request"
        Me.btnRenameRequest.UseVisualStyleBackColor = False
        '
        'BtnReorderJoblines
        '
        Me.BtnReorderJoblines.Anchor = System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right
        Me.BtnReorderJoblines.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.BtnReorderJoblines.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnReorderJoblines.Appearance.ForeColor = System.Drawing.Color.Black
        Me.BtnReorderJoblines.Appearance.Options.UseBackColor = True
        Me.BtnReorderJoblines.Appearance.Options.UseFont = True
        Me.BtnReorderJoblines.Appearance.Options.UseForeColor = True
        Me.BtnReorderJoblines.DefaultButton = False
        Me.BtnReorderJoblines.DmsDataControl = Nothing
        Me.BtnReorderJoblines.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnReorderJoblines.Location = New System.Drawing.Point(412, 281)
        Me.BtnReorderJoblines.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.UltraFlat
        Me.BtnReorderJoblines.Name = "BtnReorderJoblines"
        Me.BtnReorderJoblines.Size = New System.Drawing.Size(104, 23)
        Me.BtnReorderJoblines.TabIndex = 10
        Me.BtnReorderJoblines.Text = "Re-order Joblines"
        Me.BtnReorderJoblines.UseVisualStyleBackColor = False
        '
        'DmsJobList
        '
        Me.Controls.Add(Me.BtnReorderJoblines)
        Me.Controls.Add(Me.btnRenameRequest)
        Me.Controls.Add(Me.btnFranchiseSpecific)
        Me.Controls.Add(Me.btnRebook)
        Me.Controls.Add(Me.VScrollBar1)
        Me.Controls.Add(Me.btnAddNonLabour)
        Me.Controls.Add(Me.txtCostedType)
        Me.Controls.Add(Me.listStatus)
        Me.Controls.Add(Me.btnAddRequest)
        Me.Controls.Add(Me.btnSupercede)
        Me.Controls.Add(Me.btnAddJob)
        Me.Name = "DmsJobList"
        Me.Size = New System.Drawing.Size(521, 312)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents btnAddJob As DorleVo.DmsButton
    Friend WithEvents btnSupercede As DorleVo.DmsButton
    Friend WithEvents btnAddRequest As DorleVo.DmsButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents listStatus As System.Windows.Forms.ListBox
    Friend WithEvents txtCostedType As System.Windows.Forms.ListBox
    Friend WithEvents btnAddNonLabour As DorleVo.DmsButton
    Friend WithEvents VScrollBar1 As System.Windows.Forms.VScrollBar
    Friend WithEvents btnRebook As DorleVo.DmsButton
    Friend WithEvents btnRenameRequest As DorleVo.DmsButton
    Friend WithEvents BtnReorderJoblines As DorleVo.DmsButton
    Friend WithEvents btnFranchiseSpecific As DorleVo.DmsButton

End Class
