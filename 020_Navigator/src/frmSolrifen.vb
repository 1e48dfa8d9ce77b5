''' <summary>
''' The main window (named frmDms). Its base logs in, builds the main menu and fills the side panel
''' when it loads; closing it ends the program.
''' </summary>
Public Class frmSolrifen
    Inherits TalvoTia.frmDmsBaseWithMenu

    Public Sub New()
        MyBase.New()
        Me.Name = "frmDms"
        Me.Text = "Navigator"
    End Sub

End Class
