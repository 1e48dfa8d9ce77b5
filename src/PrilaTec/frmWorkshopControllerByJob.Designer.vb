<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWorkshopControllerByJob
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DmsReactControl = New DorleVo.DmsReact()
        Me.SuspendLayout()
        '
        'DmsReactControl
        '
        Me.DmsReactControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DmsReactControl.Location = New System.Drawing.Point(5, 0)
        Me.DmsReactControl.Name = "DmsReactControl"
        Me.DmsReactControl.Size = New System.Drawing.Size(1247, 687)
        Me.DmsReactControl.TabIndex = 2
        '
        'frmWorkshopControllerByJob
        '
        Me.ClientSize = New System.Drawing.Size(1252, 687)
        Me.Controls.Add(Me.DmsReactControl)
        Me.Name = "frmWorkshopControllerByJob"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Workshop Controller"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DmsReactControl As DorleVo.DmsReact

End Class
