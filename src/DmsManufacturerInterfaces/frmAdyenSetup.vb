' Edits the Adyen settings for the current user's branch. On load it reads the branch's settings,
' Klarna and cash account parameter records, plus the master list of payment types. The buttons
' then change fields of the SETUP record in memory. The allowed payment types are an ordered list
' in field 4 of SETUP, and each add, remove or move edits that list and then rebuilds both grids
' from it. Nothing is stored until the save button writes the records and runs the store
' configuration program.
Imports TalvoTia

Public Class frmAdyenSetup

    Private _AvailablePaymentRowSelected As Integer
    Private _paymentTypeRowSelected As Integer
    Private Sub populatePaymentTypes()
        tblPaymentsAllowed.ClearTable()
        tblPaymentTypesAvailable.ClearTable()
        With tblPaymentsAllowed
            .Cols = 2
            .ColHeaderDesc(1) = "type"
            .ColHeaderDesc(2) = "Description"
        End With
        With tblPaymentTypesAvailable
            .Cols = 2
            .ColHeaderDesc(1) = "type"
            .ColHeaderDesc(2) = "Description"
        End With
        Dim linex As Integer

        ' The allowed grid keeps the order of SETUP field 4; each code's description comes from
        ' locating it in field 1 of PaymentTypes, and a code with no match there is left out.
        For i = 1 To dms.Dcount("SETUP", 4, 0)
            linex = dms.Locate("PaymentTypes", dms.data("SETUP", 4, i, 0), 1, 0)
            If linex > 0 Then
                tblPaymentsAllowed.AddRow({dms.data("SETUP", 4, i, 0), dms.data("PaymentTypes", 2, linex, 0)}, False, False)

            End If
        Next
        ' Only master codes not yet in SETUP field 4 go here, so each master code shows in one
        ' grid or the other.
        For i = 1 To dms.Dcount("PaymentTypes", 1, 0)
            linex = dms.Locate("SETUP", dms.data("PaymentTypes", 1, i, 0), 4, 0)
            If linex = 0 Then
                tblPaymentTypesAvailable.AddRow({dms.data("PaymentTypes", 1, i, 0), dms.data("PaymentTypes", 2, i, 0)}, False, False)
            End If

        Next
    End Sub
    Private Sub btnSelectInPerson_Click(sender As Object, e As EventArgs) Handles btnSelectInPerson.Click
        Using PayStores As New frmAdyenSelectStore
            PayStores.ShowDialog()
            ' Both values are copied whatever way the dialog closed; field 5 is shared with the
            ' online store button, so the store chosen last sets it.
            dms.data("SETUP", 1, 0, 0) = PayStores.StoreName
            dms.data("SETUP", 5, 0, 0) = PayStores.BalanceAccountId
        End Using
    End Sub

    Private Sub btnSelectEcom_Click(sender As Object, e As EventArgs) Handles btnSelectEcom.Click
        Using PayStores As New frmAdyenSelectStore
            PayStores.ShowDialog()
            dms.data("SETUP", 2, 0, 0) = PayStores.StoreName

            dms.data("SETUP", 5, 0, 0) = PayStores.BalanceAccountId
        End Using
    End Sub


    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Me.Visible = False
        ' The records are written before the configuration program is called, with the branch
        ' number in field 1 of a scratch record as its argument.
        dms.WriteRecord("SETUP")
        dms.WriteRecord("KLARNA")
        dms.WriteRecord("CashAccount")
        dms.CreateRecordOnly("tmp")
        dms.data("tmp", 1, 0, 0) = dmsuser.BranchNo
        dms.CallProg("WIN.ADYEN.CONFIGURE.STORE", dms.record("tmp"))
        Me.Close()
    End Sub

    Private Sub tblPaymentTypesAvailable_RowClick(RowNo As Integer) Handles tblPaymentTypesAvailable.RowClick
        _AvailablePaymentRowSelected = RowNo
        btnAddPayment.Enabled = True
    End Sub
    Private Sub tblPaymentTypesAvailable_RowSelected(RowNo As Integer) Handles tblPaymentTypesAvailable.RowSelected
        AddPaymentType(RowNo)
    End Sub
    Private Sub btnAddPayment_Click(sender As Object, e As EventArgs) Handles btnAddPayment.Click
        AddPaymentType(_AvailablePaymentRowSelected)
    End Sub
    Private Sub AddPaymentType(rowno As String)
        ' The code is taken from column 1 of the chosen row and stored in SETUP field 4;
        ' rebuilding the grids then moves it into the allowed list.
        Dim cd As String = tblPaymentTypesAvailable.data(rowno, 1, 1)
        dms.data("SETUP", 4, -1, 0) = cd
        btnAddPayment.Enabled = False
        populatePaymentTypes()
    End Sub


    Private Sub tblPaymentsAllowed_RowClick(RowNo As Integer) Handles tblPaymentsAllowed.RowClick
        _paymentTypeRowSelected = RowNo
        btnPaymentRemove.Enabled = True
        ' Up is disabled on the first row and down on the last, where last means the count of
        ' codes in SETUP field 4.
        If RowNo = 1 Then
            btnPaymentUp.Enabled = False
        Else
            btnPaymentUp.Enabled = True
        End If

        If RowNo = dms.Dcount("SETUP", 4, 0) Then
            btnPaymentDown.Enabled = False
        Else
            btnPaymentDown.Enabled = True
        End If
    End Sub
    Private Sub tblPaymentsAllowed_RowSelected(RowNo As Integer) Handles tblPaymentsAllowed.RowSelected
        removePAymentType(RowNo)
    End Sub
    Private Sub removePAymentType(RowNo As Integer)
        ' Deleting by row number relies on the allowed grid being built in field 4 order.
        dms.Delete("SETUP", 4, RowNo, 0)
        btnPaymentRemove.Enabled = False
        populatePaymentTypes()
    End Sub
    Private Sub btnPaymentUp_Click(sender As Object, e As EventArgs) Handles btnPaymentUp.Click
        Dim cd As String = dms.data("Setup", 4, _paymentTypeRowSelected, 0)
        ' Moving up is delete then insert one place earlier: with row 3 selected the code is
        ' removed from 3 and put back at 2.
        dms.Delete("SETUP", 4, _paymentTypeRowSelected, 0)
        dms.InsertData("SETUP", 4, _paymentTypeRowSelected - 1, 0) = cd
        populatePaymentTypes()

    End Sub

    Private Sub btnPaymentDown_Click(sender As Object, e As EventArgs) Handles btnPaymentDown.Click
        Dim cd As String = dms.data("Setup", 4, _paymentTypeRowSelected, 0)
        ' After the delete the next code has shifted into this slot, so inserting at position plus
        ' one places the moved code after it: row 2 goes back in at 3.
        dms.Delete("SETUP", 4, _paymentTypeRowSelected, 0)
        dms.InsertData("SETUP", 4, _paymentTypeRowSelected + 1, 0) = cd
        populatePaymentTypes()
    End Sub

    Private Async Sub frmAdyenSetup_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Only staff number 1 may edit; everyone else sees the panel disabled.
        If dmsuser.StaffNo <> "1" Then PanelControl1.Enabled = False
        dms.createrecord("SETUP", "PARAMETERS", "ADYEN.SETTINGS." & dmsuser.BranchNo)
        dms.createrecord("KLARNA", "PARAMETERS", "KLARNA.SETTINGS." & dmsuser.BranchNo)
        dms.createrecord("PaymentTypes", "DMS.TEXT", "ADYEN.PAYMENT.TYPES")
        populatePaymentTypes()
        dms.createrecord("CashAccount", "PARAMETERS", "PARTS.CASH.ACCOUNT." & dmsuser.BranchNo)
        Await PopulateCashAccountLookup()
    End Sub
    Private Async Function PopulateCashAccountLookup() As Task
        Try
            dms.CreateRecordOnly("tmp")
            dms.data("tmp", 1, 0, 0) = dmsuser.BranchNo
            Await rptCashAccountsHidden.PopulateCallAsync("WIN.PARTS.CASH.ACCOUNT.BALANCES", dms.record("tmp"), False)
            Dim bacs As New List(Of String)
            Dim bacsDesc As New List(Of String)

            ' Column 0 becomes the stored value and column 1 the description, filled in one loop
            ' so their positions match.
            For index As Integer = 0 To rptCashAccountsHidden.DataRowCount - 1
                bacs.Add(rptCashAccountsHidden(index, 0))
                bacsDesc.Add(rptCashAccountsHidden(index, 1))
            Next


            lupCashAccount.Description = bacsDesc.ToArray
            lupCashAccount.Value = bacs.ToArray

        Catch ex As Exception
            WriteDiagnostics($"frmAdyenSetup_PopulateCashAccountLookup - Error: {ex.Message}", Nothing)
        End Try


    End Function
End Class
