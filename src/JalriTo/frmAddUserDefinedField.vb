' Dialog for defining a user field. Its public properties read and write slots 1 to 6 of the
' "Data" record held by dms: name, data type, group, field number, lookup name and a numeric
' deleted flag. Data type "L" shows the lookup-name controls, both when DataType is set and when
' DmsLookup1 raises its change event. The edit button then opens frmLookupEdit for the current
' lookup name.
Imports TalvoTia
Imports DevExpress.XtraEditors.Controls
Imports DmsObjects
Imports DorleVo
Public Class frmAddUserDefinedField

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public Property FieldName() As String
        Set(ByVal Value As String)
            dms.set_data("Data", 1, 0, 0, Value)
        End Set
        Get
            Return dms.get_data("Data", 1, 0, 0)
        End Get
    End Property
    Public Property DataType() As String
        Set(ByVal Value As String)
            dms.set_data("Data", 2, 0, 0, Value)
            ' Only the exact value "L" shows the lookup controls; any other code, including empty,
            ' hides them, the same rule the change handler applies.
            If Value = "L" Then
                Me.lblLookupName.Visible = True
                Me.txtLookupName.Visible = True
                Me.btnEditList.Visible = True
            Else
                Me.lblLookupName.Visible = False
                Me.txtLookupName.Visible = False
                Me.btnEditList.Visible = False
            End If
        End Set
        Get
            Return dms.get_data("Data", 2, 0, 0)
        End Get
    End Property
    Public Property Group() As String
        Get
            Return dms.get_data("Data", 3, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.set_data("Data", 3, 0, 0, Value)
        End Set
    End Property
    Public Property FieldNo() As String
        Get
            Return dms.get_data("Data", 4, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.set_data("Data", 4, 0, 0, Value)
            ' A non-empty field number disables DmsTextBox3, and nothing here re-enables it if the
            ' number is later cleared.
            If Not Value.IsNullOrEmpty Then
                DmsTextBox3.Enabled = False
            End If
        End Set
    End Property
    Public Property LookUpName() As String
        Get
            Return dms.get_data("Data", 5, 0, 0)
        End Get
        Set(ByVal Value As String)
            dms.set_data("Data", 5, 0, 0, Value)
        End Set
    End Property
    Public Property Deleted() As Integer
        Get
            ' Slot 6 goes through the numeric accessors, unlike the string slots 1 to 5.
            Return dms.get_datanumeric("Data", 6, 0, 0)
        End Get
        Set(ByVal Value As Integer)
            dms.set_datanumeric("Data", 6, 0, 0, Value)
        End Set
    End Property
    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged
        If dms.get_data("Data", 2, 0, 0) = "L" Then
            Me.lblLookupName.Visible = True
            Me.txtLookupName.Visible = True
            Me.btnEditList.Visible = True
            ' Defaults the lookup name to the field name only when it is blank, e.g. field
            ' "Colour" with no lookup name gets lookup "Colour"; an existing lookup name is kept.
            If dms.get_data("Data", 5, 0, 0) = "" Then dms.set_data("Data", 5, 0, 0, dms.get_data("Data", 1, 0, 0))
        Else
            Me.lblLookupName.Visible = False
            Me.txtLookupName.Visible = False
            Me.btnEditList.Visible = False
        End If
    End Sub

    Private Sub BtnEditList_Click(sender As Object, e As EventArgs) Handles btnEditList.Click
        Try
            Using myForm As New frmLookupEdit(Me.LookUpName)
                myForm.ShowDialog()
            End Using
        Catch ex As Exception
            ' Errors from opening the lookup editor are logged with their message and not
            ' rethrown, so this dialog stays open.
            WriteDiagnostics("JalriTo.frmAddUserDefinedField.btnEditList_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
