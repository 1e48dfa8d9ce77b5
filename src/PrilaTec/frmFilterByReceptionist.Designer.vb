<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmFilterByReceptionist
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

    Friend WithEvents tblReceptionists As DorleVo.DmsTable
    Friend WithEvents TabControl1 As DorleVo.NavTabControl
    Friend WithEvents tabReceptionists As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabDesks As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tblDesks As DorleVo.DmsTable
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmFilterByReceptionist))
        Me.tblReceptionists = New DorleVo.DmsTable
        Me.TabControl1 = New DorleVo.NavTabControl
        Me.tabReceptionists = New DevExpress.XtraTab.XtraTabPage
        Me.tabDesks = New DevExpress.XtraTab.XtraTabPage
        Me.tblDesks = New DorleVo.DmsTable
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabReceptionists.SuspendLayout()
        Me.tabDesks.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 242)
        Me.StatusBar1.Size = New System.Drawing.Size(408, 24)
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
        'tblReceptionists
        '
        Me.tblReceptionists.AllowManualSort = False
        Me.tblReceptionists.AllowMultiSelect = False
        Me.tblReceptionists.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tblReceptionists.Backcolor = System.Drawing.Color.Empty
        Me.tblReceptionists.Checked = False
        Me.tblReceptionists.Cols = 0
        Me.tblReceptionists.ColumnAutoSize = True
        Me.tblReceptionists.DmsDataControl = Nothing
        Me.tblReceptionists.Location = New System.Drawing.Point(8, 8)
        Me.tblReceptionists.Name = "tblReceptionists"
        Me.tblReceptionists.NoRefresh = False
        Me.tblReceptionists.Size = New System.Drawing.Size(362, 190)
        Me.tblReceptionists.TabIndex = 1
        Me.tblReceptionists.TableStyle = DorleVo.DmsTable.Style.Lookup
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(8, 8)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabReceptionists
        Me.TabControl1.Size = New System.Drawing.Size(392, 232)
        Me.TabControl1.TabIndex = 2
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabReceptionists, Me.tabDesks})
        '
        'tabReceptionists
        '
        Me.tabReceptionists.Controls.Add(Me.tblReceptionists)
        Me.tabReceptionists.Name = "tabReceptionists"
        Me.tabReceptionists.Size = New System.Drawing.Size(386, 204)
        Me.tabReceptionists.Text = "Receptionists"
        '
        'tabDesks
        '
        Me.tabDesks.Controls.Add(Me.tblDesks)
        Me.tabDesks.Name = "tabDesks"
        Me.tabDesks.Size = New System.Drawing.Size(386, 204)
        Me.tabDesks.Text = "Desks"
        '
        'tblDesks
        '
        Me.tblDesks.AllowManualSort = False
        Me.tblDesks.AllowMultiSelect = False
        Me.tblDesks.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tblDesks.Backcolor = System.Drawing.Color.Empty
        Me.tblDesks.Checked = False
        Me.tblDesks.Cols = 0
        Me.tblDesks.ColumnAutoSize = True
        Me.tblDesks.DmsDataControl = Nothing
        Me.tblDesks.Location = New System.Drawing.Point(8, 8)
        Me.tblDesks.Name = "tblDesks"
        Me.tblDesks.NoRefresh = False
        Me.tblDesks.Size = New System.Drawing.Size(370, 190)
        Me.tblDesks.TabIndex = 0
        Me.tblDesks.TableStyle = DorleVo.DmsTable.Style.Lookup
        '
        'frmFilterByReceptionist
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(408, 266)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmFilterByReceptionist"
        Me.Text = "Select Receptionists/Desks to View"
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabReceptionists.ResumeLayout(False)
        Me.tabDesks.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
