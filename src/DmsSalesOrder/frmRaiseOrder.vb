' Shows a dialog that gathers order details into an "OrderDetails" record on the shared dms data
' store, then copies them onto the "SalesOrder" record when the user confirms. The constructor
' creates the record and fills in defaults. The Load handler hides the fleet quantity when needed
' and uses licences to choose the email checkbox text and the EmailType. Confirm runs Allowclose,
' which validates the details and copies them across, then may check the customer's details before
' closing. A scheduler dialog can also fill in the delivery date and time.
Imports System.Windows.Forms
Imports DorleVo.DmsTextBox
Imports DorleVo

Friend Class frmRaiseOrder
        Inherits TalvoTia.frmDmsBase

        Private _salesOrder As SalesOrder
        ''' <summary>
        ''' Set by SetSendEmailContractAndDepositCheckBox and reset to None by ConfirmOrder when the
        ''' email flag is not "1".
        ''' </summary>
        Private _EmailType As SendEmailType

    Public Property EmailType As SendEmailType
        Get
            Return _EmailType
        End Get
        Set(value As SendEmailType)
            _EmailType = value
        End Set
    End Property

#Region "Properties"
    Public Sub New(ByVal xdms As clsDmsData, salesOrder As SalesOrder)
            ' This call is required by the Windows Form Designer.
            InitializeComponent()
            dms = xdms
            ' Create Records
            dms.createrecord("OrderDetails", "PARAMETERS", "JUNK", clsDmsData.ReadAction.JUSTREAD)

        ' Set Default Data to be displayed
        dms.set_data("OrderDetails", 3, 0, 0, clsDmsData.Date() + 7)
        dms.set_data("OrderDetails", 5, 0, 0, "1")
        dms.set_data("OrderDetails", 6, 0, 0, 2)

        _salesOrder = salesOrder
    End Sub

        Public Property DepositAmount() As String
            Get
                DepositAmount = dms.get_data("OrderDetails", 1, 0, 0)
            End Get
            Set(ByVal Value As String)
                ' An empty value is ignored, so the stored deposit stays as it was.
                If Not Value = String.Empty Then
                    dms.set_data("OrderDetails", 1, 0, 0, Value)
                End If
            End Set
        End Property

#End Region

