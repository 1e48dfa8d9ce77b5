''' <summary>
''' A form that fetches MOT data through DMS server programs for a vehicle given by VIN and
''' registration. The VIN comes from a constructor or fromSales. On load, populate runs only when a
''' VIN is set. The button runs getData, which calls WIN.VEHICLE.GET.MOT with an empty third field
''' before populate. populate fills DmsReport1 asynchronously, then repeats the call with field 3
''' set to "1" and stores that result in "people".
''' </summary>
Public Class frmMotData
    Dim vin As String = ""
    Dim reg As String = ""
    Public Sub New(ByVal vin As String)

        Call InitializeComponent()
        Me.vin = vin
    End Sub
    Public Sub New()
        Call InitializeComponent()
    End Sub
    Private Sub DmsButton1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DmsButton1.Click

        getData()
    End Sub
    ''' <summary>
    ''' Only stores the values and does not load anything, so the button or a later load must
    ''' follow.
    ''' </summary>
    Public Sub fromSales(ByVal vin As String, ByVal reg As String)
        Me.vin = vin
        Me.reg = reg
    End Sub
    Private Sub getData()

        dms.CreateRecordOnly("params")
        dms.CreateRecordOnly("res")
        dms.set_data("params", 1, 0, 0, vin)
        dms.set_data("params", 2, 0, 0, dmsuser.StaffNo)
        dms.set_data("params", 3, 0, 0, "")
        dms.set_data("params", 4, 0, 0, reg)
        dms.set_record("res", dms.CallProg("WIN.VEHICLE.GET.MOT", dms.get_record("params")))
        populate()
    End Sub
    Private Sub populate()

        dms.CreateRecordOnly("params")
        dms.set_data("params", 1, 0, 0, vin)
        dms.set_data("params", 2, 0, 0, dmsuser.StaffNo)
        dms.set_data("params", 4, 0, 0, reg)
        ' The report call does not wait, so the params record is refilled while it may still be
        ' running.
        DmsReport1.PopulateCallAsync("WIN.VEHICLE.GET.MOT.DATA", dms.get_record("params"), False)

        dms.set_data("params", 1, 0, 0, vin)
        dms.set_data("params", 2, 0, 0, dmsuser.StaffNo)
        ' Field 3 set to "1" is what separates this call from the one in getData.
        dms.set_data("params", 3, 0, 0, "1")
        dms.set_data("params", 4, 0, 0, reg)
        dms.set_record("people", dms.CallProg("WIN.VEHICLE.GET.MOT", dms.get_record("params")))
    End Sub
    Private Sub frmMotData_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The records are created before populate, which writes into "people".
        dms.CreateRecordOnly("params")
        dms.CreateRecordOnly("res")
        dms.CreateRecordOnly("people")
        If vin <> "" Then
            populate()
        End If
    End Sub
End Class
