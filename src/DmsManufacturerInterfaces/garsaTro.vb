''' <summary>
''' Shows the garsaTro setup or demo setup form modally, then disposes it and ignores any error from
''' Dispose.
''' </summary>
Public Class garsaTro

    Public Sub New()

        'Do Nothing

    End Sub

    Public Sub Setup()

        Dim frm As New frmeGMSetup

        frm.ShowDialog()

        Try
            frm.Dispose()
        Catch
        Finally
            frm = Nothing
        End Try

    End Sub

    Public Sub DemoSetup()

        Dim frm As New frmeGMDemoSetup

        frm.ShowDialog()

        Try
            frm.Dispose()
        Catch
        Finally
            frm = Nothing
        End Try

    End Sub

End Class
