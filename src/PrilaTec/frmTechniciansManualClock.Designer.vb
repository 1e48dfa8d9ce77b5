<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTechniciansManualClock
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents tblClock As DorleVo.DmsTable

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents btnAdd As DorleVo.DmsButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTechniciansManualClock))
        Me.tblClock = New DorleVo.DmsTable()
        Me.btnAdd = New DorleVo.DmsButton()
        Me.btnNonProductive = New DorleVo.DmsButton()
        Me.btnViewPay = New DorleVo.DmsButton()
        Me.btnDeleteLine = New DorleVo.DmsButton()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 705)
        Me.StatusBar1.Size = New System.Drawing.Size(940, 24)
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
        Me.tblClock.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.tblClock.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblClock.Appearance.Options.UseFont = True
        Me.tblClock.Backcolor = System.Drawing.Color.Empty
        Me.tblClock.Checked = False
        Me.tblClock.Cols = 0
        Me.tblClock.ColumnAutoSize = True
        Me.tblClock.DmsDataControl = Nothing
        Me.tblClock.Location = New System.Drawing.Point(8, 8)
        Me.tblClock.Name = "tblClock"
        Me.tblClock.NoRefresh = False
        Me.tblClock.Size = New System.Drawing.Size(752, 688)
        Me.tblClock.TabIndex = 1
        Me.tblClock.TableStyle = DorleVo.DmsTable.Style.enumStyleFullGrid
        '
        'btnAdd
        '
        Me.btnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAdd.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd.Appearance.Options.UseFont = True
        Me.btnAdd.DefaultButton = False
        Me.btnAdd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnAdd.Location = New System.Drawing.Point(784, 648)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(136, 48)
        Me.btnAdd.TabIndex = 2
        Me.btnAdd.Text = "Add Clocking"
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'btnNonProductive
        '
        Me.btnNonProductive.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNonProductive.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNonProductive.Appearance.Options.UseFont = True
        Me.btnNonProductive.DefaultButton = False
        Me.btnNonProductive.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnNonProductive.Location = New System.Drawing.Point(784, 592)
        Me.btnNonProductive.Name = "btnNonProductive"
        Me.btnNonProductive.Size = New System.Drawing.Size(136, 48)
        Me.btnNonProductive.TabIndex = 3
        Me.btnNonProductive.Text = "Add Non Productive"
        Me.btnNonProductive.UseVisualStyleBackColor = False
        '
        'btnViewPay
        '
        Me.btnViewPay.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewPay.Appearance.Options.UseFont = True
        Me.btnViewPay.DefaultButton = False
        Me.btnViewPay.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnViewPay.Location = New System.Drawing.Point(784, 16)
        Me.btnViewPay.Name = "btnViewPay"
        Me.btnViewPay.Size = New System.Drawing.Size(136, 48)
        Me.btnViewPay.TabIndex = 4
        Me.btnViewPay.Text = "View Pay"
        Me.btnViewPay.UseVisualStyleBackColor = False
        '
        'btnDeleteLine
        '
        Me.btnDeleteLine.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDeleteLine.Appearance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteLine.Appearance.Options.UseFont = True
        Me.btnDeleteLine.DefaultButton = False
        Me.btnDeleteLine.Enabled = False
        Me.btnDeleteLine.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDeleteLine.Location = New System.Drawing.Point(784, 536)
        Me.btnDeleteLine.Name = "btnDeleteLine"
        Me.btnDeleteLine.Size = New System.Drawing.Size(136, 48)
        Me.btnDeleteLine.TabIndex = 5
        Me.btnDeleteLine.Text = "Delete Line"
        Me.btnDeleteLine.UseVisualStyleBackColor = False
        '
        'frmTechniciansManualClock
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(940, 729)
        Me.Controls.Add(Me.btnDeleteLine)
        Me.Controls.Add(Me.btnViewPay)
        Me.Controls.Add(Me.btnNonProductive)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.tblClock)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmTechniciansManualClock"
        Me.Tag = "POPUP"
        Me.Text = "Manual Clockings"
        Me.Controls.SetChildIndex(Me.tblClock, 0)
        Me.Controls.SetChildIndex(Me.btnAdd, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.btnNonProductive, 0)
        Me.Controls.SetChildIndex(Me.btnViewPay, 0)
        Me.Controls.SetChildIndex(Me.btnDeleteLine, 0)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnNonProductive As DorleVo.DmsButton
    Friend WithEvents btnViewPay As DorleVo.DmsButton
    Friend WithEvents btnDeleteLine As DorleVo.DmsButton
End Class
