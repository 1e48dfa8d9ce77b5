<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DmsCheckButtonTablet
    Inherits DevExpress.XtraEditors.XtraUserControl

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        If (container IsNot Nothing) Then
            container.Add(Me)
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()
    End Sub

    'UserControl overrides dispose to clean up the component list.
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
        Me.CheckButton1 = New DevExpress.XtraEditors.CheckButton()
        Me.CheckButton2 = New DevExpress.XtraEditors.CheckButton()
        Me.SuspendLayout()
        '
        'CheckButton1
        '
        Me.CheckButton1.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.CheckButton1.Appearance.Options.UseFont = True
        Me.CheckButton1.Location = New System.Drawing.Point(0, 0)
        Me.CheckButton1.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.CheckButton1.LookAndFeel.UseDefaultLookAndFeel = True
        Me.CheckButton1.Name = "CheckButton1"
        Me.CheckButton1.Size = New System.Drawing.Size(75, 23)
        Me.CheckButton1.TabIndex = 0
        Me.CheckButton1.Text = "CheckButton1"
        '
        'CheckButton2
        '
        Me.CheckButton2.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.CheckButton2.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(57, Byte), Integer), CType(CType(91, Byte), Integer))
        Me.CheckButton2.Appearance.Options.UseFont = True
        Me.CheckButton2.Appearance.Options.UseForeColor = False
        Me.CheckButton2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.CheckButton2.Location = New System.Drawing.Point(0, 0)
        Me.CheckButton2.LookAndFeel.SkinName = "Office 2013 Light Gray"
        Me.CheckButton2.LookAndFeel.UseDefaultLookAndFeel = True
        Me.CheckButton2.Name = "CheckButton2"
        Me.CheckButton2.Size = New System.Drawing.Size(189, 45)
        Me.CheckButton2.TabIndex = 0
        Me.CheckButton2.Text = "CheckButton2"
        '
        'DmsCheckButtonTablet
        '
        Me.Appearance.Font = New System.Drawing.Font("Segoe UI Light", 17.0!)
        Me.Appearance.Options.UseFont = True
        Me.Controls.Add(Me.CheckButton2)
        Me.Name = "DmsCheckButtonTablet"
        Me.Size = New System.Drawing.Size(189, 45)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CheckButton1 As DevExpress.XtraEditors.CheckButton
    Friend WithEvents CheckButton2 As DevExpress.XtraEditors.CheckButton

End Class
