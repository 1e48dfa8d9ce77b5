<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBranchList
    Inherits frmDmsBase

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DmsTable1 As DmsTable
    Friend WithEvents btnClose As DmsButton
    Friend WithEvents TabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabBranches As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabGroups As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tblGroups As DmsTable
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents btnClearSelection As DmsButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.DmsTable1 = New DorleVo.DmsTable()
        Me.btnClose = New DorleVo.DmsButton()
        Me.TabControl1 = New NavTabControl()
        Me.tabBranches = New DevExpress.XtraTab.XtraTabPage()
        Me.tabGroups = New DevExpress.XtraTab.XtraTabPage()
        Me.tblGroups = New DorleVo.DmsTable()
        Me.btnClearSelection = New DorleVo.DmsButton()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabBranches.SuspendLayout()
        Me.tabGroups.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 279)
        Me.StatusBar1.Size = New System.Drawing.Size(468, 0)
        Me.StatusBar1.Visible = False
        '
        'DmsTable1
        '
        Me.DmsTable1.AllowManualSort = False
        Me.DmsTable1.AllowMultiSelect = False
        Me.DmsTable1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DmsTable1.Backcolor = System.Drawing.Color.Empty
        Me.DmsTable1.Checked = False
        Me.DmsTable1.Cols = 0
        Me.DmsTable1.ColumnAutoSize = True
        Me.DmsTable1.DmsDataControl = Nothing
        Me.DmsTable1.Location = New System.Drawing.Point(9, 9)
        Me.DmsTable1.Name = "DmsTable1"
        Me.DmsTable1.NoRefresh = False
        Me.DmsTable1.Size = New System.Drawing.Size(324, 213)
        Me.DmsTable1.TabIndex = 1
        Me.DmsTable1.TableStyle = DorleVo.DmsTable.Style.Banded
        '
        'btnClose
        '
        Me.btnClose.DefaultButton = False
        Me.btnClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClose.Location = New System.Drawing.Point(381, 238)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(64, 25)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(9, 9)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabBranches
        Me.TabControl1.Size = New System.Drawing.Size(347, 258)
        Me.TabControl1.TabIndex = 3
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabBranches, Me.tabGroups})
        '
        'tabBranches
        '
        Me.tabBranches.Controls.Add(Me.DmsTable1)
        Me.tabBranches.Name = "tabBranches"
        Me.tabBranches.Size = New System.Drawing.Size(341, 230)
        Me.tabBranches.Text = "Branches"
        '
        'tabGroups
        '
        Me.tabGroups.Controls.Add(Me.tblGroups)
        Me.tabGroups.Name = "tabGroups"
        Me.tabGroups.Size = New System.Drawing.Size(341, 230)
        Me.tabGroups.Text = "Groups"
        '
        'tblGroups
        '
        Me.tblGroups.AllowManualSort = False
        Me.tblGroups.AllowMultiSelect = False
        Me.tblGroups.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tblGroups.Backcolor = System.Drawing.Color.Empty
        Me.tblGroups.Checked = False
        Me.tblGroups.Cols = 0
        Me.tblGroups.ColumnAutoSize = True
        Me.tblGroups.DmsDataControl = Nothing
        Me.tblGroups.Location = New System.Drawing.Point(9, 9)
        Me.tblGroups.Name = "tblGroups"
        Me.tblGroups.NoRefresh = False
        Me.tblGroups.Size = New System.Drawing.Size(324, 213)
        Me.tblGroups.TabIndex = 0
        Me.tblGroups.TableStyle = DorleVo.DmsTable.Style.Banded
        '
        'btnClearSelection
        '
        Me.btnClearSelection.DefaultButton = False
        Me.btnClearSelection.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnClearSelection.Location = New System.Drawing.Point(381, 204)
        Me.btnClearSelection.Name = "btnClearSelection"
        Me.btnClearSelection.Size = New System.Drawing.Size(64, 25)
        Me.btnClearSelection.TabIndex = 4
        Me.btnClearSelection.Text = "Reset"
        Me.btnClearSelection.UseVisualStyleBackColor = False
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(283, 242)
        Me.XtraTabPage1.Text = "XtraTabPage1"
        '
        'frmBranchList
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(468, 279)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnClearSelection)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmBranchList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.btnClose, 0)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.btnClearSelection, 0)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabBranches.ResumeLayout(False)
        Me.tabGroups.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
