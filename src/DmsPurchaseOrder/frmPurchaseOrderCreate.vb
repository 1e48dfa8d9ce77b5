''' <summary>
''' Builds an expense purchase order in the POrder record held by dms, then submits it. The user
''' picks a nominal and adds description and price lines. On load and after each added line, the
''' grid is rebuilt from fields 10 and 11, and field 12 is reset to their total. Create stamps the
''' current staff number into field 3, sends the record to a server program and shows the returned
''' order number when the result flag is "1". Every handler catches its errors and writes them to
''' diagnostics instead of raising them.
''' </summary>
Public Class frmPurchaseOrderCreate

    Private Sub frmPurchaseOrderCreate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call PopulateDetails()
    End Sub

    Private Sub btnSearchNominal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchNominal.Click

        Try
            Dim frmSelectNominal As New frmPurchaseOrderSelectNominal

            If frmSelectNominal.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' Fields 5 to 8 take the chosen nominal's code, branch, department and
                ' description; cancelling the dialog leaves them unchanged.
                dms.data("POrder", 5) = frmSelectNominal.NominalCode
                dms.data("POrder", 6) = frmSelectNominal.NominalBranch
                dms.data("POrder", 7) = frmSelectNominal.NominalDepartment
                dms.data("POrder", 8) = frmSelectNominal.NominalDescription
            End If

        Catch ex As Exception
            MyBase.WriteDiagnostics("frmPurchaseOrderCreate_btnSearchNominal_Click - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub PopulateDetails()

        Try
            With tblDetails

                .ClearTable()
                .Cols = 2

                .ColHeaderDesc(1) = "Description"
                .ColWidth(1) = 200

                .ColHeaderDesc(2) = "Price"
                .ColWidth(2) = 100
                .ColJustification(2) = HorizontalAlignment.Right

                Dim iCounter As Integer
                Dim iItems As Integer

                ' Lines are positions 1 to Dcount of field 10, paired by position with prices in
                ' field 11; a count of zero adds no rows.
                iItems = dms.Dcount("POrder", 10)

                For iCounter = 1 To iItems
                    .AddRow(New String() {dms.data("POrder", 10, iCounter), dms.datamr2("POrder", 11, iCounter)})
                Next

                ' The total is recomputed on every rebuild, so it follows each added line.
                dms.datanumeric("POrder", 12) = dms.sumdata("POrder", 11)
            End With
        Catch ex As Exception
            MyBase.WriteDiagnostics("frmPurchaseOrderCreate_PopulateDetails - Error: " & ex.Message)
        End Try

    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Try
            Dim frmAddDetail As New frmPurchaseOrderAddLine

            If frmAddDetail.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim iNow As Integer
                ' The new line goes at count plus one, so with two existing lines it is written to
                ' position 3 of fields 10 and 11.
                iNow = dms.Dcount("POrder", 10) + 1

                dms.data("POrder", 10, iNow) = frmAddDetail.Description
                dms.datamr2("POrder", 11, iNow) = frmAddDetail.Price

                Call PopulateDetails()
            End If

        Catch ex As Exception
            MyBase.WriteDiagnostics("frmPurchaseOrderCreate_btnAdd_Click - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub btnCreate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreate.Click

        Try
            dms.CreateRecordOnly("Result")

            dms.data("POrder", 3) = TalvoTia.frmDmsBase.dmsuser.StaffNo

            ' Field 1 of the reply is read as a success flag and field 2 as the order number.
            dms.record("Result") = dms.CallProg("WIN.PURCHASE.EXPENSE.ORDER.CREATE", dms.record("POrder"))

            If dms.data("Result", 1) = "1" Then
                DorleVo.clsDmsData.DmsMsgbox("Order No is " & dms.data("Result", 2), MsgBoxStyle.Information, "Purchase Order")
            End If

            ' The form closes even when the flag is not "1"; an exception skips the close.
            Me.Close()
        Catch ex As Exception
            MyBase.WriteDiagnostics("frmPurchaseOrderCreate_btnCreate_Click - Error: " & ex.Message)
        End Try
    End Sub
End Class
