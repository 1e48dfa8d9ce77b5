' Loads a vehicle record string into the "Vehicle" record, titles the form with field 100, and
' returns the current string through VehicleRecord. The button sends fields 6 and 49 to
' WIN.VEHICLE.VALUATION and copies four returned values into field 222.
Imports DorleVo
Public Class frmVehicleValuation
    Dim _stockNo As String
    Public Sub New(VehicleRecord As String)
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("Vehicle")
        dms.Record("Vehicle").StringVal = VehicleRecord
        ' Read only after the string is assigned, since the title depends on it.
        _stockNo = dms.Data("Vehicle", 100)
        Text = "Vehicle Valuation for Stock No " & _stockNo
    End Sub

    Public ReadOnly Property VehicleRecord As Object
        Get
            ' Returns the live record string, so values written by the valuation button appear
            ' here.
            Return dms.Record("Vehicle").StringVal
        End Get
    End Property

    Private Sub frmVehicleValuation_Load(sender As System.Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As EventArgs) Handles btnClose.Click
    End Sub

    Private Sub DmsTextBox2_DmsUpdated() Handles DmsTextBox2.DmsUpdated

    End Sub

    Private Async Sub DmsButton1_Click(sender As System.Object, e As EventArgs) Handles DmsButton1.Click
        Dim DmsData As clsDmsData
        dms.CreateRecordOnly("result")
        dms.CreateRecordOnly("tmp")
        dms.Data("tmp", 1) = dms.Data("Vehicle", 6)
        dms.Data("tmp", 2) = dms.Data("Vehicle", 49)
        DmsData = dms
        DmsData.Record("result") = Await dms.CallProgAsync("WIN.VEHICLE.VALUATION", dms.Record("tmp"))
        DmsData = Nothing

        ' An empty first result leaves the vehicle record unchanged.
        If dms.Data("result", 1) <> "" Then
            dms.Data("Vehicle", 222, 3) = dms.Data("result", 1)
            dms.Data("Vehicle", 222, 4) = dms.Data("result", 2)
            dms.Data("Vehicle", 222, 5) = dms.Data("result", 3)
            dms.Data("Vehicle", 222, 6) = dms.Data("result", 4)
            ' Today's date is stored in value 2 after conversion with the "D" code.
            dms.Data("Vehicle", 222, 2) = dms.Iconv(Now.ToShortDateString, "D")
        End If
    End Sub
End Class
