' MDI base form built on frmDmsBase. Its only action is the Exit menu, which closes the form and
' logs any error through WriteDiagnostics. The toolbar and Load handlers do nothing.
Imports DorleVo
Imports System.Windows.Forms

Public Class frmDmsBaseMdi
    Inherits frmDmsBase

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub tbMenu_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles tbMenu.ButtonClick

    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Try
            Me.Close()

        Catch ex As Exception
            ' Exceptions raised by closing handlers during Close are logged here instead of
            ' reaching the menu.
            WriteDiagnostics("frmDmsBaseMdi_mnuExit_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmDmsBaseMdi_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
