''' <summary>
''' Shows the contracts menu as a modal dialog, then disposes it.
''' </summary>
Public Class Contracts

    Public Sub DisplayContractMenu()
        Dim menu As New frmContractsMenu
        menu.ShowDialog()
        menu.Dispose()

    End Sub

End Class
