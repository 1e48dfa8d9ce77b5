Imports DevExpress.XtraPdfViewer
Imports DorleVo

Partial Class frmDisplayProvenance
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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

    Friend WithEvents btnCheck As DorleVo.DmsButton
    Friend WithEvents btnPrint As DorleVo.DmsButton
    Friend WithEvents PdfViewer1 As DevExpress.XtraPdfViewer.PdfViewer
    Friend WithEvents AxWebBrowser2 As System.Windows.Forms.WebBrowser

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough>
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
        btnCheck = New DmsButton()
        btnPrint = New DmsButton()
        AxWebBrowser2 = New WebBrowser()
        PdfViewer1 = New PdfViewer()
        SuspendLayout()
        ' 
        ' btnCheck
        ' 
        btnCheck.DefaultButton = False
        btnCheck.FlatStyle = FlatStyle.Flat
        btnCheck.Location = New Point(616, 520)
        btnCheck.Name = "btnCheck"
        btnCheck.Size = New Size(75, 23)
        btnCheck.TabIndex = 1
        btnCheck.Text = "Check"
        btnCheck.UseVisualStyleBackColor = False
        ' 
        ' btnPrint
        ' 
        btnPrint.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        btnPrint.DefaultButton = False
        btnPrint.FlatStyle = FlatStyle.Flat
        btnPrint.Location = New Point(518, 518)
        btnPrint.Name = "btnPrint"
        btnPrint.Size = New Size(75, 23)
        btnPrint.TabIndex = 2
        btnPrint.Text = "Print"
        btnPrint.UseVisualStyleBackColor = False
        ' 
        ' AxWebBrowser2
        ' 
        AxWebBrowser2.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        AxWebBrowser2.Location = New Point(7, 8)
        AxWebBrowser2.Name = "AxWebBrowser2"
        AxWebBrowser2.Size = New Size(686, 494)
        AxWebBrowser2.TabIndex = 3
        ' 
        ' PdfViewer1
        ' 
        PdfViewer1.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        PdfViewer1.Location = New Point(7, 4)
        PdfViewer1.Name = "PdfViewer1"
        PdfViewer1.Size = New Size(686, 498)
        PdfViewer1.TabIndex = 4
        PdfViewer1.Visible = False
        ' 
        ' frmDisplayProvenance
        ' 
        BorderStyle = BorderStyle.FixedSingle
        Controls.Add(PdfViewer1)
        Controls.Add(AxWebBrowser2)
        Controls.Add(btnPrint)
        Controls.Add(btnCheck)
        Name = "frmDisplayProvenance"
        Size = New Size(702, 550)
        ResumeLayout(False)
    End Sub

End Class
