' Lets the user create a warranty claim only after a successful vehicle lookup. The check button's
' handler sends field 1 of the VehicleData record to an Experian descriptive check, replaces that
' record with the returned data, and enables the create button; a failed check or an exception
' disables it. The create handler then copies the user's staff, branch and company numbers and the
' vehicle fields into ClaimReq, passes it to a server program, and reads the outcome from
' ClaimRes.
Imports DorleVo.clsDmsData
Imports MinoZa

Public Class frmCreateWarrantyClaim
    Private Hpi As New MinoZa.Hpi
    Private Experian As MinoZa.Experian
    Private ActiveHpiCheck As Boolean = False

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        CreateClaimButton.Enabled = False
    End Sub

    Private Sub CreateClaimButton_Click(sender As Object, e As EventArgs) Handles VrmCheckButton.Click
        Try
            Experian = New MinoZa.Experian()
            ActiveHpiCheck = Experian.DescriptiveCheck(dms.data("VehicleData", 1, 0, 0))
            If ActiveHpiCheck = True Then ' Successful Check, Transfering HPI Results To Vehicle Data Screen
                dms.record("VehicleData").StringVal = Experian.DescriptiveRecord

                dms.data("VehicleData", 2, 0, 0) = dms.data("VehicleData", 2, 0, 0) & " " & dms.data("VehicleData", 3, 0, 0)

                CreateClaimButton.Enabled = True
            Else
                CreateClaimButton.Enabled = False
                DmsMsgbox("VRM Check Unsuccessful!", MsgBoxStyle.Exclamation, "VRM Lookup")
            End If
        Catch EX As Exception
            ' Logged and the claim button disabled; the user sees no message.
            CreateClaimButton.Enabled = False
            WriteDiagnostics(String.Concat("frmCreateWarrantyClaim.vb_VrmCheckButton_Click - Error: ", EX.Message))
        End Try
    End Sub

    Private Sub CreateClaimButton_Click_1(sender As Object, e As EventArgs) Handles CreateClaimButton.Click
        Try
            dms.CreateRecordOnly("ClaimRes")

            dms.data("ClaimReq", 1, 1, 0) = dmsuser.StaffNo
            dms.data("ClaimReq", 1, 2, 0) = CType(dmsuser.BranchNo, String)
            dms.data("ClaimReq", 1, 3, 0) = dmsuser.CompanyNo

            dms.data("ClaimReq", 2, 0, 0) = dms.data("VehicleData", 1, 0, 0) ' Reg
            dms.data("ClaimReq", 3, 0, 0) = dms.data("VehicleData", 2, 0, 0) ' VehType

            dms.data("ClaimReq", 4, 0, 0) = dms.data("VehicleData", 9, 0, 0) ' VIN


            dms.record("ClaimRes") = dms.CallProg("WIN.WORKS.WARRANTY.CLAIM.CREATE", dms.record("ClaimReq"))

            ' Any status other than "1" counts as failure, and field 2 carries either the error
            ' text or the new claim's identifier.
            If dms.data("ClaimRes", 1, 0, 0) <> "1" Then
                DmsMsgbox("Error: " & dms.data("ClaimRes", 2, 0, 0), MsgBoxStyle.Exclamation, "Warranty Claim Creation")
            Else
                DmsMsgbox("Claim created: " & dms.data("ClaimRes", 2, 0, 0), MsgBoxStyle.Information, "Warranty Claim Creation")
                ' The form closes only on success, so after an error it stays open for another
                ' attempt.
                Me.Close()
            End If
        Catch EX As Exception
            WriteDiagnostics(String.Concat("frmCreateWarrantyClaim.vb_CreateClaimButton_Click - Error: ", EX.Message))
            DmsMsgbox("Error: " & EX.Message & " - the claim may not have been created.", MsgBoxStyle.Exclamation, "Warranty Claim Creation")
        End Try
    End Sub
End Class
