<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMimetoQuickTools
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

    Friend WithEvents pnlIntegrity As System.Windows.Forms.Panel
    Friend WithEvents tblStatus As DorleVo.DmsTable
    Friend WithEvents tabIntegrity As DorleVo.NavTabControl
    Friend WithEvents tabPgStatus As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents tabPgOvernight As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tblAdditions As DorleVo.DmsTable
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As DorleVo.DmsLabel
    Friend WithEvents TabMaintenance As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Dmsdelete As DorleVo.DmsButton
    Friend WithEvents DmsMaint As DorleVo.DmsTable
    Friend WithEvents DmsButton1 As DorleVo.DmsButton

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMimetoQuickTools))
        Me.pnlIntegrity = New System.Windows.Forms.Panel()
        Me.Label1 = New DorleVo.DmsLabel()
        Me.tabIntegrity = New DorleVo.NavTabControl()
        Me.tabPgStatus = New DevExpress.XtraTab.XtraTabPage()
        Me.tblStatus = New DorleVo.DmsTable()
        Me.tabPgOvernight = New DevExpress.XtraTab.XtraTabPage()
        Me.tblAdditions = New DorleVo.DmsTable()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.DmsButton1 = New DorleVo.DmsButton()
        Me.Label2 = New DorleVo.DmsLabel()
        Me.Dmsdelete = New DorleVo.DmsButton()
        Me.TabMaintenance = New DevExpress.XtraTab.XtraTabPage()
        Me.DmsMaint = New DorleVo.DmsTable()
        Me.pnlIntegrity.SuspendLayout()
        Me.tabIntegrity.SuspendLayout()
        Me.tabPgStatus.SuspendLayout()
        Me.tabPgOvernight.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.TabMaintenance.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(24, 522)
        Me.StatusBar1.Size = New System.Drawing.Size(1008, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        '
        'pnlIntegrity
        '
        Me.pnlIntegrity.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlIntegrity.Controls.Add(Me.Label1)
        Me.pnlIntegrity.Controls.Add(Me.tabIntegrity)
        Me.pnlIntegrity.Location = New System.Drawing.Point(0, 0)
        Me.pnlIntegrity.Name = "pnlIntegrity"
        Me.pnlIntegrity.Size = New System.Drawing.Size(1008, 392)
        Me.pnlIntegrity.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(224, 24)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Integrity"
        '
        'tabIntegrity
        '
        Me.tabIntegrity.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabIntegrity.TabPages.Add(Me.tabPgStatus)
        Me.tabIntegrity.TabPages.Add(Me.tabPgOvernight)
        Me.tabIntegrity.TabPages.Add(Me.TabMaintenance)
        Me.tabIntegrity.Location = New System.Drawing.Point(8, 32)
        Me.tabIntegrity.Name = "tabIntegrity"
        Me.tabIntegrity.SelectedTabPageIndex = 0
        Me.tabIntegrity.Size = New System.Drawing.Size(984, 344)
        Me.tabIntegrity.TabIndex = 1
        '
        'tabPgStatus
        '
        Me.tabPgStatus.Controls.Add(Me.tblStatus)
        Me.tabPgStatus.Location = New System.Drawing.Point(4, 22)
        Me.tabPgStatus.Name = "tabPgStatus"
        Me.tabPgStatus.Size = New System.Drawing.Size(976, 318)
        Me.tabPgStatus.TabIndex = 0
        Me.tabPgStatus.Text = "Overall Status"
        '
        'tblStatus
        '
        Me.tblStatus.AllowManualSort = False
        Me.tblStatus.AllowMultiSelect = False
        Me.tblStatus.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tblStatus.Backcolor = System.Drawing.Color.Empty
        Me.tblStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblStatus.Checked = False
        Me.tblStatus.Cols = 9
        Me.tblStatus.ColumnAutoSize = False
        Me.tblStatus.DmsDataControl = Nothing
        Me.tblStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblStatus.Location = New System.Drawing.Point(8, 8)
        Me.tblStatus.Name = "tblStatus"
        Me.tblStatus.NoRefresh = False
        Me.tblStatus.Size = New System.Drawing.Size(960, 304)
        Me.tblStatus.TabIndex = 1
        Me.tblStatus.TableStyle = DorleVo.DmsTable.Style.TextOnly
        '
        'tabPgOvernight
        '
        Me.tabPgOvernight.Controls.Add(Me.tblAdditions)
        Me.tabPgOvernight.Location = New System.Drawing.Point(4, 22)
        Me.tabPgOvernight.Name = "tabPgOvernight"
        Me.tabPgOvernight.Size = New System.Drawing.Size(976, 318)
        Me.tabPgOvernight.TabIndex = 1
        Me.tabPgOvernight.Text = "Overnight Additions"
        '
        'tblAdditions
        '
        Me.tblAdditions.AllowManualSort = False
        Me.tblAdditions.AllowMultiSelect = False
        Me.tblAdditions.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tblAdditions.Backcolor = System.Drawing.Color.Empty
        Me.tblAdditions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tblAdditions.Checked = False
        Me.tblAdditions.Cols = 9
        Me.tblAdditions.ColumnAutoSize = False
        Me.tblAdditions.DmsDataControl = Nothing
        Me.tblAdditions.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tblAdditions.Location = New System.Drawing.Point(8, 7)
        Me.tblAdditions.Name = "tblAdditions"
        Me.tblAdditions.NoRefresh = False
        Me.tblAdditions.Size = New System.Drawing.Size(960, 304)
        Me.tblAdditions.TabIndex = 2
        Me.tblAdditions.TableStyle = DorleVo.DmsTable.Style.TextOnly
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.DmsButton1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Location = New System.Drawing.Point(0, 400)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1008, 104)
        Me.Panel1.TabIndex = 2
        '
        'DmsButton1
        '
        Me.DmsButton1.BackColor = System.Drawing.Color.MediumBlue
        Me.DmsButton1.DefaultButton = False
        Me.DmsButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DmsButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsButton1.ForeColor = System.Drawing.Color.White
        Me.DmsButton1.Location = New System.Drawing.Point(16, 40)
        Me.DmsButton1.Name = "DmsButton1"
        Me.DmsButton1.Size = New System.Drawing.Size(192, 24)
        Me.DmsButton1.TabIndex = 4
        Me.DmsButton1.Text = "Run Overnight Selection Program"
        Me.DmsButton1.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(224, 24)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Utilities"
        '
        'Dmsdelete
        '
        Me.Dmsdelete.BackColor = System.Drawing.Color.MediumBlue
        Me.Dmsdelete.DefaultButton = True
        Me.Dmsdelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Dmsdelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dmsdelete.ForeColor = System.Drawing.Color.White
        Me.Dmsdelete.Location = New System.Drawing.Point(885, 286)
        Me.Dmsdelete.Name = "Dmsdelete"
        Me.Dmsdelete.Size = New System.Drawing.Size(83, 24)
        Me.Dmsdelete.TabIndex = 5
        Me.Dmsdelete.Text = "Delete"
        Me.Dmsdelete.UseVisualStyleBackColor = False
        '
        'TabMaintenance
        '
        Me.TabMaintenance.Controls.Add(Me.DmsMaint)
        Me.TabMaintenance.Controls.Add(Me.Dmsdelete)
        Me.TabMaintenance.Location = New System.Drawing.Point(4, 22)
        Me.TabMaintenance.Name = "TabMaintenance"
        Me.TabMaintenance.Padding = New System.Windows.Forms.Padding(3)
        Me.TabMaintenance.Size = New System.Drawing.Size(976, 318)
        Me.TabMaintenance.TabIndex = 2
        Me.TabMaintenance.Text = "System Maintenance"
        '
        'DmsMaint
        '
        Me.DmsMaint.AllowManualSort = False
        Me.DmsMaint.AllowMultiSelect = False
        Me.DmsMaint.Backcolor = System.Drawing.Color.Empty
        Me.DmsMaint.Checked = True
        Me.DmsMaint.Cols = 10
        Me.DmsMaint.ColumnAutoSize = True
        Me.DmsMaint.DmsDataControl = Nothing
        Me.DmsMaint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DmsMaint.Location = New System.Drawing.Point(6, 6)
        Me.DmsMaint.Name = "DmsMaint"
        Me.DmsMaint.NoRefresh = False
        Me.DmsMaint.Size = New System.Drawing.Size(962, 275)
        Me.DmsMaint.TabIndex = 6
        Me.DmsMaint.TableStyle = DorleVo.DmsTable.Style.TextOnly
        '
        'frmMimetoQuickTools
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1008, 546)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pnlIntegrity)
        Me.Name = "frmMimetoQuickTools"
        Me.Text = "Aftersales Contact Management - Quick Tools"
        Me.Controls.SetChildIndex(Me.pnlIntegrity, 0)
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.pnlIntegrity.ResumeLayout(False)
        Me.tabIntegrity.ResumeLayout(False)
        Me.tabPgStatus.ResumeLayout(False)
        Me.tabPgOvernight.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TabMaintenance.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
