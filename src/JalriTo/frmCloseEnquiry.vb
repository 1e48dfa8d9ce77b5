' Closes a customer enquiry from a dialog. The constructors seed an "Enquiry" record with the
' enquiry number. The Close button stamps the staff number into that record, sends it to the
' back-end close program and reads the reply into a "Result" record. With the FGAUK licence,
' activity rows from that reply are forwarded one by one to the manufacturer interface before the
' outcome is checked. A lookup change shows or hides the reason box depending on field 2 of the
' enquiry record.
Imports TalvoTia
Imports DorleVo
Imports System.ComponentModel
Public Class frmCloseEnquiry
    Inherits TalvoTia.frmDmsBase

    Public Sub New(ByVal enquiryNo As String, ByVal custId As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("Enquiry")
        ' Field 1 of the Enquiry record carries the enquiry number; the close call later sends
        ' this whole record.
        dms.data("Enquiry", 1, 0, 0) = enquiryNo
        _enquiryId = enquiryNo
        _customerId = custId
    End Sub

    ''' <summary>
    ''' This overload also keeps the customer type and stock id, which only the Force24 update
    ''' reads.
    ''' </summary>
    Public Sub New(enquiryNo As String, customerId As String, customerType As CustomerType, stockId As String)
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        dms.CreateRecordOnly("Enquiry")
        dms.data("Enquiry", 1, 0, 0) = enquiryNo
        _enquiryId = enquiryNo
        _customerId = customerId
        _customerType = customerType
        _stockId = stockId
    End Sub

    Private _customerId As String = ""
    Private _enquiryId As String = ""
    Private _customerType As CustomerType
    Private _stockId As String
    Private Sub BtnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        DialogResult = DialogResult.Cancel
        Close()
    End Sub

    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Try
            dms.CreateRecordOnly("Result")
            ' The current user's staff number goes into field 5 just before the record is sent.
            dms.data("Enquiry", 5, 0, 0) = TalvoTia.frmDmsBase.dmsuser.StaffNo
            ' In the reply, field 1 is a status flag, field 2 an error text and field 3 an
            ' activity count; fields 4 to 10 hold one value per activity at value position i.
            dms.record("Result") = dms.CallProg("WIN.CUSTOMER.ENQUIRY.CLOSE", dms.record("Enquiry"))

            If dms.hasLicence("FGAUK") Then
                Dim numActivities As Integer = 0
                ' A missing or non-numeric count leaves numActivities at 0, so no activities are
                ' sent.
                Try
                    numActivities = Integer.Parse(dms.data("Result", 3, 0, 0))
                Catch
                End Try
                If numActivities > 0 Then
                    Dim ns As DmsManufacturerInterfaces.NavigatorFga = Nothing
                    Try
                        WriteDiagnostics("FGAUK Active, sending " & numActivities & " activity message(s)", Nothing)
                        ns = New DmsManufacturerInterfaces.NavigatorFga(dmsuser.BranchNo, "", "")
                        ' A count of 2, for example, reads value positions 1 and 2 of fields 4 to
                        ' 10 and sends two separate single-item messages.
                        For i As Integer = 1 To numActivities
                            Dim customerNo As String = dms.data("Result", 4, i, 0)
                            Dim typeText As String = dms.data("Result", 5, i, 0)
                            Dim typeCode As String = dms.data("Result", 6, i, 0)
                            Dim comment As String = dms.data("Result", 7, i, 0)
                            Dim contactMethod As String = dms.data("Result", 8, i, 0)
                            Dim activityDate As String = dms.data("Result", 9, i, 0)
                            Dim activityTime As String = dms.data("Result", 10, i, 0)
                            Dim activity As DmsManufacturerInterfaces.DmsAdf.Activity =
                                ns.MakeFgaActivity(customerNo, DmsManufacturerInterfaces.NavigatorFga.GetActivityType(contactMethod),
                                                   typeText, comment, activityDate, activityTime)
                            ns.SendActivity({activity})
                        Next
                    Catch ex As Exception
                        WriteDiagnostics("Error with FGAUK Activity: " & ex.Message, Nothing)
                    Finally
                        ' Cleanup errors are likewise only logged so they cannot hide the close
                        ' result.
                        Try
                            If ns IsNot Nothing Then
                                ns.Terminate()
                                ns.Dispose()
                            End If
                        Catch ex As Exception
                            WriteDiagnostics("Error with FGAUK Activity: " & ex.Message, Nothing)
                        End Try
                    End Try
                End If
            End If

            ' Activities are sent before this check, so they go out even when the close reports
            ' failure; status "0" shows the back-end message and leaves the dialog open.
            If dms.data("Result", 1, 0, 0) = "0" Then
                clsDmsData.DmsMsgbox("Error: " & dms.data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Closing Enquiry")
                Exit Sub
            End If
            DialogResult = DialogResult.OK
            Hide()
            Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCloseEnquiry.btnClose_Click - Error: " & ex.Message, Nothing)
            clsDmsData.DmsMsgbox("Error: " & ex.Message, MsgBoxStyle.Exclamation, "Closing Enquiry")
        End Try
    End Sub

    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged
        Try
            ' A value of "1" hides the reason box; any other value, empty included, shows it.
            If dms.data("Enquiry", 2, 0, 0) = "1" Then
                lblReason.Visible = False
                txtReason.Visible = False
            Else
                lblReason.Visible = True
                txtReason.Visible = True
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCloseEnquiry.DmsLookup1_DmsChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub frmCloseEnquiry_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing

    End Sub

    Private Sub frmCloseEnquiry_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' DmsTextBox1 is disabled on load so the user cannot edit it.
        DmsTextBox1.Enabled = False
    End Sub

    ''' <summary>
    ''' Saves an EnquiryCancelled update for the stored customer, stock and enquiry with today's
    ''' date and the current user and branch; a failed result is reported in a message box.
    ''' </summary>
    Private Async Function SendForce24EnquiryCancelledEvent() As Task
        Using force24Repo As New Force24Repository(dms)
            Dim result As Navigator.Common.OperationResult =
                    Await force24Repo.SaveForce24Update(_customerId, Force24UpdateType.EnquiryCancelled,
                                                        clsDmsData.Date(), _customerType,
                                                        dmsuser.StaffNo, dmsuser.BranchNo, _stockId, _enquiryId)

            If Not result.Success Then
                DevExpress.XtraEditors.XtraMessageBox.Show($"Looks like something went wrong while sending the update to Force24...{vbCrLf}{result.Message}",
                              "Oh no!",
                              MessageBoxButtons.OK)
            End If
        End Using
    End Function
End Class
