<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmStimulsoftViewPrint
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Print As System.Windows.Forms.ToolBarButton
    Friend WithEvents Email As System.Windows.Forms.ToolBarButton
    Friend WithEvents Fax As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents ZoomIn As System.Windows.Forms.ToolBarButton
    Friend WithEvents ZoomOut As System.Windows.Forms.ToolBarButton
    Friend WithEvents ToolBarButton2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents frmClose As System.Windows.Forms.ToolBarButton
    Friend WithEvents NextPage As System.Windows.Forms.ToolBarButton
    Friend WithEvents StiViewerControl1 As Stimulsoft.Report.Viewer.StiViewerControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Email = New System.Windows.Forms.ToolBarButton()
        Me.Fax = New System.Windows.Forms.ToolBarButton()
        Me.frmClose = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton1 = New System.Windows.Forms.ToolBarButton()
        Me.ZoomIn = New System.Windows.Forms.ToolBarButton()
        Me.ZoomOut = New System.Windows.Forms.ToolBarButton()
        Me.ToolBarButton2 = New System.Windows.Forms.ToolBarButton()
        Me.PrevPage = New System.Windows.Forms.ToolBarButton()
        Me.NextPage = New System.Windows.Forms.ToolBarButton()
        Me.StiViewerControl1 = New Stimulsoft.Report.Viewer.StiViewerControl()
        Me.SuspendLayout()
        ' 
        ' Email
        ' 
        Me.Email.ImageIndex = 1
        Me.Email.Name = "Email"
        Me.Email.Tag = "1"
        Me.Email.Text = "Email"
        Me.Email.ToolTipText = "Email"
        ' 
        ' Fax
        ' 
        Me.Fax.ImageIndex = 2
        Me.Fax.Name = "Fax"
        Me.Fax.Tag = "2"
        Me.Fax.Text = "Fax"
        Me.Fax.ToolTipText = "Fax"
        ' 
        ' frmClose
        ' 
        Me.frmClose.ImageIndex = 3
        Me.frmClose.Name = "frmClose"
        Me.frmClose.Tag = "3"
        Me.frmClose.Text = "Close"
        Me.frmClose.ToolTipText = "Close"
        ' 
        ' ToolBarButton1
        ' 
        Me.ToolBarButton1.Name = "ToolBarButton1"
        Me.ToolBarButton1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.ToolBarButton1.Tag = "4"
        ' 
        ' ZoomIn
        ' 
        Me.ZoomIn.Name = "ZoomIn"
        Me.ZoomIn.Tag = "5"
        Me.ZoomIn.Text = "Zoom +"
        Me.ZoomIn.ToolTipText = "Zoom In"
        ' 
        ' ZoomOut
        ' 
        Me.ZoomOut.Name = "ZoomOut"
        Me.ZoomOut.Tag = "6"
        Me.ZoomOut.Text = "Zoom -"
        Me.ZoomOut.ToolTipText = "Zoom -"
        ' 
        ' ToolBarButton2
        ' 
        Me.ToolBarButton2.Name = "ToolBarButton2"
        Me.ToolBarButton2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.ToolBarButton2.Tag = "7"
        ' 
        ' PrevPage
        ' 
        Me.PrevPage.Name = "PrevPage"
        Me.PrevPage.Tag = "8"
        Me.PrevPage.Text = "Previous Page"
        ' 
        ' NextPage
        ' 
        Me.NextPage.Name = "NextPage"
        Me.NextPage.Tag = "9"
        Me.NextPage.Text = "Next Page"
        ' 
        ' StiViewerControl1
        ' 
        Me.StiViewerControl1.AllowDrop = True
        Me.StiViewerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StiViewerControl1.Location = New System.Drawing.Point(0, 0)
        Me.StiViewerControl1.Name = "StiViewerControl1"
        Me.StiViewerControl1.Report = Nothing
        Me.StiViewerControl1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StiViewerControl1.ShowZoom = True
        Me.StiViewerControl1.Size = New System.Drawing.Size(800, 600)
        Me.StiViewerControl1.TabIndex = 0
        ' 
        ' frmStimulsoftViewPrint
        ' 
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(800, 600)
        Me.Controls.Add(Me.StiViewerControl1)
        Me.Name = "frmStimulsoftViewPrint"
        Me.Text = "Print Viewer"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents PrevPage As System.Windows.Forms.ToolBarButton
End Class
