''' <summary>
''' Shows a grid of customer vehicles so the user can pick one. A row can be chosen by double
''' selection through the grid's RowSelected event, which closes the form at once, or by clicking a
''' row and then btnSelect. Both paths store the row number in _RowSelected. VehicleId then reads
''' the hidden first column of that row, so it is meaningful only after an OK result.
''' </summary>
Public Class frmVehicleChooseCustomerVehicle

    Public Sub New(VehicleList As PrideRel.DynamicArray)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        dms.CreateRecordOnly("VehicleList")
        dms.record("VehicleList") = VehicleList

    End Sub
    ''' <summary>
    ''' Stays 0 until a row is clicked or selected. VehicleId reads whatever row this holds.
    ''' </summary>
    Private _RowSelected As Integer

    Private Sub frmVehicleChooseCustomerVehicle_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            With DmsTable1
                .ClearTable()
                .Cols = 3

                .ColHeaderDesc(1) = "VehicleId"
                ' A zero width hides the id column while keeping its value in the grid for
                ' VehicleId to read.
                .ColWidth(1) = 0

                .ColHeaderDesc(2) = "Customer Name"
                .ColWidth(2) = 200

                .ColHeaderDesc(3) = "Vehicle"
                .ColWidth(3) = 200

                .resizeTable()
                ' The row count comes from the number of values in field 2. Fields 3 and 4 are
                ' read at the same position X, so all three must be parallel. For example, three
                ' ids give three rows.
                For X As Integer = 1 To dms.Dcount("VehicleList", 2, 0)
                    .AddRow({dms.data("VehicleList", 2, X, 0), dms.data("VehicleList", 3, X, 0), dms.data("VehicleList", 4, X, 0)}, False, False)
                Next
            End With

        Catch Ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleChooseCustomerVehicle.frmVehicleChooseCustomerVehicle_Load - Error: " & Ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTable1_RowSelected(RowNo As Integer) Handles DmsTable1.RowSelected
        Try
            DialogResult = DialogResult.OK
            _RowSelected = RowNo
            Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleChooseCustomerVehicle.DmsTable1_RowSelected - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTable1_RowClick(RowNo As Integer) Handles DmsTable1.RowClick
        Try
            btnSelect.Enabled = True
            ' The selection is only remembered here, and the form closes later through
            ' btnSelect_Click.
            _RowSelected = RowNo
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleChooseCustomerVehicle.DmsTable1_RowClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        Try
            DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleChooseCustomerVehicle.btnSelect_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Try
            DialogResult = DialogResult.Cancel
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("QualaVel.frmVehicleChooseCustomerVehicle.btnCancel_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public ReadOnly Property VehicleId() As String
        Get
            ' Reads column 1 of the remembered row, which holds the value taken from field 2 of
            ' the list.
            Return DmsTable1.data(_RowSelected, 1, 1)
        End Get
    End Property

End Class
