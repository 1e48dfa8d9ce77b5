Imports DevExpress.XtraSplashScreen

Partial Public Class DmsWaitForm
    Inherits SplashScreen

    #Region "Enums"

    Public Enum SplashScreenCommand
        SetStatus
    End Enum

    #End Region

    Public Sub New()
        ' This call is required by designer.

        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Every command, SetStatus included, goes to the base splash screen first.
    ''' </summary>
    Public Overrides Sub ProcessCommand(ByVal cmd As [Enum], ByVal arg As Object)
        MyBase.ProcessCommand(cmd, arg)
        Select Case CType(cmd, SplashScreenCommand)

        End Select
    End Sub
End Class
