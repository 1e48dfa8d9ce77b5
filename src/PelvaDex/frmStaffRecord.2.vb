Imports DevExpress.XtraTab
Imports TalvoTia
Imports DorleVo.DmsDateFilter
Imports DmsObjects
Imports Navigator.Core.Common
Imports Navigator.Core.Menus.Toolbar

Partial Public Class frmStaffRecord
    Inherits TalvoTia.frmDmsBase

    'Required by the Windows Form Designer

    Private _teamNo As String = ""
    Private _memberNo As String = ""

    Private changed As Integer = 0
    Private isItNew As Boolean = False

    ''' <summary>
    ''' InitializeComponent must run before any code touches the controls. Until then every
    ''' WithEvents field below is Nothing, and no Handles clause is wired.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only release components on an explicit Dispose call. When disposing is False the call
        ' comes from the finalizer, and managed objects may already be gone. components stays
        ' Nothing when the designer created nothing that needs disposing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base disposal runs last and always runs, so the form's own controls and handle are
        ' released even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

End Class
