' Edits one user-defined field through the form's shared dms store, where the field name, data
' type, group, field number and lookup name occupy slots 1 to 5 of the "Data" entry. The
' properties read and write those slots directly. Setting the data type to "L", or a DmsLookup1
' change that leaves slot 2 as "L", shows the lookup-name controls and the edit-list button. Any
' other type hides them. The edit-list button opens a lookup editor for the current lookup name.
#Region "Imports"
Imports DorleVo
Imports DorleVo.DmsTextBox
Imports DorleVo.DmsLookup
Imports DorleVo.DmsAttachments
Imports DorleVo.DmsGrid
#End Region
Public Class frmAddUserDefinedField
    Inherits TalvoTia.frmDmsBase

    Private Sub frmAddUserDefinedField_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Public Property FieldName() As String
        Set(ByVal Value As String)
            dms.data("Data", 1, 0, 0) = Value
        End Set
        Get
            Return dms.data("Data", 1, 0, 0)
        End Get
    End Property
    Public Property DataType() As String
        Set(ByVal Value As String)
            dms.data("Data", 2, 0, 0) = Value
            If Value = "L" Then
                lblLookupName.Visible = True
                txtLookupName.Visible = True
                btnEditList.Visible = True
            Else
                lblLookupName.Visible = False
                txtLookupName.Visible = False
                btnEditList.Visible = False
            End If
        End Set
        Get
            Return dms.data("Data", 2, 0, 0)
        End Get
    End Property

    Public Property Group() As String
        Get
            Return dms.data("Data", 3, 0, 0)
        End Get
        Set(ByVal value As String)
            dms.data("Data", 3, 0, 0) = value
        End Set
    End Property
    Public Property FieldNo() As String
        Get
            Return dms.data("Data", 4, 0, 0)
        End Get
        Set(ByVal value As String)
            dms.data("Data", 4, 0, 0) = value
        End Set
    End Property

    Public Property LookUpName() As String
        Get
            Return dms.data("Data", 5, 0, 0)
        End Get
        Set(ByVal value As String)
            dms.data("Data", 5, 0, 0) = value
        End Set
    End Property

    ''' <summary>
    ''' Reads the type from slot 2 rather than from the event. Unlike the DataType setter, it also
    ''' gives an empty lookup name a default.
    ''' </summary>
    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged
        Try
            If dms.data("Data", 2, 0, 0) = "L" Then
                lblLookupName.Visible = True
                txtLookupName.Visible = True
                btnEditList.Visible = True
                ' For example, a field "Colour" switched to "L" with an empty lookup name gets the
                ' lookup name "Colour". A lookup name that is already set is kept.
                If dms.data("Data", 5, 0, 0) = "" Then
                    dms.data("Data", 5, 0, 0) = dms.data("Data", 1, 0, 0)
                End If
            Else
                lblLookupName.Visible = False
                txtLookupName.Visible = False
                btnEditList.Visible = False
            End If
        Catch ex As Exception
            ' Errors are logged, not rethrown, so the form stays usable.
            WriteDiagnostics("frmAddUserDefinedField_DmsLookup1_DmsChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub btnEditList_Click(sender As Object, e As EventArgs) Handles btnEditList.Click
        Try
            Dim x As New DorleVo.frmLookupEdit(LookUpName)
            x.ShowDialog()
            ' A form shown with ShowDialog is not disposed when it closes, so it is released here.
            x.Dispose()
        Catch ex As Exception
            WriteDiagnostics("frmAddUserDefinedField_btnEditList_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
