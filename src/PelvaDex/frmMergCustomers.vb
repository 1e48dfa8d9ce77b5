' Designer part of a form built on frmDmsBase. It declares text box and report fields, holds a
' master id and a list of similar ids that are fixed once constructed, and releases its component
' container on disposal.
Imports System.Data.SqlClient
Imports JalriTo
Imports DmsObjects

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMergCustomers
    Inherits TalvoTia.frmDmsBase

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure base disposal still runs if releasing the components throws.
        Try
            ' Components are released only on explicit disposal, not during finalization, and only
            ' if the container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DmsTextBox12 As DorleVo.DmsTextBox
    Friend WithEvents txtTeleWorkNumber As DorleVo.DmsTextBox
    Friend WithEvents txtMasterMobileNumber As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox27 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox25 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox24 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox21 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox19 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox18 As DorleVo.DmsTextBox
    Friend WithEvents DmsTextBox16 As DorleVo.DmsTextBox
    Friend WithEvents tableMasterVehicle As DorleVo.DmsReport
    Friend WithEvents tableSimilarVehicle As DorleVo.DmsReport

    ''' <summary>
    ''' ReadOnly fields can only be assigned in a constructor, but the list's contents can still
    ''' change.
    ''' </summary>
    Private ReadOnly _masterId As String
    Private ReadOnly _similarIds As List(Of String)

End Class
