' Provides a memo editor whose pastes drop trailing line breaks. XtraMemoEdit registers the name
' XtraMemoEdit with its settings class RepositoryItemXtraMemoEdit when the editor type is first
' used, and it swaps in MyTextBoxMaskBox as its inner text box. That box intercepts the Windows
' paste message and inserts the trimmed clipboard text itself.
Imports System.ComponentModel.Design.Serialization
Imports System.Windows
Imports System.Drawing.Design
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Drawing
Imports DevExpress.XtraEditors.Registrator
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraEditors

<UserRepositoryItem("RegisterMyMemoEdit")> _
Public Class RepositoryItemXtraMemoEdit
    Inherits RepositoryItemMemoEdit

    Public Const CustomEditName As String = "XtraMemoEdit"
    Public Sub New()
    End Sub


    Public Overrides Sub Assign(ByVal item As RepositoryItem)
        ' Here BeginUpdate wraps the base copy, so change notifications from the copied settings
        ' are batched into one.
        BeginUpdate()
        Try
            MyBase.Assign(item)
        Finally
            EndUpdate()
        End Try
    End Sub

    Public Shared Sub RegisterMyMemoEdit()
        Dim img As System.Drawing.Image = Nothing
        ' Registers with no toolbox image, using the standard memo view info and painter.
        EditorRegistrationInfo.[Default].Editors.Add(New EditorClassInfo(CustomEditName, GetType(XtraMemoEdit), _
            GetType(RepositoryItemXtraMemoEdit), GetType(MemoEditViewInfo), _
            New MemoEditPainter(), True, img))
    End Sub

    ''' <summary>
    ''' Only forwards to RegisterMyMemoEdit.
    ''' </summary>
    Public Shared Sub XtraMemoEdit()
        RegisterMyMemoEdit()
    End Sub
    Public Overrides ReadOnly Property EditorTypeName() As String
        Get
            Return CustomEditName
        End Get
    End Property
End Class


<System.ComponentModel.ToolboxItem(True)> _
Public Class XtraMemoEdit
    Inherits MemoEdit
    ''' <summary>
    ''' Runs before the first XtraMemoEdit is created, so the editor name is registered before any
    ''' instance looks it up.
    ''' </summary>
    Shared Sub New()
        RepositoryItemXtraMemoEdit.RegisterMyMemoEdit()
    End Sub
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Supplies the paste-trimming text box in place of the default one.
    ''' </summary>
    Protected Overrides Function CreateMaskBoxInstance() As DevExpress.XtraEditors.TextBoxMaskBox
        Return New MyTextBoxMaskBox(Me)
    End Function

    Public Overrides ReadOnly Property EditorTypeName() As String
        Get
            Return "XtraMemoEdit"
        End Get
    End Property

    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public Shadows ReadOnly Property Properties() As RepositoryItemXtraMemoEdit
        Get
            ' Returns Nothing when the underlying settings object is not a
            ' RepositoryItemXtraMemoEdit.
            Return TryCast(MyBase.Properties, RepositoryItemXtraMemoEdit)
        End Get
    End Property
End Class
Class MyTextBoxMaskBox
    Inherits DevExpress.XtraEditors.TextBoxMaskBox
    ''' <summary>
    ''' The Windows WM_PASTE message code (0x0302).
    ''' </summary>
    Private Const WM_PASTE As Integer = 770

    Public Sub New(ByVal owner As DevExpress.XtraEditors.TextEdit)
        MyBase.New(owner)
    End Sub

    Protected Overrides Sub WndProc(ByRef msg As System.Windows.Forms.Message)

        ' TrimEnd removes any mix of trailing CR and LF characters, so "abc" followed by two line
        ' breaks pastes as "abc"; every other message goes to the base handler unchanged.
        If msg.Msg = WM_PASTE Then
            Dim str As String = Clipboard.GetText
            str = str.TrimEnd(Environment.NewLine.ToCharArray)
            Me.Paste(str)
        Else
            MyBase.WndProc(msg)
        End If

    End Sub
End Class
