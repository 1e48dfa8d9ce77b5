Partial Class frmTechniciansClockAnalysis
	Inherits TalvoTia.frmDmsBase

	'Form overrides dispose to clean up the component list.
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub
	Friend WithEvents btnClose As DorleVo.DmsButton
	Friend WithEvents tblClock As DorleVo.DmsTable

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTechniciansClockAnalysis))
		Me.tblClock = New DorleVo.DmsTable()
		Me.btnClose = New DorleVo.DmsButton()
		Me.SuspendLayout()
		'
		'StatusBar1
		'
		Me.StatusBar1.Location = New System.Drawing.Point(24, 737)
		Me.StatusBar1.Size = New System.Drawing.Size(960, 24)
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
		'tblClock
		'
		Me.tblClock.AllowManualSort = False
		Me.tblClock.AllowMultiSelect = False
		Me.tblClock.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
					Or System.Windows.Forms.AnchorStyles.Left) _
					Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.tblClock.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.tblClock.Appearance.Options.UseFont = True
		Me.tblClock.Backcolor = System.Drawing.Color.Empty
		Me.tblClock.Checked = False
		Me.tblClock.Cols = 0
		Me.tblClock.ColumnAutoSize = True
		Me.tblClock.DmsDataControl = Nothing
		Me.tblClock.Location = New System.Drawing.Point(8, 6)
		Me.tblClock.Name = "tblClock"
		Me.tblClock.NoRefresh = False
		Me.tblClock.Size = New System.Drawing.Size(848, 722)
		Me.tblClock.TabIndex = 1
		Me.tblClock.TableStyle = Global.DorleVo.DmsTable.Style.Form
		'
		'btnClose
		'
		Me.btnClose.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnClose.Appearance.Options.UseFont = True
		Me.btnClose.DefaultButton = True
		Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.btnClose.Location = New System.Drawing.Point(872, 696)
		Me.btnClose.Name = "btnClose"
		Me.btnClose.Size = New System.Drawing.Size(75, 23)
		Me.btnClose.TabIndex = 2
		Me.btnClose.Text = "Close"
		Me.btnClose.UseVisualStyleBackColor = False
		'
		'frmTechniciansClockAnalysis
		'
		Me.AcceptButton = Me.btnClose
		Me.Appearance.Options.UseFont = True
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(960, 761)
		Me.Controls.Add(Me.btnClose)
		Me.Controls.Add(Me.tblClock)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Name = "frmTechniciansClockAnalysis"
		Me.Text = "Clockings Analysis"
		Me.Controls.SetChildIndex(Me.tblClock, 0)
		Me.Controls.SetChildIndex(Me.btnClose, 0)
		Me.Controls.SetChildIndex(Me.StatusBar1, 0)
		Me.ResumeLayout(False)

	End Sub

End Class
