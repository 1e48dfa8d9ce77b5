Imports System.ComponentModel
Imports TalvoTia.frmDmsBase

Partial Public Class frmDmsAssetsMaintainAsset
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Field initializers run right after MyBase.New, so this exists before InitializeComponent and
    ''' before any control events fire.
    ''' </summary>
    Private HPI As MinoZa.Hpi = New MinoZa.Hpi
    Private _isNewItem As Boolean = False
    Private _AssetNo As String = String.Empty
    Private _calculatingFinance As Boolean = False

    'Required by the Windows Form Designer

    ''' <summary>
    ''' Starts True, and the constructor does not clear it.
    ''' </summary>
    Public LoadingInterface As Boolean = True
    Private _PoPopulated As Boolean = False

    Public Sub New()
        MyBase.New()
        ' Written before InitializeComponent, so the entry is logged even if building the controls
        ' throws.
        Me.WriteDiagnostics("1. inside frmDmsMaintainAsset_New()", Nothing)

        ' Set before InitializeComponent so the flag is already False while the designer code
        ' builds and adds the tabs.
        Me.isPopulateTabs = False

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose, not from the finalizer,
        ' where they may already be collected.
        If disposing Then
            ' Stays Nothing when the designer added no components, so it must be checked before
            ' use.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Always called, whether or not disposing is set, so the base form can still release its
        ' own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
