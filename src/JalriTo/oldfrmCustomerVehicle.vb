' Edits a customer's vehicle record held under the name "Vehicle" in the dms store. The
' constructor reads or creates that record keyed by the customer id, and closing the form writes
' it back. The make (value 1,1) and model (value 1,2) feed the names of the dependent lookups, so
' PopulateData reruns whenever either changes. VehicleMake and VehicleModel cache the last values
' seen, so the validation handlers rebuild only on a real change.
Imports System.ComponentModel
Imports System.Windows.Forms

Friend Class oldfrmCustomerVehicle

    Dim VehicleMake As String = ""
    Dim VehicleModel As String = ""
    Dim CustomerId As String
    Dim Hpi As New MinoZa.Hpi
    Public Sub New(ByVal CustId As String)
        InitializeComponent()
        CustomerId = CustId
        ' The record must exist before the get_data calls below read the make and model into the
        ' caches.
        dms.createrecord("Vehicle", "CUSTOMERS.VEHICLES", CustomerId, DorleVo.clsDmsData.ReadAction.ReadOrCreate)
        VehicleMake = dms.get_data("Vehicle", 1, 1, 0)
        VehicleModel = dms.get_data("Vehicle", 1, 2, 0)
    End Sub

    Private Sub frmCustomerVehicle_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Hpi.HpiEnabled Then
            btnHpi.Visible = True
        Else
            btnHpi.Visible = False
        End If
        PopulateData()
    End Sub

    Private Sub PopulateData()

        ' With make "A" and model "B", these become "A.MODELS", "A.B.DERIVATIVES", "A.B.ENGINE CC"
        ' and so on.
        txtModel.LookupItemName = dms.get_data("Vehicle", 1, 1, 0) & ".MODELS"
        txtDerivative.LookupItemName = dms.get_data("Vehicle", 1, 1, 0) & "." & dms.get_data("Vehicle", 1, 2, 0) & ".DERIVATIVES"
        txtEngineSize.LookupItemName = dms.get_data("Vehicle", 1, 1, 0) & "." & dms.get_data("Vehicle", 1, 2, 0) & ".ENGINE CC"
        txtEngineType.LookupItemName = dms.get_data("Vehicle", 1, 1, 0) & "." & dms.get_data("Vehicle", 1, 2, 0) & ".ENGINE TYPES"
        txtTransmission.LookupItemName = dms.get_data("Vehicle", 1, 1, 0) & "." & dms.get_data("Vehicle", 1, 2, 0) & ".TRANSMISSIONS"
        txtBodyStyle.LookupItemName = dms.get_data("Vehicle", 1, 1, 0) & "." & dms.get_data("Vehicle", 1, 2, 0) & ".BODIES"
        txtModelYear.LookupItemName = dms.get_data("Vehicle", 1, 1, 0) & "." & dms.get_data("Vehicle", 1, 2, 0) & ".MODEL DATES"

    End Sub

    Private Sub frmCustomerVehicle_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Nothing else in this form saves the record, so every edit is written here on close.
        dms.WriteRecord("Vehicle")
    End Sub

    Private Sub DmsLookup1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles DmsLookup1.Validated
        ' A new make clears the cached model, so the next model validation treats any non-empty
        ' model as changed.
        If VehicleMake <> dms.get_data("Vehicle", 1, 1, 0) Then
            dms.set_data("Vehicle", 1, 0, 0, dms.get_data("Vehicle", 1, 1, 0))
            PopulateData()
            VehicleMake = dms.get_data("Vehicle", 1, 1, 0)
            VehicleModel = ""
        End If
    End Sub

    Private Sub txtModel_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtModel.Validated
        If VehicleModel <> dms.get_data("Vehicle", 1, 2, 0) Then
            ' Value 1,0 holds the make and model joined by Chr(253), where a make change alone
            ' stores the make only.
            dms.set_data("Vehicle", 1, 0, 0, dms.get_data("Vehicle", 1, 1, 0) & Chr(253) & dms.get_data("Vehicle", 1, 2, 0))
            PopulateData()
            VehicleModel = dms.get_data("Vehicle", 1, 2, 0)
        End If
    End Sub

    Private Sub btnHpi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHpi.Click
        ' Without a registration value the check does not run and the record is left untouched.
        If dms.get_data("Vehicle", 2, 0, 0) = "" Then
            DorleVo.clsDmsData.DmsMsgbox("Enter Registration No first", MsgBoxStyle.OkOnly, Nothing)
            Exit Sub
        End If
        Hpi.DescriptiveCheck(dms.get_data("Vehicle", 2, 0, 0), False, True)
        ' The whole record is replaced, so the caches below are refreshed to match the new make
        ' and model.
        dms.set_record("Vehicle", Hpi.BuildCustomerRecord(CustomerId))
        DmsLookup1.LookupItemName = DmsLookup1.LookupItemName
        PopulateData()
        VehicleMake = dms.get_data("Vehicle", 1, 1, 0)
        VehicleModel = dms.get_data("Vehicle", 1, 2, 0)
    End Sub

End Class
