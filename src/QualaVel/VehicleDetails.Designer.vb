Partial Class VehicleDetails
    Inherits TalvoTia.frmDmsBase

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If

			' Clean up any resources being used.
			dms.Dispose()
			dms = Nothing

		End If
		MyBase.Dispose(disposing)
	End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VehicleDetails))
		Me.txtRegNo = New System.Windows.Forms.TextBox()
		Me.txtColour = New System.Windows.Forms.TextBox()
		Me.txtTrim = New System.Windows.Forms.TextBox()
		Me.txtEngineNo = New System.Windows.Forms.TextBox()
		Me.txtChassisNo = New System.Windows.Forms.TextBox()
		Me.txtRegDate = New System.Windows.Forms.TextBox()
		Me.Label1 = New DorleVo.DmsLabel()
		Me.Label5 = New DorleVo.DmsLabel()
		Me.Label6 = New DorleVo.DmsLabel()
		Me.Label7 = New DorleVo.DmsLabel()
		Me.Label8 = New DorleVo.DmsLabel()
		Me.Label9 = New DorleVo.DmsLabel()
		Me.SuspendLayout()
		'
		'StatusBar1
		'
		Me.StatusBar1.Location = New System.Drawing.Point(3, 617)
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
		'txtRegNo
		'
		Me.txtRegNo.BackColor = System.Drawing.SystemColors.Info
		Me.txtRegNo.Location = New System.Drawing.Point(112, 32)
		Me.txtRegNo.Name = "txtRegNo"
		Me.txtRegNo.ReadOnly = True
		Me.txtRegNo.Size = New System.Drawing.Size(100, 20)
		Me.txtRegNo.TabIndex = 0
		'
		'txtColour
		'
		Me.txtColour.BackColor = System.Drawing.SystemColors.Info
		Me.txtColour.Location = New System.Drawing.Point(112, 160)
		Me.txtColour.Name = "txtColour"
		Me.txtColour.ReadOnly = True
		Me.txtColour.Size = New System.Drawing.Size(152, 20)
		Me.txtColour.TabIndex = 1
		'
		'txtTrim
		'
		Me.txtTrim.BackColor = System.Drawing.SystemColors.Info
		Me.txtTrim.Location = New System.Drawing.Point(112, 192)
		Me.txtTrim.Name = "txtTrim"
		Me.txtTrim.ReadOnly = True
		Me.txtTrim.Size = New System.Drawing.Size(152, 20)
		Me.txtTrim.TabIndex = 3
		'
		'txtEngineNo
		'
		Me.txtEngineNo.BackColor = System.Drawing.SystemColors.Info
		Me.txtEngineNo.Location = New System.Drawing.Point(112, 128)
		Me.txtEngineNo.Name = "txtEngineNo"
		Me.txtEngineNo.ReadOnly = True
		Me.txtEngineNo.Size = New System.Drawing.Size(152, 20)
		Me.txtEngineNo.TabIndex = 6
		'
		'txtChassisNo
		'
		Me.txtChassisNo.BackColor = System.Drawing.SystemColors.Info
		Me.txtChassisNo.Location = New System.Drawing.Point(112, 96)
		Me.txtChassisNo.Name = "txtChassisNo"
		Me.txtChassisNo.ReadOnly = True
		Me.txtChassisNo.Size = New System.Drawing.Size(152, 20)
		Me.txtChassisNo.TabIndex = 7
		'
		'txtRegDate
		'
		Me.txtRegDate.BackColor = System.Drawing.SystemColors.Info
		Me.txtRegDate.Location = New System.Drawing.Point(112, 64)
		Me.txtRegDate.Name = "txtRegDate"
		Me.txtRegDate.ReadOnly = True
		Me.txtRegDate.Size = New System.Drawing.Size(100, 20)
		Me.txtRegDate.TabIndex = 8
		'
		'Label1
		'
		Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label1.ImageAlign = Nothing
		Me.Label1.Location = New System.Drawing.Point(8, 32)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(35, 13)
		Me.Label1.TabIndex = 9
		Me.Label1.Text = "Reg No"
		Me.Label1.TextAlign = Nothing
		'
		'Label5
		'
		Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label5.ImageAlign = Nothing
		Me.Label5.Location = New System.Drawing.Point(8, 192)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(20, 13)
		Me.Label5.TabIndex = 13
		Me.Label5.Text = "Trim"
		Me.Label5.TextAlign = Nothing
		'
		'Label6
		'
		Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label6.ImageAlign = Nothing
		Me.Label6.Location = New System.Drawing.Point(8, 160)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(31, 13)
		Me.Label6.TabIndex = 14
		Me.Label6.Text = "Colour"
		Me.Label6.TextAlign = Nothing
		'
		'Label7
		'
		Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label7.ImageAlign = Nothing
		Me.Label7.Location = New System.Drawing.Point(8, 128)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(48, 13)
		Me.Label7.TabIndex = 15
		Me.Label7.Text = "Engine No"
		Me.Label7.TextAlign = Nothing
		'
		'Label8
		'
		Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label8.ImageAlign = Nothing
		Me.Label8.Location = New System.Drawing.Point(8, 96)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(52, 13)
		Me.Label8.TabIndex = 16
		Me.Label8.Text = "Chassis No"
		Me.Label8.TextAlign = Nothing
		'
		'Label9
		'
		Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label9.ImageAlign = Nothing
		Me.Label9.Location = New System.Drawing.Point(8, 64)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(45, 13)
		Me.Label9.TabIndex = 17
		Me.Label9.Text = "Reg Date"
		Me.Label9.TextAlign = Nothing
		'
		'VehicleDetails
		'
		Me.Appearance.Options.UseFont = True
		Me.ClientSize = New System.Drawing.Size(328, 242)
		Me.Controls.Add(Me.Label9)
		Me.Controls.Add(Me.Label8)
		Me.Controls.Add(Me.Label7)
		Me.Controls.Add(Me.Label6)
		Me.Controls.Add(Me.Label5)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.txtRegDate)
		Me.Controls.Add(Me.txtChassisNo)
		Me.Controls.Add(Me.txtEngineNo)
		Me.Controls.Add(Me.txtTrim)
		Me.Controls.Add(Me.txtColour)
		Me.Controls.Add(Me.txtRegNo)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Name = "VehicleDetails"
		Me.Controls.SetChildIndex(Me.txtRegNo, 0)
		Me.Controls.SetChildIndex(Me.txtColour, 0)
		Me.Controls.SetChildIndex(Me.txtTrim, 0)
		Me.Controls.SetChildIndex(Me.txtEngineNo, 0)
		Me.Controls.SetChildIndex(Me.txtChassisNo, 0)
		Me.Controls.SetChildIndex(Me.txtRegDate, 0)
		Me.Controls.SetChildIndex(Me.Label1, 0)
		Me.Controls.SetChildIndex(Me.Label5, 0)
		Me.Controls.SetChildIndex(Me.Label6, 0)
		Me.Controls.SetChildIndex(Me.Label7, 0)
		Me.Controls.SetChildIndex(Me.Label8, 0)
		Me.Controls.SetChildIndex(Me.Label9, 0)
		Me.Controls.SetChildIndex(Me.StatusBar1, 0)
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
    Friend WithEvents txtRegNo As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents Label5 As DorleVo.DmsLabel
    Friend WithEvents Label6 As DorleVo.DmsLabel
    Friend WithEvents Label7 As DorleVo.DmsLabel
    Friend WithEvents Label8 As DorleVo.DmsLabel
    Friend WithEvents Label9 As DorleVo.DmsLabel
    Friend WithEvents txtColour As System.Windows.Forms.TextBox
	Friend WithEvents txtTrim As System.Windows.Forms.TextBox
    Friend WithEvents txtEngineNo As System.Windows.Forms.TextBox
    Friend WithEvents txtChassisNo As System.Windows.Forms.TextBox
    Friend WithEvents txtRegDate As System.Windows.Forms.TextBox

#End Region

End Class
