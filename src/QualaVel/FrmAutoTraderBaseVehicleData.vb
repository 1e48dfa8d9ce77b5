' Holds a stock's AutoTrader advert record in the shared dms record "AutoTraderData" and shows its
' vehicle fields as Field/Value rows in a grid. The constructor stores the record and creates one
' AutoTraderAPI for the stock, and Load then draws the grid. Fetching base data awaits that API
' and redraws from the same record, so the grid shows whatever the call left there. Saving hands
' the record to the API and closes the form.
Imports DevExpress.XtraEditors

''' <summary>
''' Shows the vehicle section (attributes 3 to 60) of a stock's AutoTrader advert record, as
''' WIN.VEHICLE.AUTOTRADER.ADVERT.LOAD returned it. "Get Data From AutoTrader" replaces it with
''' AutoTrader's base data for the registration (attribute 3); Save writes the record back.
''' </summary>
Public Class FrmAutoTraderBaseVehicleData

    ''' <summary>
    ''' Captions of attributes 3 to 60, in the order AutoTraderAPI fills them from the API's vehicle.
    ''' </summary>
    Private Shared ReadOnly FieldNames As String() = ("Registration,First Registration Date,VIN,Make,Model,Generation,Derivative,Derivative Id," &
        "Vehicle Type,Trim,Body Type,Fuel Type,Fuel Aspiration,Fuel Delivery,Transmission Type,Drivetrain,Seats,Doors,Gears,Valves," &
        "Cylinders,Start Stop,CO2 Emission g/km,Top Speed MPH,0-60 MPH Seconds,Badge Engine Size Litres,Engine Capacity CC,Engine Power BHP," &
        "Fuel Capacity Litres,NEDC Extra Urban MPG,NEDC Urban MPG,NEDC Combined MPG,WLTP Low MPG,WLTP Medium MPG,WLTP High MPG," &
        "WLTP Extra High MPG,WLTP Combined MPG,Battery Charge Time,Battery Quick Charge Time,Battery Range Miles,Battery Capacity kWh," &
        "Battery Usable Capacity kWh,Length mm,Height mm,Width mm,Wheelbase mm,Minimum Kerb Weight kg,Gross Vehicle Weight kg," &
        "Boot Space Seats Up Litres,Boot Space Seats Down Litres,Insurance Group,Insurance Security Code,OEM Engine Type," &
        "OEM Engine Technology,OEM Engine Marketing,OEM Edition Description,Colour,Ownership Condition").Split(","c)

    Private ReadOnly _autoTraderAPI As AutoTraderAPI

    Public Sub New(record As PrideRel.DynamicArray, stockNo As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        _autoTraderAPI = New AutoTraderAPI(dms, dmsuser.BranchNo) With {.StockId = stockNo}
        ' This must be set before Load fires, because ShowVehicleData and the fetch button both
        ' read the registration and fields from this record.
        dms.record("AutoTraderData") = record
        Me.Text = $"AutoTrader Vehicle Data - {stockNo}"

    End Sub

    Private Sub FrmAutoTraderBaseVehicleData_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ShowVehicleData()
    End Sub

    Private Sub ShowVehicleData()

        ' A new DataSet is built on each call, so the grid is rebuilt rather than updated in
        ' place.
        Dim myDataSet As New DataSet
        Dim myDataTable As DataTable = myDataSet.Tables.Add("Data")
        myDataTable.Columns.Add("Field", GetType(String))
        myDataTable.Columns.Add("Value", GetType(String))
        For index = 0 To FieldNames.Length - 1
            ' The offset maps caption 0 to attribute 3. The 58 captions give indexes 0 to 57, so
            ' "Ownership Condition" at index 57 reads attribute 60.
            myDataTable.Rows.Add(FieldNames(index), dms.data("AutoTraderData", index + 3))
        Next
        With RptVehicleData
            .DataView = New DataView(myDataTable)
            .DataMember = "Data"
            .AutoWidthColumn()
        End With

    End Sub

    Private Async Sub BtnGetBaseData_Click(sender As Object, e As EventArgs) Handles BtnGetBaseData.Click

        Try

            ' The button stays disabled while the request is awaited, so a second click cannot
            ' start an overlapping call. Both the success path and the error path turn it back on.
            BtnGetBaseData.Enabled = False
            Await _autoTraderAPI.GetBaseVehicleData(dms.data("AutoTraderData", 3))
            If Not _autoTraderAPI.IsCallSuccessful Then
                XtraMessageBox.Show("Looks like something went wrong getting the vehicle data from AutoTrader.", "Oh no!", MessageBoxButtons.OK)
            End If
            ' The grid is redrawn even after a failed call, so it shows the record as it stands.
            ShowVehicleData()
            BtnGetBaseData.Enabled = True

        Catch ex As Exception
            BtnGetBaseData.Enabled = True
            WriteDiagnostics($"FrmAutoTraderBaseVehicleData.vb_BtnGetBaseData_Click - Error: {ex.Message}", Nothing)
        End Try

    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles BtnSave.Click
        ' The form closes straight after the advert is written.
        _autoTraderAPI.SetAutoTraderAdvert()
        Me.Close()
    End Sub

    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub

End Class
