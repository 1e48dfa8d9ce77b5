' Keeps a vehicle discount record in the shared dms store under the key "VehicleDiscount", exposes
' it through DiscountRecord, and passes the make and sub values given to the constructor on to the
' code and discount text boxes.
Imports DorleVo.clsDmsData
Imports PrideRel

Public Class frmVWVehicleDiscount

    ''' <summary>
    ''' Reads and writes the dms slot directly, so it returns whatever the constructor or a later
    ''' set stored there.
    ''' </summary>
    Public Property DiscountRecord() As DynamicArray
        Get
            Return dms.record("VehicleDiscount")
        End Get
        Set(value As DynamicArray)
            dms.record("VehicleDiscount") = value
        End Set
    End Property

    Public Sub New(DiscountRecord As DynamicArray, MakeVmc As Integer, sVmc As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("VehicleDiscount")
        dms.record("VehicleDiscount") = DiscountRecord

        txtCode.Vmc = MakeVmc
        txtCode.Svmc = sVmc
        txtDiscount.Vmc = MakeVmc
        txtDiscount.Svmc = sVmc

    End Sub

    Private Sub frmVWVehicleDiscount_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' OK only closes the form; nothing is validated or saved here.
    ''' </summary>
    Private Sub btnOk_Click(sender As System.Object, e As System.EventArgs) Handles btnOk.Click
        Me.Close()
    End Sub

End Class
