Partial Public Class frmViewFordWarrantyClaim
    Inherits TalvoTia.frmDmsBase

    Private Sub frmViewFordWarrantyClaim_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        ' Register all FORD specific tables in data dictionary
        dms.CreateRecordOnly("WarrClaim")   ' Warranty database record
        dms.CreateRecordOnly("FordWarrData")  'All available data for specific ClaimNo/Repair No
        dms.CreateRecordOnly("Labour")       ' Labour database record
        ' The tmp record is reused as the argument buffer for both claim calls below.
        dms.CreateRecordOnly("tmp")              ' Temporary storage record

        ' First get WarrClaim data and put in dataset
        dms.data("tmp", 1, 0, 0) = _ClaimNo
        ' The tmp record carries only the claim number at this point; field 2 is set after this
        ' call.
        dms.record("WarrClaim") = dms.CallProg("WIN.WORKS.WARRANTY.CLAIM.GET", dms.record("tmp"))

        ' Field 1 still holds the claim number from the previous call, so this call receives both
        ' the claim number and the repair number in one record.
        dms.data("tmp", 2, 0, 0) = CStr(_RepairNo)

        dms.record("FordWarrData") = dms.CallProg("WIN.WORKS.WARRANTY.CLAIM.GET.FORD", dms.record("tmp"))

        ' The three arrays are matched by position: WarrClaim fields 13 to 18 fill the Date,
        ' Amount, W/Off, Account, Ref and Batch columns in that order, each with its listed type.
        ' All three arrays must keep the same length and order.
        rptPayments.PopulateToDynArray(dms.record("WarrClaim"), New Integer() {13, 14, 15, 16, 17, 18}, New String() {"Date", "Amount", "W/Off", "Account", "Ref", "Batch"}, New String() {"Date", "String", "Decimal", "String", "String", "String"})


        dms.CreateRecord("ParamRec", "PARAMETERS", "FORD.OWS.PARAMETERS")

        ' Populate RepairNo selection field
        RepairNoLookup.LookupItemName = _ClaimNo
        ' The lookup is keyed by the claim number, and repair 1 is the starting selection.
        RepairNoLookup.DefaultValue = "1"

        ' Load All Labour Codes Associated with warranty
        LoadLabourCodes()

        ' Load Parts Associated with warranty
        LoadParts()

        ' Load Miscellaneous Items
        LoadMisc()

        ' Check Repair Type
        CheckRepairType()

        ' This runs after the labour, parts and miscellaneous items are loaded and the repair type
        ' is checked.
        RecalculateCosts()

        ' Events are switched on only for the refresh. Afterwards NoEvents is always left True,
        ' whatever its value was before this handler ran.
        dms.NoEvents = False
        dms.RefreshControls()
        dms.NoEvents = True
    End Sub

    Private Sub DmsTextBox38_DmsUpdated() Handles DmsTextBox38.DmsUpdated
    End Sub

End Class
