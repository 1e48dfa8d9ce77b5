' A DevExpress wait form that copies each caption and description it is given onto its progress
' panel; any error raised while building or updating it is logged, not rethrown.
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraWaitForm

Public Class WaitForm1

    Public Sub New()
        Try
            InitializeComponent()
            ' AutoHeight lets the panel set its own height to fit its text.
            progressPanel1.AutoHeight = True
        Catch ex As Exception
            clsDmsData.LogError("WaitForm1_New - Error: " & ex.Message)
        End Try
    End Sub

    Public Overrides Sub SetCaption(ByVal caption As String)
        Try
            MyBase.SetCaption(caption)
            progressPanel1.Caption = caption
        Catch ex As Exception
            clsDmsData.LogError("WaitForm1_SetCaption - Error: " & ex.Message)
        End Try
    End Sub

    Public Overrides Sub SetDescription(ByVal description As String)
        Try
            MyBase.SetDescription(description)
            progressPanel1.Description = description
        Catch ex As Exception
            clsDmsData.LogError("WaitForm1_SetDescription - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Nothing here branches on cmd, so every command, including WaitFormCommand values, gets only
    ''' the base handling.
    ''' </summary>
    Public Overrides Sub ProcessCommand(cmd As [Enum], arg As Object)
        Try
            MyBase.ProcessCommand(cmd, arg)
        Catch ex As Exception
            clsDmsData.LogError("WaitForm1_ProcessCommand - Error: " & ex.Message)
        End Try

    End Sub

    Public Enum WaitFormCommand
        SomeCommandId
    End Enum
End Class
