<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SolrifenUserInterfaceEnhancements
    Inherits System.ComponentModel.Component

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

End Class
