' Turns an existing invoice into a mail order. The constructor stores the invoice and builds a
' "MailOrder" record from it and from the customer's record. The load handler then asks a server
' program whether the customer has a private account. The user steps through the invoice-to,
' deliver-to and card tabs, and the process button sends MailOrder to another server program.
' Every method shares state only through the named records held by dms, so Invoice must exist
' before PopulateMailOrderRecord runs, and MailOrder field 4 must be set before setPaymentType
' reads it.
Imports TalvoTia
Imports DorleVo.clsDmsData
Imports PrideRel
Imports DorleVo

Partial Public Class frmPartsSalesMailOrder : Inherits TalvoTia.frmDmsBase
    Public Sub New(Invoice As DynamicArray)
        InitializeComponent()
        ' Invoice is created and filled before PopulateMailOrderRecord because that method copies
        ' invoice fields into MailOrder.
        dms.CreateRecordOnly("Invoice")
        dms.record("Invoice") = Invoice
        PopulateMailOrderRecord()
    End Sub

    Private Sub frmPartsSalesMailOrder_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Checking radCNP fires RadioButton1_CheckedChanged, which enables the card group;
        ' setPaymentType then decides whether the account option can be picked.
        radCNP.Checked = True
        setPaymentType()

    End Sub

    Private Sub setPaymentType()
        '+++ Function to determine if the customer has a Private Account
        Try
            dms.CreateRecordOnly("Customer2")
            ' The request carries the customer number from MailOrder field 4, the user's branch,
            ' and invoice field 44 read as a number.
            dms.data("Customer2", 1, 0, 0) = dms.data("MailOrder", 4, 0, 0)
            dms.data("Customer2", 2, 0, 0) = dmsuser.BranchNo
            dms.data("Customer2", 3, 0, 0) = dms.datanumeric("Invoice", 44, 0, 0)

            ' The reply replaces the request record, so field 3 read below is the server's answer,
            ' not the invoice value sent.
            dms.record("Customer2") = dms.CallProg("WIN.PARTS.CUSTOMER", dms.record("Customer2"))

            ' An empty account number disables the radio button, so the private account path in
            ' btnProcess_Click cannot be chosen.
            If dms.data("Customer2", 3, 0, 0) <> "" Then
                radPrivateAccount.Text = "Account No : " & dms.data("Customer2", 3, 0, 0)
                radPrivateAccount.Enabled = True
            Else
                radPrivateAccount.Text = "No Private £ccount"
                radPrivateAccount.Enabled = False
            End If

        Catch ex As Exception
            Me.WriteDiagnostics("frmPartsSalesMailOrder_setPaymentType - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub PopulateMailOrderRecord()
        Try
            ' Field events are suppressed while the record is filled and turned back on at the end
            ' of the Try block.
            dms.NoEvents = True

            Dim oCustomer As New JalriTo.Customer

            dms.CreateRecordOnly("MailOrder")
            ' Set Interface Data
            dms.data("MailOrder", 1, 0, 0) = [Date]()
            dms.data("MailOrder", 2, 0, 0) = dmsuser.StaffNo

            ' The customer number comes from the first value of invoice field 25.
            dms.data("MailOrder", 4, 0, 0) = dms.data("Invoice", 25, 1, 0)

            ' With no customer on the invoice, SearchCustomerNoVehicle supplies one, and
            ' setPaymentType runs here as well as from the load handler.
            If dms.data("MailOrder", 4, 0, 0) = "" Then
                dms.data("MailOrder", 4, 0, 0) = oCustomer.SearchCustomerNoVehicle()
                setPaymentType()
            End If

            ' Reads the customer with that number from CUSTOMERS into the "Customer" record that
            ' the copies below use.
            dms.createrecord("Customer", "CUSTOMERS", dms.data("MailOrder", 4, 0, 0), ReadAction.Read)

            dms.data("MailOrder", 5, 1, 0) = dms.data("Customer", 1, 1, 0)
            dms.data("MailOrder", 5, 2, 0) = dms.data("Customer", 1, 2, 0)
            dms.data("MailOrder", 5, 3, 0) = dms.data("Customer", 1, 3, 0)
            dms.data("MailOrder", 6, 0, 0) = dms.data("Customer", 2, 0, 0)
            dms.data("MailOrder", 7, 0, 0) = dms.data("Customer", 4, 3, 1)

            ' When the first value of Customer field 4 is empty, value 5 is used; otherwise
            ' subvalues 1 and 2 are joined with a space, so "A" and "B" give "A B".
            If dms.data("Customer", 4, 1, 0) = "" Then
                dms.data("MailOrder", 8, 0, 0) = dms.data("Customer", 4, 5, 1)
            Else
                dms.data("MailOrder", 8, 0, 0) = dms.data("Customer", 4, 1, 1) & " " & dms.data("Customer", 4, 1, 2)
            End If


            ' The deliver-to fields 9 to 12 start as copies of the invoice-to fields 5 to 8, with
            ' field 5 copied whole, all its values included.
            dms.data("MailOrder", 9, 0, 0) = dms.data("MailOrder", 5, 0, 0)
            dms.data("MailOrder", 10, 0, 0) = dms.data("MailOrder", 6, 0, 0)
            dms.data("MailOrder", 11, 0, 0) = dms.data("MailOrder", 7, 0, 0)
            dms.data("MailOrder", 12, 0, 0) = dms.data("MailOrder", 8, 0, 0)

            ' Invoice field 3 feeds both MailOrder fields 18 and 19.
            dms.data("MailOrder", 13, 0, 0) = dms.data("Invoice", 1, 0, 0)
            dms.data("MailOrder", 14, 0, 0) = dms.data("Invoice", 4, 0, 0)
            dms.data("MailOrder", 15, 0, 0) = dms.data("Invoice", 5, 0, 0)
            dms.data("MailOrder", 16, 0, 0) = dms.data("Invoice", 6, 0, 0)
            dms.data("MailOrder", 17, 0, 0) = dms.data("Invoice", 7, 0, 0)
            dms.data("MailOrder", 18, 0, 0) = dms.data("Invoice", 3, 0, 0)
            dms.data("MailOrder", 19, 0, 0) = dms.data("Invoice", 3, 0, 0)

            dms.NoEvents = False

        Catch ex As Exception
            Me.WriteDiagnostics("frmPartsSalesMailOrder_PopulateMailOrderRecord - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btntoDeliverTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btntoDeliverTo.Click
        TabControl1.SelectedTabPage = tabDeliverto
    End Sub

    Private Sub btnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProcess.Click
        Dim DS As String = ""

        If radCNP.Checked Then
            ' Credit/Debit Card Payment

        End If


        ' Private account payment sets type "2" in field 42 and puts Customer field 6 in its
        ' second value.
        If radPrivateAccount.Checked Then
            dms.data("MailOrder", 42, 0, 0) = "2"
            dms.data("MailOrder", 42, 2, 0) = dms.data("Customer", 6, 0, 0)     'Account No
        End If

        dms.data("MailOrder", 34, 0, 0) = 1
        dms.data("MailOrder", 40, 0, 0) = dmsuser.BranchNo

        dms.CreateRecordOnly("Result")

        ' On a "1" in Result field 1, field 2 holds the new order number and the dialog closes
        ' with OK; otherwise field 2 is shown as the message and the form stays open.
        dms.record("Result") = dms.CallProg("WIN.RETAIL.MAILORDER.CREATE", dms.record("MailOrder"))

        If dms.data("Result", 1, 0, 0) = "1" Then
            DmsMsgbox("Mail Order No: " & dms.data("Result", 2, 0, 0) & " Created." & vbCrLf & DS, MsgBoxStyle.OkOnly, Nothing)
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Else
            DmsMsgbox(dms.data("Result", 2, 0, 0), MsgBoxStyle.OkOnly, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Adds the sums of fields 15 and 16 and divides by 100, so 1250 and 250 give 15; any error
    ''' gives Nothing.
    ''' </summary>
    Private Function TotalSale() As String

        Try
            TotalSale = (dms.sumdata("MailOrder", 15, 0, 0) + dms.sumdata("MailOrder", 16, 0, 0)) / 100
        Catch eR As Exception
            Me.WriteDiagnostics("frmPartsSalesMailOrder_TotalSale - Error: " & eR.Message, Nothing)
            TotalSale = Nothing
        End Try

    End Function

    Private Function PostCode() As String

        ' The ADDRESSES record is read once under "Address" and reused, even if MailOrder field 6
        ' later changes.
        If dms.RecordExists("Address") = False Then
            dms.createrecord("Address", "ADDRESSES", dms.data("MailOrder", 6, 1, 0), ReadAction.Read)
        End If
        PostCode = dms.data("Address", 1, 0, 0)

    End Function

    ''' <summary>
    ''' MailOrder field 6 value 2 is an index into the address record's field 3.
    ''' </summary>
    Private Function HouseNo() As String

        ' If the customer has selected a house from the address record
        ' Then h/no isusd from this 
        Try
            ' An index of 0 means no house is picked, so an empty string is returned without
            ' reading the address.
            If dms.datanumeric("MailOrder", 6, 2, 0) = 0 Then
                HouseNo = ""
                Exit Function
            End If

            If dms.RecordExists("Address") = False Then
                dms.createrecord("Address", "ADDRESSES", dms.data("MailOrder", 6, 1, 0), ReadAction.Read)
            End If
            HouseNo = dms.data("Address", 3, dms.datanumeric("MailOrder", 6, 2, 0), 0)
        Catch eR As Exception
            Me.WriteDiagnostics("frmPartsSalesMailOrder_HouseNo - Error: " & eR.Message, Nothing)
            HouseNo = Nothing
        End Try

    End Function

    Private Sub btnDeliveryNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeliveryNext.Click
        Try
            TabControl1.SelectedTabPage = tabCreditCard
        Catch eR As Exception
            Me.WriteDiagnostics("frmPartsSalesMailOrder_btnDeliveryNext_Click - Error: " & eR.Message, Nothing)
        End Try
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedPageChanged
        Try
            ' Each tab sets which button Enter presses. Any tab other than the first two, the card
            ' tab included, makes Enter press Process.
            Select Case TabControl1.SelectedTabPage.Name
                Case "tabInvoiceTo"
                    Me.AcceptButton = btntoDeliverTo
                    txtInvoiceTelNo.Focus()
                Case "tabDeliverto"
                    Me.AcceptButton = btnDeliveryNext
                Case Else
                    Me.AcceptButton = btnProcess
                    txtCreditCardNo.Focus()
            End Select
        Catch eR As Exception
            Me.WriteDiagnostics("frmPartsSalesMailOrder_TabControl1_SelectedIndexChanged - Error: " & eR.Message, Nothing)
        End Try
    End Sub

    Private Sub tabCreditCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabCreditCard.Click
    End Sub

    Private Sub tabInvoiceTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabInvoiceTo.Click
    End Sub

    Private Sub radPrivateAccount_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radPrivateAccount.CheckedChanged
        Try
            ' This handler only disables the card group; it is enabled again from
            ' RadioButton1_CheckedChanged when radCNP is checked.
            If radPrivateAccount.Checked Then
                grpCreditCard.Enabled = False
            End If
        Catch eR As Exception
            Me.WriteDiagnostics("frmPartsSalesMailOrder_radPrivateAccount_CheckedChanged - Error: " & eR.Message, Nothing)
        End Try
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles radCNP.CheckedChanged
        Try
            ' Card details are editable only while card payment is chosen.
            If radCNP.Checked Then
                grpCreditCard.Enabled = True
            Else
                grpCreditCard.Enabled = False
            End If
        Catch eR As Exception
            Me.WriteDiagnostics("frmPartsSalesMailOrder_RadioButton1_CheckedChanged - Error: " & eR.Message, Nothing)
        End Try

    End Sub

    Private Sub DmsTextBox13_DmsUpdated() Handles DmsTextBox13.DmsUpdated
        ' Keep the CV2 code to at most 4 digits
        Try
            ' Only the first four characters are kept, so "12345" becomes "1234".
            If dms.data("CreditCard", 5, 0, 0).Length > 4 Then
                dms.data("CreditCard", 5, 0, 0) = dms.data("CreditCard", 5, 0, 0).Substring(0, 4)
            End If
        Catch eR As Exception
            Me.WriteDiagnostics("frmPartsSalesMailOrder_DmsTextBox13_DmsUpdated - Error: " & eR.Message, Nothing)
        End Try
    End Sub
End Class
