' Provides entry points that each open one modal form, either the parts stock extract or the
' recall settings, and dispose of it after it closes; exceptions are passed as a message to the
' class's own WriteDiagnostics.
Option Explicit On
Option Strict Off

Imports DorleVo.clsDmsData
Imports DorleVo.modVBFixes
Imports System.IO
Imports Newtonsoft.Json


Public Class Hyundai
#Region " Diagnostics "

    Private Sub WriteDiagnostics(ex As String)
    End Sub
#End Region

    ' Hyundai stock prices on financial system to be provided from file
    Public Sub PartsStockFile()
        Try
            Dim frm As New frmHyundaiStock
            frm.ShowDialog()
            ' A form shown with ShowDialog is only hidden when it closes, so it is disposed
            ' explicitly here.
            frm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("Hyundai_PartsStockFile - Error: " & ex.Message)
        End Try
    End Sub

    Public Sub RecallSettings()
        Try
            Dim frm As New frmHyundaiRecalls
            frm.ShowDialog()
            frm.Dispose()
        Catch ex As Exception
            WriteDiagnostics("Hyundai_RecallSettings - Error: " & ex.Message)
        End Try
    End Sub
End Class
