' Ties the editor name SolrifenXtraTextEdit to DmsXtraTextEdit, this settings class, the standard
' text-edit view info and the text-edit painter by adding an entry to the DevExpress default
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

<UserRepositoryItem("RegisterSolrifenXtraTextEdit")>
Public Class RepositoryItemDmsXtraTextEdit
    Inherits RepositoryItemTextEdit
    Friend Const SolrifenXtraTextEditName As String = "SolrifenXtraTextEdit"
    ''' <summary>
    ''' Runs once before first use, so the SolrifenXtraTextEdit name is registered before
    ''' EditorTypeName is looked up.
    ''' </summary>
    Shared Sub New()
        RegisterAlphaBlendTextEdit()
    End Sub
    Public Sub New()
    End Sub
    Public Overrides ReadOnly Property EditorTypeName() As String
        Get
            Return SolrifenXtraTextEditName
        End Get
    End Property

    Public Shared Sub RegisterAlphaBlendTextEdit()
        EditorRegistrationInfo.Default.Editors.Add(New EditorClassInfo(SolrifenXtraTextEditName,
            GetType(DmsXtraTextEdit), GetType(RepositoryItemDmsXtraTextEdit),
            GetType(TextEditViewInfo),
            New TextEditPainter(), True))
    End Sub

    Public Overrides Sub Assign(ByVal item As RepositoryItem)
        MyBase.Assign(item)
        BeginUpdate()
        Try
            ' The cast throws InvalidCastException when item is another repository type, after the
            ' base settings have already been copied; the Finally block still calls EndUpdate.
            Dim source As RepositoryItemDmsXtraTextEdit = CType(item, RepositoryItemDmsXtraTextEdit)

        Finally
            EndUpdate()
        End Try
    End Sub
End Class
