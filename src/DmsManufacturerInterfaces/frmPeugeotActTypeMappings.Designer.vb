Partial Class frmPeugeotActTypeMappings
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents pnlOuter As System.Windows.Forms.Panel
    Friend WithEvents pnlInner As System.Windows.Forms.Panel
    Friend WithEvents lbltype As DorleVo.DmsLabel
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents DmsButton1 As DorleVo.DmsButton
    Friend WithEvents DmsLookup1 As DorleVo.DmsLookup
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents DmsButton2 As DorleVo.DmsButton
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPeugeotActTypeMappings))
        Me.pnlOuter = New System.Windows.Forms.Panel
        Me.pnlInner = New System.Windows.Forms.Panel
        Me.lbltype = New DorleVo.DmsLabel
        Me.Label1 = New DorleVo.DmsLabel
        Me.DmsButton1 = New DorleVo.DmsButton
        Me.DmsLookup1 = New DorleVo.DmsLookup
        Me.Label2 = New DorleVo.DmsLabel
        Me.DmsButton2 = New DorleVo.DmsButton
        Me.pnlOuter.SuspendLayout()
        Me.pnlInner.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(40, 178)
        Me.StatusBar1.Size = New System.Drawing.Size(210, 24)
        Me.StatusBar1.Visible = False
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'pnlOuter
        '
        Me.pnlOuter.BackColor = System.Drawing.Color.RoyalBlue
        Me.pnlOuter.Controls.Add(Me.pnlInner)
        Me.pnlOuter.Location = New System.Drawing.Point(16, 40)
        Me.pnlOuter.Name = "pnlOuter"
        Me.pnlOuter.Size = New System.Drawing.Size(180, 30)
        Me.pnlOuter.TabIndex = 1
        '
        'pnlInner
        '
        Me.pnlInner.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlInner.BackColor = System.Drawing.Color.White
        Me.pnlInner.Controls.Add(Me.lbltype)
        Me.pnlInner.Location = New System.Drawing.Point(2, 2)
        Me.pnlInner.Name = "pnlInner"
        Me.pnlInner.Size = New System.Drawing.Size(176, 26)
        Me.pnlInner.TabIndex = 0
        '
        'lbltype
        '
        Me.lbltype.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbltype.BackColor = System.Drawing.Color.White
        Me.lbltype.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbltype.ForeColor = System.Drawing.Color.Empty
        Me.lbltype.Location = New System.Drawing.Point(4, 2)
        Me.lbltype.Name = "lbltype"
        Me.lbltype.Size = New System.Drawing.Size(160, 22)
        Me.lbltype.TabIndex = 0
        Me.lbltype.Text = "internet"
        Me.lbltype.TextAlign = CStr(System.Drawing.ContentAlignment.MiddleLeft)
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Empty
        Me.Label1.Location = New System.Drawing.Point(16, 80)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(184, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Maps To Peugeot Activity Type"
        '
        'DmsButton1
        '
        Me.DmsButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton1.BackColor = System.Drawing.Color.MediumBlue
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.ForeColor = System.Drawing.Color.White
        Me.DmsButton1.Location = New System.Drawing.Point(16, 144)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton1.TabIndex = 3
        Me.DmsButton1.Text = "OK"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'DmsLookup1
        '
        Me.DmsLookup1.AllowCreate = False
        Me.DmsLookup1.Amc = 1
        Me.DmsLookup1.DefaultValue = Nothing
        Me.DmsLookup1.Description = New String() {"Enquiry Follow Up", "Presentation Planned (=appointment booked)", "Presentation Made (=appointment made)", "Test Drive Planned", "Test Drive Made", "Customer Follow Up", "Lost Sale", "Made Sale", "Delivery"}
        Me.DmsLookup1.DmsRecordName = "data"
        Me.DmsLookup1.Location = New System.Drawing.Point(16, 104)
        Me.DmsLookup1.LookupAmc = "1"
        Me.DmsLookup1.LookupFileName = ""
        Me.DmsLookup1.LookupItemName = ""
        Me.DmsLookup1.Name = "DmsLookup1"
        Me.DmsLookup1.Size = New System.Drawing.Size(184, 32)
        Me.DmsLookup1.Svmc = 0
        Me.DmsLookup1.TabIndex = 4
        Me.DmsLookup1.Value = New String() {"Enquiry Follow Up", "Presentation Planned (apmt booked)", "Presentation Made (apmt made)", "Test Drive Planned", "Test Drive Made", "Customer Follow Up", "Lost Sale", "Made Sale", "Delivery"}
        Me.DmsLookup1.Vmc = 0
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Empty
        Me.Label2.Location = New System.Drawing.Point(16, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 16)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Navigator Activity Type"
        '
        'DmsButton2
        '
        Me.DmsButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsButton2.BackColor = System.Drawing.Color.MediumBlue
        Me.DmsButton2.DefaultButton = False
        Me.DmsButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton2.ForeColor = System.Drawing.Color.White
        Me.DmsButton2.Location = New System.Drawing.Point(112, 144)
        Me.DmsButton2.Name = "DmsButton2"
        Me.DmsButton2.Size = New System.Drawing.Size(75, 23)
        Me.DmsButton2.TabIndex = 6
        Me.DmsButton2.Text = "Cancel"
        Me.DmsButton2.UseVisualStyleBackColor = False
        '
        'frmPeugeotActTypeMappings
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(210, 176)
        Me.Controls.Add(Me.DmsButton2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DmsLookup1)
        Me.Controls.Add(Me.DmsButton1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pnlOuter)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frmPeugeotActTypeMappings"
        Me.Text = "Peugeot Activity Type Mappings"
        Me.Controls.SetChildIndex(Me.pnlOuter, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.DmsButton1, 0)
        Me.Controls.SetChildIndex(Me.DmsLookup1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.DmsButton2, 0)
        Me.pnlOuter.ResumeLayout(False)
        Me.pnlInner.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
