Option Explicit On
Imports EvlaTo
Imports DorleVo
Imports PrideRel
Public Class frmVehicleColourChange : Inherits TalvoTia.frmDmsBase


#Disable Warning BC42105 ' Function doesn't return a value on all code paths
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
    Public Sub New(ByVal VehicleRecord As DynamicArray)

        ' Add any initialization after the InitializeComponent() call.
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        dms.CreateRecordOnly("Vehicle")

        dms.set_record("Vehicle", VehicleRecord)
        ' This reads Vehicle_No from the record set just above. txtColour is bound to this locked
        ' Vehicle63 copy.
        dms.createrecord("Vehicle63", "CUSTOMERS.VEHICLES", "VL." & dms.get_data("Vehicle", EventType.Vehicle_No, 0, 0), clsDmsData.ReadAction.LockForEdit)

        ' The lookup item is the first two dot-separated parts of the manufacturer code before any
        ' "*", followed by COLOURS. For example, "AB.CD.X*Y" gives "AB.CD.COLOURS". A code with no
        ' "." before the "*" throws here.
        Me.txtColour.LookupItemName = (dms.get_data("Vehicle", EventType.Manufacturer_Code, 0, 0).Split(CChar("*"))(0).Split(CChar("."))(0) & "." &
              dms.get_data("Vehicle", EventType.Manufacturer_Code, 0, 0).Split(CChar("*"))(0).Split(CChar("."))(1) & "." & "COLOURS")
    End Sub


    Private Sub frmVehicleColourChange_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnUpdate_Click(sender As System.Object, e As System.EventArgs) Handles btnUpdate.Click
        Try

            dms.WriteRecord("Vehicle63")

            Me.Close()

        Catch ex As Exception
            Me.WriteDiagnostics("QualaVel.frmVehicleColourChange.btnUpdate_Click - Error: " & ex.Message, Nothing)
            clsDmsData.DmsMsgbox("The vehicle colour could not be updated: " & ex.Message, MsgBoxStyle.Critical, Me.Text)

        End Try
    End Sub

End Class
