' A dialog that shows the customer's vehicles in a table and hands the chosen vehicle back through
' public fields. The constructor stores the customer id, and the Load event starts the table fill.
' An empty vehicle list closes the dialog as OK at once, leaving both public fields unset. Picking
' a row sets the vehicle id and registration, then closes as OK. The cancel button closes as
' Cancel.
Imports System
Imports System.ComponentModel
Imports System.Windows.Forms

Public Class frmChangeJobVehicle
    Inherits TalvoTia.frmDmsBase

    Dim _customerid As String
    Public _selectedReg As String
    Public _selectedVehicleId As String

    Public Sub New(customerId As String)
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        _customerid = customerId

    End Sub

    Private Sub frmChangeJobVehicle_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        populateTable()
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click

        Me.DialogResult = DialogResult.Cancel
        Me.Close()

    End Sub

    ''' <summary>
    ''' Async Sub cannot be awaited by the Load handler, so any failure is caught and logged here
    ''' rather than reaching the caller.
    ''' </summary>
    Private Async Sub populateTable()
        Try
            dms.CreateRecordOnly("tmp")


            ' Field 1 of the scratch "tmp" record carries the customer id as the list call's only
            ' argument.
            dms.data("tmp", 1, 0, 0) = _customerid


            Await tableVehicle.PopulateCallAsync("WIN.CUSTOMER.MULTI.VEHICLE.LIST", dms.record("tmp"), False)

            ' With no rows the result is still OK, so callers cannot tell this case from a real
            ' pick except by the fields being Nothing.
            If tableVehicle.DataRowCount = 0 Then
                Me.DialogResult = DialogResult.OK
                Me.Close()

            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerMultiVehicleSelect.populatetable - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tableVehicle_RowSelected2(RowNo As Integer) Handles tableVehicle.RowSelected2

        ' Column 3 of the row holds the vehicle id and column 0 the registration.
        _selectedVehicleId = tableVehicle(RowNo, 3)
        _selectedReg = tableVehicle(RowNo, 0)

        Me.DialogResult = DialogResult.OK

        Me.Close()


    End Sub

End Class
