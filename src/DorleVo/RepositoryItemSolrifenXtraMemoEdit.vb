' Ties the editor name SolrifenXtraMemoEdit to DmsXtraMemoEdit, this settings class, the standard
' memo view info and the memo painter by adding an entry to the DevExpress default editor
' registry. The shared constructor performs that registration, and EditorTypeName returns the same
' name, so the grid and designer can resolve editors built from this item. No settings of its own
' are added.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Drawing
Imports DevExpress.XtraEditors.Registrator
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.ViewInfo
Imports System.ComponentModel
Imports System.Drawing.Design

<UserRepositoryItem("RegisterSolrifenXtraMemoEdit")>
Public Class RepositoryItemDmsXtraMemoEdit
    Inherits RepositoryItemMemoEdit
    Friend Const SolrifenXtraMemoEditName As String = "SolrifenXtraMemoEdit"
    ''' <summary>
    ''' Runs once before first use, so the SolrifenXtraMemoEdit name is registered before
    ''' EditorTypeName is looked up.
    ''' </summary>
    Shared Sub New()
        RegisterAlphaBlendMemoEdit()
    End Sub
    Public Sub New()
    End Sub
    Public Overrides ReadOnly Property EditorTypeName() As String
        Get
            Return SolrifenXtraMemoEditName
        End Get
    End Property

    Public Shared Sub RegisterAlphaBlendMemoEdit()
        EditorRegistrationInfo.Default.Editors.Add(New EditorClassInfo(SolrifenXtraMemoEditName,
            GetType(DmsXtraMemoEdit), GetType(RepositoryItemDmsXtraMemoEdit),
            GetType(MemoEditViewInfo),
            New MemoEditPainter(), True))
    End Sub

    Public Overrides Sub Assign(ByVal item As RepositoryItem)
        MyBase.Assign(item)
        BeginUpdate()
        Try
            ' The cast throws InvalidCastException when item is another repository type, after the
            ' base settings have already been copied; the Finally block still calls EndUpdate.
            Dim source As RepositoryItemDmsXtraMemoEdit = CType(item, RepositoryItemDmsXtraMemoEdit)

        Finally
            EndUpdate()
        End Try
    End Sub
End Class
