''' <summary>
''' Controls are built in the designer part; StatusBar1 comes from frmDmsBase.
''' </summary>
Public Class frmPartsSurchargeManagement

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

End Class
