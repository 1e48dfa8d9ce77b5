<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewMarketingBuildSelectCustomerForm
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

    Friend WithEvents Label1 As DorleVo.DmsLabel
    Friend WithEvents btnSearch As DorleVo.DmsButton

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewMarketingBuildSelectCustomerForm))
        Me.Label1 = New DorleVo.DmsLabel()
        Me.btnSearch = New DorleVo.DmsButton()
        Me.SuspendLayout()
        '
        'StatusBar1
        '
        Me.StatusBar1.Location = New System.Drawing.Point(0, 176)
        Me.StatusBar1.Size = New System.Drawing.Size(656, 24)
        '
        'imgIcons
        '
        Me.imgIcons.ImageStream = CType(resources.GetObject("imgIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgIcons.Images.SetKeyName(0, "")
        Me.imgIcons.Images.SetKeyName(1, "Exclamation.png")
        Me.imgIcons.Images.SetKeyName(2, "Blue_css.GIF")
        Me.imgIcons.Images.SetKeyName(3, "down.gif")
        Me.imgIcons.Images.SetKeyName(4, "mnuBizBookings.gif")
        Me.imgIcons.Images.SetKeyName(5, "6.gif")
        Me.imgIcons.Images.SetKeyName(6, "7.gif")
        Me.imgIcons.Images.SetKeyName(7, "8.gif")
        Me.imgIcons.Images.SetKeyName(8, "9.gif")
        Me.imgIcons.Images.SetKeyName(9, "10.gif")
        Me.imgIcons.Images.SetKeyName(10, "11.gif")
        Me.imgIcons.Images.SetKeyName(11, "12.gif")
        Me.imgIcons.Images.SetKeyName(12, "13.gif")
        Me.imgIcons.Images.SetKeyName(13, "14.gif")
        Me.imgIcons.Images.SetKeyName(14, "15.gif")
        Me.imgIcons.Images.SetKeyName(15, "16.gif")
        Me.imgIcons.Images.SetKeyName(16, "17.gif")
        Me.imgIcons.Images.SetKeyName(17, "18.gif")
        Me.imgIcons.Images.SetKeyName(18, "19.gif")
        Me.imgIcons.Images.SetKeyName(19, "20.gif")
        Me.imgIcons.Images.SetKeyName(20, "21.gif")
        Me.imgIcons.Images.SetKeyName(21, "22.gif")
        Me.imgIcons.Images.SetKeyName(22, "23.gif")
        '
        'Label1
        '
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.ImageAlign = Nothing
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Label1"
        Me.Label1.TextAlign = Nothing
        '
        'btnSearch
        '
        Me.btnSearch.DefaultButton = False
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSearch.Location = New System.Drawing.Point(280, 16)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 23)
        Me.btnSearch.TabIndex = 7
        Me.btnSearch.Text = "Search"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'frmNewMarketingBuildSelectCustomerForm
        '
        Me.Appearance.Options.UseFont = True
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(656, 200)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmNewMarketingBuildSelectCustomerForm"
        Me.Text = ""
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.StatusBar1, 0)
        Me.Controls.SetChildIndex(Me.btnSearch, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
