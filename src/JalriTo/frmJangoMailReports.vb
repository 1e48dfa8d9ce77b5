''' <summary>
''' Email reports form; its layout and icons come from the designer file.
''' </summary>
Public Class frmJangoMailReports

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

End Class
