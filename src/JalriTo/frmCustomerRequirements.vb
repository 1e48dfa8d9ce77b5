' Edits one "Requirement" record for the customer id passed to the constructor, which opens that
' record for update. Load and every make, model or clear change run populatedata, which points the
' Model lookup at the current make. Changing the make or model blanks the fields that follow it in
' the record. Closing writes the record back unless Cancel ran first, which releases it instead.
Imports TalvoTia
Imports DorleVo


Public Class frmCustomerRequirements
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Key of the record opened in the constructor.
    ''' </summary>
    Dim customerid As String
    Public Sub New(ByVal custid As String)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        customerid = custid
        dms.CreateRecord("Requirement", "VEHICLES.WANTED", customerid, clsDmsData.ReadAction.UPDATE)
    End Sub

#Region "Event Handlers"
    ''' <summary>
    ''' Set only by Cancel, so the Closing handler skips writing.
    ''' </summary>
    Private _Cancel As Boolean
    ''' <summary>
    ''' Field 2 as it stood at the last populatedata, so Model_Validated can tell whether the model
    ''' changed.
    ''' </summary>
    Private _LoadedModel As String = ""
    Private Sub frmCustomerRequirements_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            If _Cancel Then Exit Sub
            ' Fills field 14 with clsDmsData.Date() only when field 0 has a value and field 14 is
            ' still empty, so an existing value is kept.
            If dms.data("Requirement", 1, 0, 0) <> "" And dms.data("Requirement", 1, 14, 0) = "" Then dms.data("Requirement", 1, 14, 0) = clsDmsData.Date()
            dms.WriteRecord("Requirement")
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerRequirements.frmCustomerRequirements_Closing - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmCustomerRequirements_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            populatedata()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerRequirements.frmCustomerRequirements_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub populatedata()
        Try
            ' Suppresses dms events while fields and lookups are set here, and re-enables them
            ' after.
            dms.NoEvents = True
            _LoadedModel = dms.data("Requirement", 1, 2, 0)
            If dms.data("Requirement", 1, 1, 0) <> "" Then
                Model.IsLoaded = True 'This ensures that we don't wipe out the selection since we will wipe out the lookup after making changes
                Model.LookupItemName = dms.data("Requirement", 1, 1, 0) & ".MODELS"
                Model.Enabled = True
            End If
            If dms.data("Requirement", 1, 2, 0) <> "" Then
                Dim modelKey As String = dms.data("Requirement", 1, 1, 0) & "." & dms.data("Requirement", 1, 2, 0) & "."
            End If
            dms.NoEvents = False
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerRequirements.populatedata - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub Make_Validated(sender As Object, e As EventArgs) Handles Make.Validated
        Try
            ' The make counts as unchanged when field 1 equals the text before the first dot of
            ' the Model lookup name, e.g. "FORD" against "FORD.MODELS". Otherwise fields 2 to 10
            ' are blanked.
            If dms.data("Requirement", 1, 1, 0) = Model.LookupItemName.Split("."c)(0) Then Exit Sub
            For a As Integer = 2 To 10
                dms.data("Requirement", 1, a, 0) = ""
            Next
            populatedata()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerRequirements.Make_Validated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub Model_Validated(sender As Object, e As EventArgs) Handles Model.Validated
        Try
            ' Leaves fields 1 and 2 alone and blanks fields 3 to 10, unless both make and model
            ' match what populatedata last loaded.
            If dms.data("Requirement", 1, 1, 0) = Model.LookupItemName.Split("."c)(0) And dms.data("Requirement", 1, 2, 0) = _LoadedModel Then Exit Sub
            For a As Integer = 3 To 10
                dms.data("Requirement", 1, a, 0) = ""
            Next
            populatedata()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerRequirements.Model_Validated - Error: " & ex.Message, Nothing)
        End Try
    End Sub
#End Region

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        Try
            ' With field 0 empty, the Closing handler no longer fills field 14.
            dms.data("Requirement", 1, 0, 0) = ""
            populatedata()
            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerRequirements.btnClear_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Must run before the form closes, or Closing still writes the record.
    ''' </summary>
    Public Sub Cancel()
        Try
            _Cancel = True
            dms.ReleaseRecord("Requirement")
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerRequirements.Cancel - Error: " & ex.Message, Nothing)
        End Try
    End Sub


End Class
