Imports DorleVo.clsDmsData
Public Class frmFieldMapping
    Public isAdd As Boolean
    Public id As Integer
    Private FieldName As String
    Private KeyName As String
    ''' <summary>
    ''' fieldId is the 1-based position of the mapping in Fields attributes 31 and 32, read only
    ''' when editing.
    ''' </summary>
    Public Sub New(add As Boolean, Optional ByVal fieldId As Integer = 0, Optional ByVal fName As String = "", Optional kName As String = "")
        isAdd = add
        id = fieldId
        FieldName = fName
        KeyName = kName
        InitializeComponent()
    End Sub

    Private Sub frmFieldMapping_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("tmp")
            dms.createrecord("Fields", "PARAMETERS", "FORCE24.SETUP", ReadAction.FirstTime)
            dms.createrecord("FieldOptions", "DMS.TEXT", "FORCE24.FIELDS", ReadAction.FirstTime)
        Catch ex As Exception
            ' Leaves an empty Fields record so saving still has one to write into.
            dms.CreateRecordOnly("Fields")
        End Try
        PopulateDropdown()

        ' If we are editing, populate the fields
        If isAdd = False Then
            populateData()
        End If
    End Sub

    Private Sub PopulateDropdown()
        Dim count = dms.Dcount("FieldOptions", 1)

        ' Temporary lists to store options and their base strings
        Dim options As New List(Of String)
        Dim largeString As New List(Of String)

        ' Loop through each record
        For i As Integer = 1 To count
            Dim data As String = dms.data("FieldOptions", 1, i)
            If Not String.IsNullOrEmpty(data) Then
                options.Add(data)
                largeString.Add(data)
            End If
        Next

        ' Set the DmsLookup properties
        ddlNavigatorNames.Description = options.ToArray()
        ddlNavigatorNames.Value = largeString.ToArray()
    End Sub
    Private Sub populateData()
        ' tmp attribute 1 backs ddlNavigatorNames and attribute 2 backs Force24Key, per their Amc
        ' settings.
        dms.Data("tmp", 1) = FieldName
        dms.Data("tmp", 2) = KeyName
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' If we are adding this is the process
        If isAdd Then
            AddNewMapping()
            If dms.Data("tmp", 1) = Nothing Or dms.Data("tmp", 2) = Nothing Then Return
        Else
            UpdateExistingMapping()
        End If
        ' Runs after either path, except after the empty-field message, so the dialog writes
        ' Fields and closes.
        SaveMapping()
    End Sub
    ''' <summary>
    ''' Add new field mapping
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AddNewMapping()
        If dms.Data("tmp", 1) = Nothing Or dms.Data("tmp", 2) = Nothing Then
            DmsMsgbox("Cannot save empty fields", MsgBoxStyle.Exclamation, "Text box's are empty")
        Else
            ' Appends after the last value. For example, three existing mappings put the new pair
            ' at position 4.
            Dim contGridCount As Integer = dms.Dcount("Fields", 31) + 1
            dms.Data("Fields", 31, contGridCount) = dms.Data("tmp", 1)
            dms.Data("Fields", 32, contGridCount) = dms.Data("tmp", 2)
        End If
    End Sub
    ''' <summary>
    ''' Updates already existing field mapping
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub UpdateExistingMapping()

        ' Blanking the external name removes the mapping, deleting position id from both 31 and 32
        ' so the two stay aligned by position.
        If dms.Data("tmp", 2) = Nothing Then
            dms.Delete("Fields", 31, id)
            dms.Delete("Fields", 32, id)
        Else
            dms.Data("Fields", 31, id) = dms.Data("tmp", 1)
            dms.Data("Fields", 32, id) = dms.Data("tmp", 2)
        End If
    End Sub

    Private Sub SaveMapping()
        dms.WriteRecord("Fields")
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
End Class
