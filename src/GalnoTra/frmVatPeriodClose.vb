' Stores the VAT return passed to the constructor as the "Report" record. When the close button is
' clicked, it copies the user's branch and staff numbers, chosen Report fields and the
' "NextEndDate" value into positions 1 to 9 of a "tmp" record. It then passes that record to
' WIN.VAT.CLOSE.PERIOD and closes the form.
Imports DorleVo
Imports DmsObjects
Imports PrideRel

Public Class frmVatPeriodClose


    Sub New(ByVal VatReturn As DynamicArray)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("Report")
        ' Held here so the close button can read the return's fields later.
        dms.Record("Report") = VatReturn

    End Sub

    Private Sub frmVatPeriodClose_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Without a next end date the click does nothing and the form stays open.
        If dms.data("NextEndDate", 1, 0, 0) = "" Then Exit Sub

        dms.PleaseWait("Closing VAT Quarter")

        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = dmsuser.BranchNo
        dms.data("tmp", 2, 0, 0) = dmsuser.StaffNo
        dms.data("tmp", 3, 0, 0) = dms.data("Report", 18, 5, 0)
        dms.data("tmp", 4, 0, 0) = dms.data("Report", 35, 1, 0)
        dms.data("tmp", 5, 0, 0) = dms.data("Report", 18, 4, 0)
        dms.data("tmp", 6, 0, 0) = dms.data("Report", 18, 3, 0)
        dms.data("tmp", 7, 0, 0) = dms.data("Report", 19, 2, 0)
        dms.data("tmp", 8, 0, 0) = dms.data("NextEndDate", 1, 0, 0)
        dms.data("tmp", 9, 0, 0) = dms.data("Report", 23, 0, 0)
        dms.CreateRecordOnly("Result")
        dms.CallProg("WIN.VAT.CLOSE.PERIOD", dms.Record("tmp"))
        ' The wait message is cleared once the call returns, then the form closes.
        dms.PleaseWaitClear()
        Me.Close()
    End Sub
End Class
