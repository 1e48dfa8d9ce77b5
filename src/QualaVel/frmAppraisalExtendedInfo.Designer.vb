<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAppraisalExtendedInfo
    Inherits TalvoTia.frmDmsBase

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents lblHead As DorleVo.DmsLabel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAppraisalExtendedInfo))
        lblHead = New DorleVo.DmsLabel()
        TextBox1 = New System.Windows.Forms.TextBox()
        SuspendLayout()
        ' 
        ' StatusBar1
        ' 
        StatusBar1.Location = New Point(0, 388)
        StatusBar1.Size = New Size(1016, 24)
        ' 
        ' imgIcons
        ' 
        imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), ImageListStreamer)
        imgIcons.Images.SetKeyName(0, "")
        imgIcons.Images.SetKeyName(1, "")
        imgIcons.Images.SetKeyName(2, "")
        imgIcons.Images.SetKeyName(3, "")
        imgIcons.Images.SetKeyName(4, "")
        imgIcons.Images.SetKeyName(5, "")
        imgIcons.Images.SetKeyName(6, "")
        imgIcons.Images.SetKeyName(7, "")
        imgIcons.Images.SetKeyName(8, "")
        imgIcons.Images.SetKeyName(9, "")
        imgIcons.Images.SetKeyName(10, "")
        imgIcons.Images.SetKeyName(11, "")
        imgIcons.Images.SetKeyName(12, "")
        imgIcons.Images.SetKeyName(13, "")
        imgIcons.Images.SetKeyName(14, "")
        imgIcons.Images.SetKeyName(15, "")
        imgIcons.Images.SetKeyName(16, "")
        imgIcons.Images.SetKeyName(17, "")
        imgIcons.Images.SetKeyName(18, "")
        imgIcons.Images.SetKeyName(19, "")
        imgIcons.Images.SetKeyName(20, "")
        imgIcons.Images.SetKeyName(21, "")
        imgIcons.Images.SetKeyName(22, "")
        ' 
        ' lblHead
        ' 
        lblHead.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        lblHead.Appearance.BackColor = Color.OldLace
        lblHead.Appearance.Font = New Font("Consolas", 11F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        lblHead.Appearance.Options.UseBackColor = True
        lblHead.Appearance.Options.UseFont = True
        lblHead.FlatStyle = FlatStyle.Flat
        lblHead.ImageAlign = Nothing
        lblHead.Location = New Point(0, 0)
        lblHead.Name = "lblHead"
        lblHead.Size = New Size(48, 18)
        lblHead.TabIndex = 0
        lblHead.Text = "Label1"
        lblHead.TextAlign = "MiddleCenter"
        ' 
        ' TextBox1
        ' 
        TextBox1.BackColor = Color.Azure
        TextBox1.BorderStyle = BorderStyle.FixedSingle
        TextBox1.Font = New Font("Consolas", 9F, FontStyle.Regular, GraphicsUnit.Point, CByte(0))
        TextBox1.Location = New Point(0, 32)
        TextBox1.Multiline = True
        TextBox1.Name = "TextBox1"
        TextBox1.ReadOnly = True
        TextBox1.Size = New Size(1016, 352)
        TextBox1.TabIndex = 1
        TextBox1.Text = "TextBox1"
        ' 
        ' frmAppraisalExtendedInfo
        ' 
        Appearance.Options.UseFont = True
        AutoScaleBaseSize = New Size(5, 13)
        ClientSize = New Size(1018, 411)
        Controls.Add(TextBox1)
        Controls.Add(lblHead)
        FormBorderStyle = FormBorderStyle.FixedSingle
        Name = "frmAppraisalExtendedInfo"
        Text = "Vehicle Appraisal - Extended Information"
        Controls.SetChildIndex(lblHead, 0)
        Controls.SetChildIndex(TextBox1, 0)
        Controls.SetChildIndex(StatusBar1, 0)
        ResumeLayout(False)
        PerformLayout()
    End Sub
End Class
