<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAutotraderLeadsAPI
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grdLeads = New DevExpress.XtraGrid.GridControl()
        Me.gvLeads = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.grdMessages = New DevExpress.XtraGrid.GridControl()
        Me.gvMessages = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtMessage = New DevExpress.XtraEditors.MemoEdit()
        Me.btnSend = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.cboStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnStatus = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.grdLeads, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvLeads, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdMessages, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gvMessages, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMessage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdLeads
        '
        Me.grdLeads.Location = New System.Drawing.Point(9, 9)
        Me.grdLeads.MainView = Me.gvLeads
        Me.grdLeads.Name = "grdLeads"
        Me.grdLeads.Size = New System.Drawing.Size(982, 260)
        Me.grdLeads.TabIndex = 0
        Me.grdLeads.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvLeads})
        '
        'gvLeads
        '
        Me.gvLeads.GridControl = Me.grdLeads
        Me.gvLeads.Name = "gvLeads"
        '
        'grdMessages
        '
        Me.grdMessages.Location = New System.Drawing.Point(9, 279)
        Me.grdMessages.MainView = Me.gvMessages
        Me.grdMessages.Name = "grdMessages"
        Me.grdMessages.Size = New System.Drawing.Size(982, 200)
        Me.grdMessages.TabIndex = 1
        Me.grdMessages.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.gvMessages})
        '
        'gvMessages
        '
        Me.gvMessages.GridControl = Me.grdMessages
        Me.gvMessages.Name = "gvMessages"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 492)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "Message"
        '
        'txtMessage
        '
        Me.txtMessage.Location = New System.Drawing.Point(70, 489)
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.Size = New System.Drawing.Size(760, 60)
        Me.txtMessage.TabIndex = 3
        '
        'btnSend
        '
        Me.btnSend.Location = New System.Drawing.Point(841, 489)
        Me.btnSend.Name = "btnSend"
        Me.btnSend.Size = New System.Drawing.Size(150, 23)
        Me.btnSend.TabIndex = 4
        Me.btnSend.Text = "Send Message"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(12, 564)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(31, 13)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "Status"
        '
        'cboStatus
        '
        Me.cboStatus.Location = New System.Drawing.Point(70, 561)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Size = New System.Drawing.Size(200, 20)
        Me.cboStatus.TabIndex = 6
        '
        'btnStatus
        '
        Me.btnStatus.Location = New System.Drawing.Point(280, 559)
        Me.btnStatus.Name = "btnStatus"
        Me.btnStatus.Size = New System.Drawing.Size(150, 23)
        Me.btnStatus.TabIndex = 7
        Me.btnStatus.Text = "Update Status"
        '
        'frmAutotraderLeadsAPI
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 600)
        Me.Controls.Add(Me.btnStatus)
        Me.Controls.Add(Me.cboStatus)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.btnSend)
        Me.Controls.Add(Me.txtMessage)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.grdMessages)
        Me.Controls.Add(Me.grdLeads)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmAutotraderLeadsAPI"
        Me.Text = "AutoTrader Leads API"
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.grdLeads, 0)
        Me.Controls.SetChildIndex(Me.grdMessages, 0)
        Me.Controls.SetChildIndex(Me.LabelControl1, 0)
        Me.Controls.SetChildIndex(Me.txtMessage, 0)
        Me.Controls.SetChildIndex(Me.btnSend, 0)
        Me.Controls.SetChildIndex(Me.LabelControl2, 0)
        Me.Controls.SetChildIndex(Me.cboStatus, 0)
        Me.Controls.SetChildIndex(Me.btnStatus, 0)
        CType(Me.grdLeads, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvLeads, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdMessages, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gvMessages, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMessage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdLeads As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvLeads As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents grdMessages As DevExpress.XtraGrid.GridControl
    Friend WithEvents gvMessages As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtMessage As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnSend As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnStatus As DevExpress.XtraEditors.SimpleButton
End Class