#Region "Form Load"

        Private Sub FrmRaiseOrder_Load(sender As Object, e As EventArgs) Handles MyBase.Load
            Try
            If dms.hasLicence("CIS") Then
                GcProofs.Visible = True
            End If

            ' Or evaluates both reads, and the fleet quantity is hidden when either SalesOrder
            ' field has any value.
            If dms.get_data("SalesOrder", 23, 0, 0) <> "" Or dms.get_data("SalesOrder", 2, 0, 0) <> "" Then
                lblFleetQty.Visible = False
                txtFleetQty.Visible = False
            End If

                ' Allowclose only asks about a fleet order when field 9 is above 1, so this
                ' default of 1 means no prompt unless the user raises it.
                dms.set_data("OrderDetails", 9, 0, 0, 1)

                SetSendEmailContractAndDepositCheckBox()
            Catch ex As Exception
                WriteDiagnostics("frmRaiseOrder_frmRaiseOrder_Load - Error: " & ex.Message, Nothing)
            End Try
        End Sub

    ''' <summary>
    ''' Chooses from four outcomes. SIGNABLE without PAYLINK gives ContractOnly. PAYLINK without
    ''' SIGNABLE on an order flagged "1" disables the checkbox and gives None. Having both licences
    ''' gives ContractAndPayment only when the order is not flagged.
    ''' </summary>
    Private Sub SetSendEmailContractAndDepositCheckBox()
        If dms.hasLicence("SIGNABLE") Then
            If dms.hasLicence("PAYLINK") Then
                If dms.get_data("SalesOrder", 142, 2, 0) = "1" Then ' Is Fleet?
                    ChkSendPaymentAndContractViaEmail.Text = "Send contract to sign via email"
                    EmailType = SendEmailType.ContractOnly
                Else
                    ChkSendPaymentAndContractViaEmail.Text = "Send contract to sign and pay deposit via email"
                    EmailType = SendEmailType.ContractAndPayment
                End If

            Else
                ChkSendPaymentAndContractViaEmail.Text = "Send contract to sign via email"
                EmailType = SendEmailType.ContractOnly
            End If
        Else
            If dms.hasLicence("PAYLINK") Then
                If dms.get_data("SalesOrder", 142, 2, 0) = "1" Then ' Is Fleet?
                    ChkSendPaymentAndContractViaEmail.enabled = False
                    EmailType = SendEmailType.None
                Else
                    ChkSendPaymentAndContractViaEmail.Text = "Send email to pay deposit online"
                    EmailType = SendEmailType.PaymentOnly
                End If
            Else
                ChkSendPaymentAndContractViaEmail.enabled = False
                EmailType = SendEmailType.None
            End If
        End If
    End Sub
#End Region

#Region "Buttons"

    Private Sub BtnConfirm_Click(sender As Object, e As EventArgs) Handles btnConfirm.Click
        ConfirmOrder()
    End Sub

    Private Sub ConfirmOrder()
        ' Allowclose has already written the details to SalesOrder before the email check runs. If
        ' the customer check fails, the form stays open.
        If Not Allowclose() Then Exit Sub

        ' Any value other than "1" drops the licence-based choice, so the email type becomes None.
        If dms.get_data("EmailType", 1, 0, 0) = "1" Then
            If Not _salesOrder.CustomerHasAllInfoNeeded() Then Exit Sub
        Else
            EmailType = SendEmailType.None
        End If

        Me.Close()
    End Sub

    ''' <summary>
    ''' Starts as True, and each failed check sets it to False without stopping, so every message
    ''' can appear. Example: no delivery date plus a quantity of 3 answered Yes returns False. The
    ''' SalesOrder copy runs whatever the result. Any exception logs a diagnostic and returns False.
    ''' </summary>
    Private Function Allowclose() As Boolean
        Try
            Allowclose = True

            If dms.get_data("OrderDetails", 3, 0, 0) = "" Then
                clsDmsData.DmsMsgbox("Must have Delivery Date!", vbOKOnly, Nothing)
                Allowclose = False
            End If

            ' CDbl throws on an empty or non-numeric quantity, and the Catch turns that into
            ' False. Example: "3" is above 1, so the user is asked to confirm 3 vehicles.
            If CDbl(dms.get_data("OrderDetails", 9, 0, 0)) > 1 Then
                If clsDmsData.DmsMsgbox("Raise Fleet Order for " & dms.get_data("OrderDetails", 9, 0, 0) & " Vehicles?",
                                        vbYesNo, "Fleet Order") = vbNo Then
                    Allowclose = False
                End If
            End If

            ' Field 9 is copied into both SalesOrder 134 and 136. Field 7 is read through
            ' get_datanumeric.
            dms.set_data("SalesOrder", 26, 0, 0, dms.get_data("OrderDetails", 3, 0, 0))
            dms.set_data("SalesOrder", 18, 4, 0, dms.get_data("OrderDetails", 4, 0, 0))
            dms.set_data("SalesOrder", 127, 0, 0, dms.get_datanumeric("OrderDetails", 7, 0, 0))
            dms.set_data("SalesOrder", 134, 0, 0, dms.get_data("OrderDetails", 9, 0, 0))
            dms.set_data("SalesOrder", 136, 0, 0, dms.get_data("OrderDetails", 9, 0, 0))
            dms.set_data("SalesOrder", 139, 1, 0, dms.get_data("OrderDetails", 10, 0, 0))
            dms.set_data("SalesOrder", 139, 2, 0, dms.get_data("OrderDetails", 11, 0, 0))
            dms.set_data("SalesOrder", 139, 3, 0, dms.get_data("OrderDetails", 12, 0, 0))

        Catch ex As Exception
            WriteDiagnostics("frmRaiseOrder_allowclose - Error: " & ex.Message, Nothing)
            Allowclose = False
        End Try
    End Function

    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub BtnSchedule_Click(sender As Object, e As EventArgs) Handles btnSchedule.Click
        Try
            ' Using disposes the calendar even when it is cancelled or throws. Nothing is written
            ' unless it returns OK.
            Using frmScheduler = New QualaVel.frmVehicleHandoverCalendar(True)
                If frmScheduler.ShowDialog() = DialogResult.OK Then
                    dms.set_dataDate("OrderDetails", 3, 0, 0, frmScheduler.ScheduledDate)
                    dms.set_dataTime("OrderDetails", 4, 0, 0, frmScheduler.ScheduledTime)
                    ' Field 8 is set to "1" only when the date and time come from the scheduler.
                    dms.set_data("OrderDetails", 8, 0, 0, "1")

                    lblDelDate.Text = "Delivery Date"
                    lblDelTime.Text = "Delivery Time"
                End If
            End Using
        Catch ex As Exception
            WriteDiagnostics("frmRaiseOrder_btnSchedule_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub
#End Region
    End Class
