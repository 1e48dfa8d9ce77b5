' Builds a Billing record from a hire agreement in a dialog and returns the user's choice through
' DialogResult. The constructor stores the agreement as the Hire record and derives default values
' for Billing fields 1 to 4 from it. The public properties read and write Billing fields 1 to 7
' directly, so a caller that sets or reads them works on the same record the form edits. Invoice
' closes with OK, Cancel closes with Cancel, and ticking DmsCheckBox1 closes with Retry.
Imports PrideRel
Imports DorleVo.clsDmsData

Public Class frmHirePartialBilling
	Inherits TalvoTia.frmDmsBase

    Public Sub New(ByVal HireAgreement As DynamicArray)
	MyBase.New()
	'This call is required by the Windows Form Designer.
	InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        dms.CreateRecordOnly("Hire")
        ' Hire must be set before the Billing defaults below, since every one of them reads from
        ' it.
        dms.record("Hire") = HireAgreement

        dms.CreateRecordOnly("Billing")

        dms.data("Billing", 1) = dms.data("Hire", 4)
        dms.data("Billing", 2) = dms.data("Hire", 5)

        ' Field 76 being empty picks field 2 as the base, otherwise field 76 is used. Example:
        ' Hire 4 = 100 and Hire 2 = 90 give Billing 3 = 100 + 100 - 90 = 110, so the result sits
        ' as far past field 4 as field 4 sits past the base.
        If dms.data("Hire", 76) = "" Then
            dms.data("Billing", 3) = dms.datanumeric("Hire", 4) + dms.datanumeric("Hire", 4) - dms.datanumeric("Hire", 2)
        Else
            dms.data("Billing", 3) = dms.datanumeric("Hire", 4) + dms.datanumeric("Hire", 4) - dms.datanumeric("Hire", 76)
        End If
        dms.data("Billing", 4) = dms.datanumeric("Hire", 5)

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInvoice.Click
        ' Fields 6 and 7 are required only when field 5 holds "1"; if either is empty the form
        ' stays open with no DialogResult set.
        If dms.data("Billing", 5) = "1" AndAlso (dms.data("Billing", 6) = "" Or dms.data("Billing", 7) = "") Then
            DmsMsgbox("Return fuel and mileage must be entered!", MsgBoxStyle.Exclamation, "Return Vehicle")
            Exit Sub
        End If

        Me.DialogResult = DialogResult.OK
        Me.Close()

    End Sub

	Public Property InvoiceToDate() As String
		Get
            Return dms.data("Billing", 1)
		End Get
		Set(ByVal Value As String)
            dms.data("Billing", 1) = Value
		End Set
	End Property

	Public Property InvoiceToTime() As String
		Get
            Return dms.data("Billing", 2)
		End Get
		Set(ByVal Value As String)
            dms.data("Billing", 2) = Value
		End Set
	End Property

    Private Sub frmHirePartialBilling_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

	Public Property ExtendToDate() As String
		Get
            Return dms.data("Billing", 3)
		End Get
		Set(ByVal Value As String)
            dms.data("Billing", 3) = Value
		End Set
	End Property

	Public Property ExtendToTime() As String
		Get
            Return dms.data("Billing", 4)
		End Get
		Set(ByVal Value As String)
            dms.data("Billing", 4) = Value
		End Set
	End Property

	''' <summary>
	''' The setter stores numeric 1 or 0, while the getter compares the stored text with "1", so any
	''' other value reads as False.
	''' </summary>
	Public Property CloseAgreement() As Boolean
		Get
            If dms.data("Billing", 5) = "1" Then
                Return True
            Else
                Return False
            End If
		End Get
		Set(ByVal Value As Boolean)
            If Value Then
                dms.data("Billing", 5) = 1
            Else
                dms.data("Billing", 5) = 0
            End If
		End Set
	End Property

	Public Property Miles() As String
		Get
            Return dms.data("Billing", 6)
		End Get
		Set(ByVal Value As String)
            dms.data("Billing", 6) = Value
		End Set
	End Property

	Public Property Fuel() As String
		Get
            Return dms.data("Billing", 7)
		End Get
		Set(ByVal Value As String)
            dms.data("Billing", 7) = Value
		End Set
	End Property

    Private Sub DmsCheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsCheckBox1.CheckedChanged
        ' Checking the box ends the dialog with Retry; unchecking it shows the extend date and
        ' time boxes and hides fuel and miles.
        If DmsCheckBox1.Checked = True Then
            Me.DialogResult = DialogResult.Retry
            Me.Close()
        Else
            lblExtendDate.Visible = True
            lblExtendTime.Visible = True
            txtExtendDate.Visible = True
            txtExtendTime.Visible = True
            txtFuel.Visible = False
            txtMiles.Visible = False

        End If
    End Sub

    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
        ' An entry below field 76 is reset to one more than it, e.g. 76 = 500 and an entry of 480
        ' gives 501. When field 76 is empty, an entry below field 2 falls back to field 4.
        If dms.datanumeric("Billing", 1) < dms.datanumeric("Hire", 76) Then
            DmsMsgbox("Invoice to must be after last invoice date!", MsgBoxStyle.Exclamation, "Invoice")
            dms.data("Billing", 1) = CDbl(dms.data("Hire", 76)) + 1
        ElseIf dms.data("Hire", 76) = "" And dms.datanumeric("Billing", 1) < dms.datanumeric("Hire", 2) Then
            DmsMsgbox("Invoice to must be after rental from date!", MsgBoxStyle.Exclamation, "Invoice")
            dms.data("Billing", 1) = dms.data("Hire", 4)
        End If
    End Sub

End Class
