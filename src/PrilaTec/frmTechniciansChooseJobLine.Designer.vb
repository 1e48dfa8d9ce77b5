Partial Class frmTechniciansChooseJobLine
	Inherits TalvoTia.frmDmsBase

	'Form overrides dispose to clean up the component list.
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub
	Friend WithEvents tblJobList As DorleVo.DmsTable

	Friend WithEvents btnJustClockOn As DorleVo.DmsButton

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTechniciansChooseJobLine))
		Me.tblJobList = New DorleVo.DmsTable()
		Me.btnJustClockOn = New DorleVo.DmsButton()
		Me.SuspendLayout()
		'
		'StatusBar1
		'
		Me.StatusBar1.Location = New System.Drawing.Point(24, 432)
		Me.StatusBar1.Size = New System.Drawing.Size(666, 24)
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
		'tblJobList
		'
		Me.tblJobList.AllowManualSort = False
		Me.tblJobList.AllowMultiSelect = False
		Me.tblJobList.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
					Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.tblJobList.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tblJobList.Appearance.Options.UseFont = True
		Me.tblJobList.Backcolor = System.Drawing.Color.Empty
		Me.tblJobList.Checked = False
		Me.tblJobList.Cols = 0
		Me.tblJobList.ColumnAutoSize = True
		Me.tblJobList.DmsDataControl = Nothing
		Me.tblJobList.Location = New System.Drawing.Point(8, 8)
		Me.tblJobList.Name = "tblJobList"
		Me.tblJobList.NoRefresh = False
		Me.tblJobList.Size = New System.Drawing.Size(648, 360)
		Me.tblJobList.TabIndex = 1
		Me.tblJobList.TableStyle = Global.DorleVo.DmsTable.Style.Form
		'
		'btnJustClockOn
		'
		Me.btnJustClockOn.Appearance.ForeColor = System.Drawing.Color.White
		Me.btnJustClockOn.Appearance.Options.UseForeColor = True
		Me.btnJustClockOn.DefaultButton = True
		Me.btnJustClockOn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnJustClockOn.Location = New System.Drawing.Point(488, 376)
		Me.btnJustClockOn.Name = "btnJustClockOn"
		Me.btnJustClockOn.Size = New System.Drawing.Size(160, 48)
		Me.btnJustClockOn.TabIndex = 2
		Me.btnJustClockOn.Text = "Just Clock onto Job Card"
		Me.btnJustClockOn.UseVisualStyleBackColor = False
		'
		'frmTechniciansChooseJobLine
		'
		Me.AcceptButton = Me.btnJustClockOn
		Me.Appearance.Options.UseFont = True
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(666, 456)
		Me.ControlBox = False
		Me.Controls.Add(Me.btnJustClockOn)
		Me.Controls.Add(Me.tblJobList)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Name = "frmTechniciansChooseJobLine"
		Me.Text = "Select Job Line to Clock onto"
		Me.TopMost = True
		Me.Controls.SetChildIndex(Me.tblJobList, 0)
		Me.Controls.SetChildIndex(Me.btnJustClockOn, 0)
		Me.Controls.SetChildIndex(Me.StatusBar1, 0)
		Me.ResumeLayout(False)

	End Sub

End Class
