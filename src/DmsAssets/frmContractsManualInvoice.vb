Imports PrideRel

Public Class frmContractsManualInvoice

    Sub New(ByVal VehicleRecord As DynamicArray)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("Vehicle")
        ' Posting copies field 1 of this record.
        dms.record("Vehicle") = VehicleRecord

    End Sub

    Private Sub frmContractsManualInvoice_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnPost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPost.Click

        ' The account, date and description controls fill Data fields 2 to 4 through their Amc
        ' positions; field 1 comes from the vehicle record.
        dms.data("Data", 1) = dms.data("Vehicle", 1)
        dms.data("Data", 6) = dmsuser.StaffNo 'treat staff number as user
        dms.data("Data", 7) = dmsuser.BranchNo

        If dms.data("Data", 1) = "" Or dms.data("Data", 2) = "" Or dms.data("Data", 3) = "" Or dms.data("Data", 4) = "" Then
            DorleVo.clsDmsData.DmsMsgbox("Must fill in all data fields!", MsgBoxStyle.OKOnly + MsgBoxStyle.Exclamation, "Manual Invoice")
            Exit Sub
        End If

        dms.CreateRecordOnly("Result")
        dms.record("Result") = dms.CallProg("WIN.CONTRACTS.MANUAL.INVOICE", dms.record("Data"))

        ' Field 1 of the result is "0" on failure, with field 2 holding the error text; otherwise
        ' field 2 is the invoice number shown below.
        If dms.data("Result", 1) = "0" Then
            DorleVo.clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2), MsgBoxStyle.OKOnly + MsgBoxStyle.Exclamation, "Manual Invoice")
            Exit Sub
        End If

        'Now that we have the invoice no., show it to the user
        Dim objFunc As New DmsObjects.Functions
        objFunc.GetDocument("INVOICE", dms.data("Result", 2), True, dmsuser.BranchNo, False, 5, 1, True)

        Me.Close()

    End Sub
End Class
