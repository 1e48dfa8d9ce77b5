' Lets the user choose a customer, builds a blacklist entry from that customer's details, and lets
' them confirm or discard it. On load, a preset CustomerNumber is used as is; otherwise a customer
' search runs, and an empty or failed search closes the form at once. PopulateCustomer creates
' BListItem and writes name, email and mobile into the "customer" record of dms, which the form's
' controls are refreshed from. The caller reads BListItem after the form closes: Nothing means no
' customer or cancel, otherwise it holds the edited contact details and flags.
Imports DorleVo

Public Class frmMimetoBlackListEdit
    Private _cust As Customer

    ''' <summary>
    ''' The form's result; DmsButton1 and the no-customer path set it to Nothing.
    ''' </summary>
    Public BListItem As BlackListItem
    ''' <summary>
    ''' The caller sets this before showing the form; left empty, Load searches for a customer
    ''' instead.
    ''' </summary>
    Public CustomerNumber As String = String.Empty
    ''' <summary>
    ''' Set only by CustomerSearch when no account was picked or the search failed; Load then closes the form.
    ''' </summary>
    Private _noCust As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Function CustomerSearch() As Customer
        Try
            Dim cust As New Customer
            cust.SearchCustomerNoVehicle()

            ' No account picked: the empty customer is still returned, but Load closes the form.
            If cust.CustomerId = String.Empty Then
                _noCust = True
            End If

            Return cust
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoBlackListEdit.CustomerSearch - Error: " & ex.Message, Nothing)
            ' Returns Nothing and sets _noCust so Load closes the form.
            _noCust = True
            Return Nothing
        End Try
    End Function

    Private Sub frmMimetoBlackListEdit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If CustomerNumber.Length = 0 Then
                _cust = CustomerSearch()
            Else
                _cust = New Customer
                _cust.CustomerId = CustomerNumber
            End If

            If _noCust Then
                Me.Close()
                ' Cleared so the caller gets no item.
                Me.BListItem = Nothing
            Else
                PopulateCustomer()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoBlackListEdit.frmMimetoBlackListEdit_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub PopulateCustomer()
        Try
            Dim customerString As String = String.Empty
            Dim email As String = String.Empty
            ' Separates the fields of customerString, which is passed to the BlackListItem
            ' constructor.
            Dim col As String = DorleVo.clsDmsData.VM

            Try
                ' Only the first comma-separated address is kept; any failure leaves email empty.
                email = _cust.EmailAddressList.Split(","c)(0)
            Catch
            End Try

            Me.DmsTxtCustName.Text = email

            ' Seven fields: customer id, email, mobile, three "1" values, today's short date; e.g.
            ' id C1, email a@b, mobile 555 gives C1, a@b, 555, 1, 1, 1, date joined by col.
            customerString = _cust.CustomerId & col & _
                             email & col & _
                             _cust.CustomerMobileNo & col & _
                             "1" & col & _
                             "1" & col & _
                             "1" & col & _
                             Date.Now.ToShortDateString

            Me.BListItem = New BlackListItem(customerString)

            ' The record must exist before fields 1 to 3 are written.
            If Not dms.RecordExists("customer") Then dms.CreateRecordOnly("customer")

            dms.data("customer", 1, 0, 0) = _cust.CustomerName
            dms.data("customer", 3, 0, 0) = _cust.CustomerEmail
            dms.data("customer", 2, 0, 0) = _cust.CustomerMobileNo

            ' These lines only ever check boxes; none are unchecked here.
            If BListItem.masterFileOverride.Equals(True) Then Me.CheckBoxOverride.Checked = True
            If BListItem.exludeThisMobile.Equals(True) Then Me.CheckBoxSms.Checked = True
            If BListItem.excludeThisEmail.Equals(True) Then Me.CheckBoxEmail.Checked = True

            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoBlackListEdit.PopulateCustomer - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        Try
            Me.BListItem = Nothing
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoBlackListEdit.DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsButton2_Click(sender As Object, e As EventArgs) Handles DmsButton2.Click
        Try
            ' Reads back the possibly edited values from the same fields PopulateCustomer wrote: 3
            ' for email, 2 for mobile.
            Me.BListItem.emailAddress = dms.data("customer", 3, 0, 0)
            Me.BListItem.mobileNumber = dms.data("customer", 2, 0, 0)

            ' Only unchecking changes a flag, to False; a checked box keeps the item's existing
            ' value.
            If CheckBoxEmail.Checked.Equals(False) Then Me.BListItem.excludeThisEmail = False
            If CheckBoxOverride.Checked.Equals(False) Then Me.BListItem.masterFileOverride = False
            If CheckBoxSms.Checked.Equals(False) Then Me.BListItem.exludeThisMobile = False

            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmMimetoBlackListEdit.DmsButton2_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
