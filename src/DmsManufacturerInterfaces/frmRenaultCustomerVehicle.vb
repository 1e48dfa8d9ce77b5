''' <summary>
''' Shows a customer-vehicle record in a form and reports each field change to any listener. The
''' constructor stores the passed DynamicArray in dms under the key "CustomerVehicle", and Load then
''' fills the controls from it. Each lookup or text-box change raises UpdateCustomerVehicle with a
''' fixed pair of positions, 7 and one of 2, 3, 5, 6 or 7, along with the value read back at those
''' positions. Any error while reading or raising is written to diagnostics rather than thrown.
''' </summary>
Public Class frmRenaultCustomerVehicle
    ''' <summary>
    ''' amc and vmc carry the two positions as strings, and data carries the value now held there.
    ''' </summary>
    Public Shadows Event UpdateCustomerVehicle(ByVal amc As String, ByVal vmc As String, ByVal data As String)

    Public Sub New(ByVal CustomerVehicle As PrideRel.DynamicArray)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("CustomerVehicle")
        ' Stored here so the record is already present when Load calls RefreshControls.
        dms.record("CustomerVehicle") = CustomerVehicle

    End Sub

    Private Sub frmRenaultCustomerVehicle_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '' THIS IS TO POPULATE ANY DMSTEXTBOXES OR OTHER CONTROLS YOU MAY HAVE ON THIS SCREEN.
        dms.RefreshControls()
    End Sub

    Private Sub DmsTextBox1_DmsUpdated()

    End Sub

    Private Sub DmsTextBox2_DmsUpdated()

    End Sub

    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged
        Try
            ' For example, a DmsLookup1 change raises "7", "6" and the value at 7, 6, 0 of the
            ' record.
            RaiseEvent UpdateCustomerVehicle(CStr(7), CStr(6), dms.data("CustomerVehicle", 7, 6, 0))
        Catch ex As Exception
            ' Handlers run synchronously, so an exception from a listener is also caught, logged
            ' and swallowed here.
            WriteDiagnostics("frmRenaultCustomerVehicle_DmsLookup1_DmsChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsLookup2_DmsChanged() Handles DmsLookup2.DmsChanged
        Try
            RaiseEvent UpdateCustomerVehicle(CStr(7), CStr(5), dms.data("CustomerVehicle", 7, 5, 0))
        Catch ex As Exception
            WriteDiagnostics("frmRenaultCustomerVehicle_DmsLookup2_DmsChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsLookup3_DmsChanged() Handles DmsLookup3.DmsChanged
        Try
            RaiseEvent UpdateCustomerVehicle(CStr(7), CStr(7), dms.data("CustomerVehicle", 7, 7, 0))
        Catch ex As Exception
            WriteDiagnostics("frmRenaultCustomerVehicle_DmsLookup3_DmsChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Text box 1 maps to second position 3, and text box 2 below maps to position 2.
    ''' </summary>
    Private Sub DmsTextBox1_DmsUpdated_1() Handles DmsTextBox1.DmsUpdated
        Try
            RaiseEvent UpdateCustomerVehicle(CStr(7), CStr(3), dms.data("CustomerVehicle", 7, 3, 0))
        Catch ex As Exception
            WriteDiagnostics("frmRenaultCustomerVehicle_DmsTextBox1_DmsUpdated_1 - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTextBox2_DmsUpdated_1() Handles DmsTextBox2.DmsUpdated
        Try
            RaiseEvent UpdateCustomerVehicle(CStr(7), CStr(2), dms.data("CustomerVehicle", 7, 2, 0))
        Catch ex As Exception
            WriteDiagnostics("frmRenaultCustomerVehicle_DmsTextBox2_DmsUpdated_1 - Error: " & ex.Message, Nothing)
        End Try
    End Sub
End Class
