' Creates a sub-contract hire vehicle from the shared "Data" record. The btnVrm button runs a
' descriptive check on field 2 and writes the result's first eight "HpiVehicle" fields into field
' 3. The create button checks fields 1 to 8, adds staff and branch numbers, then sends the record
' to a host program.
Imports DorleVo
Imports MinoZa
Public Class frmHireSubContractCreate

    Private Sub frmHireSubContractCreate_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnVrm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVrm.Click
        Dim hpiCheck As Hpi = New Hpi()
        hpiCheck.DescriptiveCheck(dms.data("Data", 2), True, True)
        dms.CreateRecordOnly("HpiVehicle")
        ' The record is keyed by "tmp" plus the machine name.
        dms.record("HpiVehicle") = hpiCheck.BuildCustomerRecord("tmp" & Environment.MachineName)
        ' Values are joined with dots, so A to H give "A.B.C.D.E.F.G.H", and empty values still
        ' leave their dots.
        dms.data("Data", 3) = dms.data("HpiVehicle", 1, 1) & "." & dms.data("HpiVehicle", 1, 2) & "." & dms.data("HpiVehicle", 1, 3) & "." & dms.data("HpiVehicle", 1, 4) & "." _
                            & dms.data("HpiVehicle", 1, 5) & "." & dms.data("HpiVehicle", 1, 6) & "." & dms.data("HpiVehicle", 1, 7) & "." & dms.data("HpiVehicle", 1, 8)
    End Sub

    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click
        Dim i As Integer
        'Validate Data
        For i = 1 To 8
            ' An empty field stops the create before any host call.
            If dms.data("Data", i) = "" Then
                clsDmsData.DmsMsgbox("All Fields should be filled in!", MsgBoxStyle.Exclamation, "Create Sub Contract Vehicle")
                Exit Sub
            End If
        Next
        dms.CreateRecordOnly("Result")
        ' Fields 9 and 10 are set after validation, so they are never checked.
        dms.data("Data", 9) = dmsuser.StaffNo
        dms.data("Data", 10) = dmsuser.BranchNo
        dms.record("Result") = dms.CallProg("WIN.HIRE.SUBCONTRACT.CREATE", dms.record("Data"))
        ' Field 1 "0" means failure with the message in field 2; otherwise field 2 is the order
        ' number.
        If dms.data("Result", 1) = "0" Then
            clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2), MsgBoxStyle.Exclamation, "Create Sub Contract Vehicle")
        Else
            clsDmsData.DmsMsgbox("Sub Contract Vehicle Created - Purchase Order No: " & dms.data("Result", 2), MsgBoxStyle.Information, "Create Sub Contract")
            Me.Close()
        End If
    End Sub

End Class
