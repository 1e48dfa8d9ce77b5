' The members of DmsReport that stood only in SolrifenReport.vb (a repeat of DmsReport's
' declarations under the other spelling, left out of the build): the designer's component list
' and its Dispose, and the page delimiters PopulatePage uses.
Partial Public Class DmsReport

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private Shared ReadOnly RowDelimiter As Char = Chr(254)
    Private Shared ReadOnly ColDelimiter As Char = Chr(253)

End Class
