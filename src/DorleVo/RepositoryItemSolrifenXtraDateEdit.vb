' Ties the editor name SolrifenXtraDateEdit to DmsXtraDateEdit, this settings class, the standard
' date-edit view info and a button-edit painter by adding an entry to the DevExpress default
' editor registry. The shared constructor performs that registration, and EditorTypeName returns
' the same name, so the grid and designer can resolve editors built from this item. No settings of
' its own are added.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Drawing
Imports DevExpress.XtraEditors.Registrator
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.ViewInfo
Imports System.ComponentModel
Imports System.Drawing.Design

<UserRepositoryItem("RegisterSolrifenXtraDateEdit")>
Public Class RepositoryItemDmsXtraDateEdit
    Inherits RepositoryItemDateEdit
    Friend Const SolrifenXtraDateEditName As String = "SolrifenXtraDateEdit"
    ''' <summary>
    ''' Runs once before first use, so the SolrifenXtraDateEdit name is registered before
    ''' EditorTypeName is looked up.
    ''' </summary>
    Shared Sub New()
        RegisterAlphaBlendDateEdit()
    End Sub
    Public Sub New()
    End Sub
    Public Overrides ReadOnly Property EditorTypeName() As String
        Get
            Return SolrifenXtraDateEditName
        End Get
    End Property

    Public Shared Sub RegisterAlphaBlendDateEdit()
        EditorRegistrationInfo.Default.Editors.Add(New EditorClassInfo(SolrifenXtraDateEditName,
            GetType(DmsXtraDateEdit), GetType(RepositoryItemDmsXtraDateEdit),
            GetType(DateEditViewInfo),
            New ButtonEditPainter(), True))
    End Sub

    Public Overrides Sub Assign(ByVal item As RepositoryItem)
        MyBase.Assign(item)
        BeginUpdate()
        Try
            ' The cast throws InvalidCastException when item is another repository type, after the
            ' base settings have already been copied; the Finally block still calls EndUpdate.
            Dim source As RepositoryItemDmsXtraDateEdit = CType(item, RepositoryItemDmsXtraDateEdit)

        Finally
            EndUpdate()
        End Try
    End Sub
End Class
