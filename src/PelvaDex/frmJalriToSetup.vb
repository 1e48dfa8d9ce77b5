''' <summary>
''' Lets a user view and edit one customer's add-on list and transaction pricing, held in a
''' "Customer" record loaded through dms when the form is built. The add-on table reads the parallel
''' fields 6 (description), 7 (price) and 8 (per-licence flag), and the transaction table reads
''' fields 28 to 36. The add, edit and delete handlers change those fields in memory and then
''' rebuild the tables from the record. Nothing is written back until Close or Refresh sends the
''' whole record to WIN.DMS.CUSTOMER.WRITE.
''' </summary>
Public Class frmJalriToSetup

    ''' <summary>
    ''' Row number of the add-on last clicked, used by the delete button; it stays 0 until a row is
    ''' clicked.
    ''' </summary>
    Private _CurrentAddOn As Integer

    Sub New(ByVal CustomerId As String)
        MyBase.New()
        InitializeComponent()

        ' Both working records must exist before the id is stored and before the read result is
        ' assigned.
        dms.CreateRecordOnly("Customer")
        dms.CreateRecordOnly("CustomerId")

        dms.data("CustomerId", 1, 0, 0) = CustomerId
        ' The "CustomerId" record is kept for the form's lifetime so that Refresh can read the
        ' same customer again.
        dms.record("Customer") = dms.callprog("WIN.DMS.CUSTOMER.READ", dms.record("CustomerId"))

    End Sub

    Private Sub frmJalriToSetup_Load(ByVal sender As Object, ByVal e1 As EventArgs) Handles MyBase.Load

        Try

            ' For current year Y the choice list is Y-1, Y, Y+1, used as both the display text and
            ' the value.
            Dim years(2) As String

            years(0) = DateAndTime.Now.Year - 1
            years(1) = DateAndTime.Now.Year
            years(2) = DateAndTime.Now.Year + 1

            txtBillingYear.Description = years
            txtBillingYear.Value = years

            populateAddOns()
            populateTransactions()


        Catch ex As Exception
            MyBase.WriteDiagnostics("frmJalriToSetup_frmJalriToSetup_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub populateAddOns()

        Try

            Dim perLicence As String

            With tblAddOns
                .Cols = 3
                .ColHeaderDesc(1) = "Description"
                .ColWidth(1) = 100
                .ColHeaderDesc(2) = "Monthly Price"
                .ColWidth(2) = 100
                .ColHeaderDesc(3) = "Per Licence?"
                .ColWidth(3) = 20

                .ColJustification(2) = HorizontalAlignment.Right

                ' Field 6 sets the row count, so fields 7 and 8 are expected to hold a value at
                ' every index that field 6 has.
                For i = 1 To dms.Dcount("Customer", 6, 0)
                    ' Only the flag "1" shows "yes"; an empty or any other value shows "no".
                    If dms.data("Customer", 8, i, 0) = "1" Then
                        perLicence = "yes"
                    Else
                        perLicence = "no"
                    End If

                    .AddRow(New String() {dms.data("Customer", 6, i, 0), dms.datamr2("Customer", 7, i, 0), perLicence}, False, False)
                Next
                .resizeTable()

            End With
        Catch ex As Exception
            MyBase.WriteDiagnostics("frmJalriToSetup_populateAddOns - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub populateTransactions()

        Try


            With tableTransctions
                .Cols = 9
                .ColHeaderDesc(1) = "Code"
                .ColWidth(1) = 100
                .ColHeaderDesc(2) = "Description"
                .ColWidth(2) = 100
                .ColHeaderDesc(3) = "Price"
                .ColWidth(3) = 50

                .ColHeaderDesc(4) = "Qty Bk 1"
                .ColWidth(4) = 50
                .ColHeaderDesc(5) = "Price 1"
                .ColWidth(5) = 50
                .ColHeaderDesc(6) = "Qty Bk 2"
                .ColWidth(6) = 50
                .ColHeaderDesc(7) = "Price 2"
                .ColWidth(7) = 50
                .ColHeaderDesc(8) = "Qty Bk 3"
                .ColWidth(8) = 50
                .ColHeaderDesc(9) = "Price 3"
                .ColWidth(9) = 50

                .ColJustification(3) = HorizontalAlignment.Right
                .ColJustification(5) = HorizontalAlignment.Right
                .ColJustification(7) = HorizontalAlignment.Right
                .ColJustification(9) = HorizontalAlignment.Right

                ' Field 28 (code) sets the row count; fields 29 to 36 fill the description, the
                ' base price and three quantity-break and price pairs.
                For i = 1 To dms.Dcount("Customer", 28, 0)
                    .AddRow(New String() {dms.data("Customer", 28, i, 0), dms.data("Customer", 29, i, 0), dms.datamr2("Customer", 30, i, 0), dms.datanumeric("Customer", 31, i, 0), dms.datamr2("Customer", 32, i, 0), dms.datanumeric("Customer", 33, i, 0), dms.datamr2("Customer", 34, i, 0), dms.datanumeric("Customer", 35, i, 0), dms.datamr2("Customer", 36, i, 0)}, False, False)
                Next
                .resizeTable()

            End With
        Catch ex As Exception
            MyBase.WriteDiagnostics("frmJalriToSetup_populateAddOns - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Try
            ' If the write throws, the catch logs it and skips Close, so the form stays open with
            ' the unsaved edits.
            dms.callprog("WIN.DMS.CUSTOMER.WRITE", dms.record("Customer"))

            Me.Close()


        Catch ex As Exception
            MyBase.WriteDiagnostics("frmJalriToSetup_btnClose_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub tblAddOns_RowSelected(ByVal RowNo As Integer) Handles tblAddOns.RowSelected
        Try
            ' The selected row's three fields seed the edit dialog, and on OK they are overwritten
            ' at the same index.
            Dim addOn As New frmJalriToAddon(dms.data("Customer", 6, RowNo, 0), dms.data("Customer", 7, RowNo, 0), dms.data("Customer", 8, RowNo, 0))
            If addOn.ShowDialog = Windows.Forms.DialogResult.OK Then
                dms.data("Customer", 6, RowNo, 0) = addOn.Description
                dms.datamr2("Customer", 7, RowNo, 0) = addOn.Price
                dms.data("Customer", 8, RowNo, 0) = addOn.PerLicence
            End If
        Catch ex As Exception
            MyBase.WriteDiagnostics("frmJalriToSetup_tblAddOns_RowSelected - Error: " & ex.Message, Nothing)
        End Try
        ' This runs outside the Try, so the table is rebuilt even when the dialog or the
        ' assignment fails.
        populateAddOns()
    End Sub

    Private Sub tblAddOns_RowClick(ByVal RowNo As Integer) Handles tblAddOns.RowClick
        Try
            ' Clicking a row only records which row is targeted and enables delete; selecting a
            ' row opens the editor.
            _CurrentAddOn = RowNo
            btnDeleteAddOn.Enabled = True
        Catch ex As Exception
            MyBase.WriteDiagnostics("frmJalriToSetup_tblAddOns_RowClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnDeleteAddOn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDeleteAddOn.Click

        If DorleVo.clsDmsData.DmsMsgbox("Delete Add On", MsgBoxStyle.YesNo, "Delete Add On") = MsgBoxResult.Yes Then
            ' The value at the same index is removed from all three fields so that description,
            ' price and flag stay aligned row for row.
            dms.Delete("Customer", 6, _CurrentAddOn, 0)
            dms.Delete("Customer", 7, _CurrentAddOn, 0)
            dms.Delete("Customer", 8, _CurrentAddOn, 0)
            populateAddOns()
            btnDeleteAddOn.Enabled = False
        End If
    End Sub

    Private Sub btnAddAddOn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddAddOn.Click
        Try

            Dim addOn As New frmJalriToAddon("", "", "0")
            If addOn.ShowDialog = Windows.Forms.DialogResult.OK Then
                Dim i As Integer
                ' The new add-on is appended one past the current count, so with 3 add-ons it
                ' lands at index 4 in each of the three fields.
                i = dms.Dcount("Customer", 6, 0) + 1
                dms.data("Customer", 6, i, 0) = addOn.Description
                dms.datamr2("Customer", 7, i, 0) = addOn.Price
                dms.data("Customer", 8, i, 0) = addOn.PerLicence
            End If
            populateAddOns()

        Catch ex As Exception
            MyBase.WriteDiagnostics("frmJalriToSetup_btnAddAddOn_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        Try

            ' Pending edits are saved first, then the record is cleared and read again so the
            ' tables show the stored state.
            dms.callprog("WIN.DMS.CUSTOMER.WRITE", dms.record("Customer"))
            dms.CreateRecordOnly("Customer")
            dms.record("Customer") = dms.callprog("WIN.DMS.CUSTOMER.READ", dms.record("CustomerId"))
            populateAddOns()
            populateTransactions()

        Catch ex As Exception
            MyBase.WriteDiagnostics("frmJalriToSetup_btnRefresh_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub CreateProject_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try

            ' Opens project management for the id captured in the constructor, not an id taken
            ' from the current record.
            Dim projectmanagement As New frmDmsProjectManagement(dms.data("CustomerId", 1, 0, 0))
            projectmanagement.ShowDialog()

        Catch ex As Exception
            MyBase.WriteDiagnostics("frmJalriToSetup_btnRefresh_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DmsButton2.Click
        ' The whole customer record is passed as a string, and on OK the string the dialog returns
        ' replaces it.
        Dim transaciotnaddon As New frmJalriToTransactionAddOn(dms.record("Customer").StringVal)
        If transaciotnaddon.ShowDialog = Windows.Forms.DialogResult.OK Then
            dms.record("Customer").StringVal = transaciotnaddon.Customer
        End If

        ' Transactions are rebuilt whether the dialog was confirmed or cancelled.
        populateTransactions()
    End Sub

    Private Sub tableTransctions_RowSelected(ByVal RowNo As Integer) Handles tableTransctions.RowSelected

    End Sub
End Class
