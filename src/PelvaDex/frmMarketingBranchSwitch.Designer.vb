<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMarketingBranchSwitch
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
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsBranchList1 As DorleVo.DmsBranchList
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents Label3 As DorleVo.DmsLabel
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMarketingBranchSwitch))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.DmsLookup1 = New DorleVo.DmsLookup()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.DmsBranchList1 = New DorleVo.DmsBranchList()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.Label3 = New DorleVo.DmsLabel()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 182)
        Me.StatusBar1.Size = New System.Drawing.Size(394, 8)
        Me.StatusBar1.Visible = False
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Empty
        Me.Label1.Location = New System.Drawing.Point(8, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Vehicle Make"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 2
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = Nothing
        Me.DmsLookup1.DmsRecordName = "Params"
        Me.DmsLookup1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsLookup1.Location = New System.Drawing.Point(112, 56)
        Me.DmsLookup1.LookupAmc = "1"
        Me.DmsLookup1.LookupFileName = "MODEL.DATA"
        Me.DmsLookup1.LookupItemName = "MAKES"
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(264, 24)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 2
        Me.DmsLookup1.Value = Nothing
        Me.DmsLookup1.Vmc = 0
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Empty
        Me.Label2.Location = New System.Drawing.Point(8, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Follow Up Branch"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DmsBranchList1
        '
        Me.DmsBranchList1.Amc = 1
        Me.DmsBranchList1.DmsDataControl = Nothing
        Me.DmsBranchList1.Location = New System.Drawing.Point(112, 24)
        Me.DmsBranchList1.Name = "DmsBranchList1"
        Me.DmsBranchList1.RecordName = "Params"
        Me.DmsBranchList1.Size = New System.Drawing.Size(264, 24)
        Me.DmsBranchList1.SungleBranch = True
        Me.DmsBranchList1.TabIndex = 1
        '
        'DmsButton1
        '
        Me.DmsButton1.BackColor = System.Drawing.Color.MediumBlue
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.ForeColor = System.Drawing.Color.White
        Me.DmsButton1.Location = New System.Drawing.Point(296, 152)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(80, 24)
        Me.DmsButton1.TabIndex = 3
        Me.DmsButton1.Text = "Update"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Firebrick
        Me.Label3.Location = New System.Drawing.Point(16, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(352, 48)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "NB Please make sure all users, in all branches, are not using MIMETO whilst this upd" & _
    "ate occurs!"
        '
        'frmMarketingBranchSwitch
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(394, 188)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.DmsBranchList1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DmsLookup1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = False
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMarketingBranchSwitch"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Change Branches for Follow Up By Franchise"
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.DmsBranchList1, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.ResumeLayout(False)

    End Sub

End Class
