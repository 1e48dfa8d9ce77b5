''' <summary>
''' No controls beyond the inherited status bar, and the Load handler is empty.
''' </summary>
Public Class frmPopUpLookup
    Inherits DorleVo.frmDmsBase

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub frmPopUpLookup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
