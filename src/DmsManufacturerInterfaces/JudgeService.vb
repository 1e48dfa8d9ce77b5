''' <summary>
''' Shows one settings dialog modally and disposes it once closed, even if showing it throws.
''' </summary>
Public Class JudgeService

    Public Sub New()
    End Sub

    Public Sub ShowJudgeService()
        Using _frmJudgeServiceSettings = New JudgeServiceSettings
            _frmJudgeServiceSettings.ShowDialog()
        End Using
    End Sub
End Class
