' Copies a vehicle record into the "Vehicle" record, sets the offset on all three text boxes, and
' on button click writes fields 109–112 at that offset and closes; callers then read the result
' through vehicleRecord.
Imports PrideRel

Public Class frmVehicleMechanicalWork

    Sub New(ByVal vehicleRecord As dynamicarray, ByVal _OffSet As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Dms.CreateRecordOnly("Vehicle")

        'copy vehicle record (only) into memory
        Dms.record("Vehicle").StringVal = vehicleRecord.StringVal
        OffSet = _OffSet

    End Sub
    Private Sub frmVehicleMechanicalWork_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    ''' <summary>
    ''' The getter reads only DmsTextBox1, so the setter must keep all three Vmc values equal.
    ''' </summary>
    Private Property OffSet() As Integer
        Get
            Return DmsTextBox1.Vmc
        End Get
        Set(ByVal Value As Integer)
            DmsTextBox1.Vmc = Value
            DmsTextBox2.Vmc = Value
            dmstextbox3.Vmc = VALUE
        End Set
    End Property


    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        ' Fields 109–112 get "1", today's date, the staff number and an empty value.
        Dms.set_data("Vehicle", 109, OffSet, 0, "1")
        Dms.set_data("Vehicle", 110, OffSet, 0, CStr(DorleVo.clsDmsData.Date()))
        Dms.set_data("Vehicle", 111, OffSet, 0, dmsuser.StaffNo)
        Dms.set_data("Vehicle", 112, OffSet, 0, "")
        Me.Close()
    End Sub
    Public ReadOnly Property vehicleRecord() As dynamicarray
        Get
            Return Dms.record("Vehicle")
        End Get
    End Property
End Class
