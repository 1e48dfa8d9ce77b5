<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FordVista
    Inherits DmsControlBase

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base Dispose still runs if releasing the component list
        ' throws, so the control's own window handle and base resources are always released.
        Try
            ' The designer creates components only when the form holds a non-visual component, so
            ' it can be Nothing. When disposing is False the call comes from the finalizer, and
            ' other managed objects must not be touched then.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base call comes last so that the child components are released before the
            ' control that owns them.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label56 As Label
    Friend WithEvents DmsTextBox54 As DmsTextBox

#Region "Properties"

    ''' <summary>
    ''' Both fields are Strings declared on one line and start as Nothing until they are assigned.
    ''' Code that reads them must handle Nothing as well as an empty string.
    ''' </summary>
    Private _stockNumber, _dmsRecordName As String

#End Region
End Class
