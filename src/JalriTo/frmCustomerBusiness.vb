' Edits one business customer record through the shared dms data layer, along with a per-customer
' service reminder mailing list held in a separate SMList record. The constructor opens CUSTOMER
' for writing and copies it into CustomerBak. Load fills the controls and opens SMList through
' RefreshLup. Closing writes both records unless Cancel has already released them. Edits to
' attribute 1 are checked against the value it had when the form opened. The remaining buttons
' send email or SMS to the stored contact fields, or blank the personal fields through the
' WIN.CUSTOMER.WRITE program.
Imports DorleVo.clsDmsData
Imports DmsObjects
Imports DmsObjects.Functions
Imports System.Text.RegularExpressions
Friend Class frmCustomerBusiness
    Inherits TalvoTia.frmDmsBase
    ''' <summary>
    ''' Key of the record being edited; it also forms the SMList key suffix and is passed to the
    ''' email form and to sendsms.
    ''' </summary>
    Dim customerid As String
    ''' <summary>
    ''' Set after a save or on closing; once True, DmsTextBox1_DmsUpdated exits at once, so the name
    ''' warnings cannot fire during or after the final write.
    ''' </summary>
    Private _Updated As Boolean = False
    Dim OriginalName As String
    ''' <summary>
    ''' Set False while the user has cancelled the name-change warning; set back to True by
    ''' accepting it, by the next update or by Cancel.
    ''' </summary>
    Public allowClose As Boolean = True
    Private SMIndex As String = Nothing
    ''' <summary>
    ''' Rebuilt from scratch by every RefreshLup call and used as the source for both arrays of
    ''' LupMList.
    ''' </summary>
    Private SMs As New List(Of String)

    Public Sub New(ByVal custid As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Must be assigned before createrecord, which uses it as the record key.
        customerid = custid

        ' Add any initialization after the InitializeComponent() call.
        Dim rtn As Boolean = dms.createrecord("CUSTOMER", "CUSTOMERS.BUSINESS", customerid, DorleVo.clsDmsData.ReadAction.DmsWrite)

        ' Whole-record snapshot taken right after the read; DmsTextBox1_DmsUpdated restores
        ' attribute 1 from it if the user declines to blank that field.
        dms.CreateRecordOnly("CustomerBak")
        dms.record("CustomerBak").StringVal = dms.record("CUSTOMER").StringVal
        ' Attribute 1 as read at open; an empty value here turns off the change warning for the
        ' life of the form.
        OriginalName = dms.data("Customer", 1, 0, 0)
    End Sub

    Private Sub frmCustomerBusiness_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            ' An empty value leaves the combo at its designer default; otherwise the stored text
            ' is converted implicitly to the index.
            If dms.data("Customer", 4, 7, 0) <> "" Then
                ComboBox1.SelectedIndex = dms.data("Customer", 4, 7, 0)
            End If

            ' Only the stored value "1" means NonUK; any other value, including empty, means
            ' False.
            DmsAddress1.NonUK = If(dms.data("CUSTOMER", 4, 6, 0) = "1", True, False)

            ' RefreshLup opens SMList, so it has to run before SMList's flag at attribute 2 is
            ' read; setting CheckBox1 then raises CheckedChanged, which writes the same flag back
            ' and refreshes again.
            RefreshLup()
            If dms.data("SMList", 2, 1, 0) = "1" Then
                CheckBox1.Checked = True
            Else
                CheckBox1.Checked = False
            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerBusiness.frmCustomerBusiness_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Set only by Cancel, and read by OnClosing to skip the write.
    ''' </summary>
    Private _Cancel As Boolean

    Protected Overrides Sub OnClosing(ByVal e As System.ComponentModel.CancelEventArgs)

        Try
            If Not _Cancel Then
                WriteCustomerBusinessRecord()
            End If
            ' Set even when the save was skipped, so no later DmsUpdated event can raise dialogs
            ' while the form closes.
            _Updated = True

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerBusiness.OnClosing - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Stamps staff number and date, stores the combo index and sets attribute 2,2 to 1. It then
    ''' strips spaces from the email and phone fields, e.g. "01234 567 890" becomes "01234567890",
    ''' stores the NonUK flag, saves the address control, and writes CUSTOMER followed by SMList.
    ''' </summary>
    Sub WriteCustomerBusinessRecord()

        dms.set_data("CUSTOMER", 19, 0, 0, dmsuser.StaffNo)
        dms.set_data("CUSTOMER", 18, 0, 0, dms.Date)
        dms.set_data("CUSTOMER", 4, 7, 0, ComboBox1.SelectedIndex)
        dms.set_data("CUSTOMER", 2, 2, 0, 1)

        ' Any failure while stripping spaces is ignored, so the flag, address and record writes
        ' below still happen.
        Try
            If dms.data("CUSTOMER", 4, 1, 0) <> "" Then
                dms.set_data("CUSTOMER", 4, 1, 0, dms.data("CUSTOMER", 4, 1, 0).Replace(" ", ""))
            End If
            If dms.data("CUSTOMER", 4, 2, 0) <> "" Then
                dms.set_data("CUSTOMER", 4, 2, 0, dms.data("CUSTOMER", 4, 2, 0).Replace(" ", ""))
            End If

            If dms.data("CUSTOMER", 4, 3, 1) <> "" Then
                dms.set_data("CUSTOMER", 4, 3, 1, dms.data("CUSTOMER", 4, 3, 1).Replace(" ", ""))
            End If
            If dms.data("CUSTOMER", 4, 3, 2) <> "" Then
                dms.set_data("CUSTOMER", 4, 3, 2, dms.data("CUSTOMER", 4, 3, 2).Replace(" ", ""))
            End If
            If dms.data("CUSTOMER", 4, 4, 0) <> "" Then
                dms.set_data("CUSTOMER", 4, 4, 0, dms.data("CUSTOMER", 4, 4, 0).Replace(" ", ""))
            End If

            If dms.data("CUSTOMER", 4, 5, 1) <> "" Then
                dms.set_data("CUSTOMER", 4, 5, 1, dms.data("CUSTOMER", 4, 5, 1).Replace(" ", ""))
            End If

            If dms.data("CUSTOMER", 4, 5, 3) <> "" Then
                dms.set_data("CUSTOMER", 4, 5, 3, dms.data("CUSTOMER", 4, 5, 3).Replace(" ", ""))
            End If

        Catch
        End Try

        dms.set_data("CUSTOMER", 4, 6, 0, IIf(DmsAddress1.NonUK, "1", "0"))

        ' Runs before WriteRecord so the address control's values are in the record that is
        ' written.
        DmsAddress1.SaveAddressNoReset()

        dms.WriteRecord("CUSTOMER")
        _Updated = True

        dms.WriteRecord("SMList")

    End Sub

    Private Sub btnReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReset.Click
        Try
            ' Blanks the whole of attribute 6 in the held record; nothing is written until the
            ' form closes.
            dms.set_data("Customer", 6, 0, 0, "")
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerBusiness.btnReset_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Releases both records without writing them; _Cancel then stops OnClosing from saving the
    ''' form's edits.
    ''' </summary>
    Public Sub Cancel()
        Try
            dms.ReleaseRecord("CUSTOMER")
            dms.ReleaseRecord("SMList")
            _Cancel = True
            allowClose = True

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerBusiness.Cancel - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
        Try

            If _Updated Then Exit Sub
            ' The warning appears only when the record had a name when opened. allowClose stays
            ' False if the user cancels the message, until the original name is put back.
            allowClose = True
            ' The comparison is case-sensitive, so changing only the letter case also triggers the
            ' warning; Cancel returns with allowClose still False.
            If dms.data("Customer", 1, 0, 0) <> OriginalName And OriginalName <> "" Then
                allowClose = False
                If DmsMsgbox("Warning: Changing customer details should be done carefully.  If you are changing a customer details because the owner of a vehicle has changed, then this is NOT the correct method of doing this.  Create a new customer record, and type in the registration number of the vehicle, which will give you the option of transferring the vehicle to the new customer", MsgBoxStyle.OkCancel, "Changing Customer Name") = MsgBoxResult.Cancel Then
                    Exit Sub
                Else
                    allowClose = True
                End If

            End If

            ' The backup was taken in the constructor, so this asks only when the field had a
            ' value at open and is now empty; answering No copies the old value back.
            If dms.data("CustomerBak", 1, 0, 0) <> "" And dms.data("CUSTOMER", 1, 0, 0) = "" Then
                If DmsMsgbox("Remove Business Name?", MsgBoxStyle.YesNo, "Business Name") = MsgBoxResult.No Then
                    dms.set_data("CUSTOMER", 1, 0, 0, dms.data("CustomerBak", 1, 0, 0))
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerBusiness.DmsTextBox1_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub
    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton1.Click
        Try
            If DmsMsgbox("Are you sure you want to remove the personal data?",
                MsgBoxStyle.YesNo, "Confirm") = MsgBoxResult.Yes Then
                ' customerData is updated only when it exists and holds a Customer record: values
                ' 1 to 3 of attribute 1 are blanked, values 4 to 6 get staff, date and time,
                ' attributes 2 and 4 are cleared, and its controls are refreshed.
                If Not IsNothing(customerData) = True AndAlso customerData.RecordExists("Customer") Then
                    customerData.set_data("Customer", 1, 1, 0, "")
                    customerData.set_data("Customer", 1, 2, 0, "")
                    customerData.set_data("Customer", 1, 3, 0, "")
                    customerData.set_data("Customer", 1, 4, 0, dmsuser.StaffNo)
                    customerData.set_dataDate("Customer", 1, 5, 0, Date.Now)
                    customerData.set_dataTime("Customer", 1, 6, 0, TimeOfDay)
                    customerData.set_data("Customer", 2, 0, 0, "")
                    customerData.set_data("Customer", 4, 0, 0, "")
                    customerData.RefreshControls()
                End If

                ' Reads the record keyed by MainCustomerId, not customerid, into tmpCus and clears
                ' the same fields as above.
                Dim rtn As Boolean = dms.createrecord("tmpCus", "CUSTOMERS", MainCustomerId, DorleVo.clsDmsData.ReadAction.DmsWrite)

                dms.set_data("tmpCus", 1, 1, 0, "")
                dms.set_data("tmpCus", 1, 2, 0, "")
                dms.set_data("tmpCus", 1, 3, 0, "")
                dms.set_data("tmpCus", 1, 4, 0, dmsuser.StaffNo)
                dms.set_data("tmpCus", 1, 5, 0, dms.Date)
                dms.set_data("tmpCus", 1, 6, 0, dms.Time)
                dms.set_data("tmpCus", 2, 0, 0, "")
                dms.set_data("tmpCus", 4, 0, 0, "")

                ' Packs customerid into attribute 1 of tmp and the whole modified tmpCus string
                ' into attribute 2, then hands tmp to WIN.CUSTOMER.WRITE.
                dms.CreateRecordOnly("tmp")
                dms.set_data("tmp", 1, 0, 0, customerid)
                dms.set_data("tmp", 2, 0, 0, dms.record("tmpCus").StringVal)

                dms.CallProg("WIN.CUSTOMER.WRITE", dms.record("tmp"))
                dms.RefreshControls()
            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerBusiness.DmsButton1_Click - Error: " & ex.Message, Nothing)
        End Try



    End Sub



    Private Sub btnSendEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendEmail.Click
        Try

            ' A missing address aborts, but a missing contact name only warns and carries on, so
            ' AddTo may get an empty name.
            If dms.data("CUSTOMER", 4, 3, 1) = "" Then
                DmsMsgbox("No Email address configured!", MsgBoxStyle.Exclamation, "Send Email")
                Exit Sub
            ElseIf dms.data("Customer", 5, 1, 0) = "" Then
                DmsMsgbox("No Contact name!", MsgBoxStyle.Exclamation, "Send Email")
            End If

            Dim EmailFrm As New EvlaTo.frmEmail()

            EmailFrm.AddTo(dms.data("Customer", 5, 1, 0), dms.data("Customer", 4, 3, 1))
            EmailFrm.CustomerId = customerid

            ' Shown modally, and disposed once the dialog returns.
            EmailFrm.ShowDialog()
            EmailFrm.Dispose()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerBusiness.btnSendEmail_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnSendSMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendSMS.Click
        Try
            If dms.data("Customer", 4, 5, 1) <> "" Then
                Dim ignoreme As New Functions
                ' The method is resolved late on the object loaded from DMSDiary.dll; any failure,
                ' including a load failure, lands in the Catch and shows the SMS message.
                LoadMeByName("DMSDiary.dll", "DMSDiary.Message", Nothing).sendsms(dms.data("Customer", 4, 5, 1), customerid)

            End If


        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerBusiness.btnSendSMS_Click - Error: " & ex.Message, Nothing)
            DmsMsgbox("Unable to send SMS Text messages at the moment", MsgBoxStyle.Exclamation, Nothing)
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as btnSendEmail_Click, using the second email value 4,3,2.
    ''' </summary>
    Private Sub btnSendEmail2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendEmail2.Click
        Try

            If dms.data("CUSTOMER", 4, 3, 2) = "" Then
                DmsMsgbox("No Email address configured!", MsgBoxStyle.Exclamation, "Send Email")
                Exit Sub
            ElseIf dms.data("Customer", 5, 1, 0) = "" Then
                DmsMsgbox("No Contact name!", MsgBoxStyle.Exclamation, "Send Email")
            End If

            Dim EmailFrm As New EvlaTo.frmEmail()

            EmailFrm.AddTo(dms.data("Customer", 5, 1, 0), dms.data("Customer", 4, 3, 2))
            EmailFrm.CustomerId = customerid

            EmailFrm.ShowDialog()
            EmailFrm.Dispose()

        Catch ex As Exception
            DmsMsgbox("Unable to send email at the moment", MsgBoxStyle.Exclamation, Nothing)
            WriteDiagnostics("JalriTo.frmCustomerBusiness.btnSendEmail2_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Same as btnSendSMS_Click but uses phone value 4,5,3; an empty number does nothing, with no
    ''' message.
    ''' </summary>
    Private Sub DmsButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton2.Click
        If dms.data("Customer", 4, 5, 3) <> "" Then
            Dim ignoreme As New Functions
            Try
                LoadMeByName("DMSDiary.dll", "DMSDiary.Message", Nothing).sendsms(dms.data("Customer", 4, 5, 3), customerid)
            Catch ex As Exception
                WriteDiagnostics("JalriTo.frmCustomerBusiness.DmsButton2 - Error: " & ex.Message, Nothing)
                DmsMsgbox("Unable to send SMS Text messages at the moment", MsgBoxStyle.Exclamation, Nothing)
            End Try
        End If
    End Sub

    Private Sub frmCustomerBusiness_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The address is loaded on Shown, after Load has already set NonUK.
        DmsAddress1.GetAddress()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Written to the record at once; WriteCustomerBusinessRecord writes the same index again
        ' on save.
        dms.set_data("Customer", 4, 7, 0, ComboBox1.SelectedIndex)
    End Sub

#Region "Service Reminder Maling List"


    Private Sub BtnMListAdd_Click(sender As Object, e As EventArgs) Handles BtnMListAdd.Click
        ' An empty reply, including a cancelled input box, leaves the list unchanged.
        Dim newEmail As String = dms.InputBox("Please enter a new email: ", "Input Needed")
        If newEmail <> "" Then
            Dim emailPattern As String = "^[A-Za-z0-9._%+-]+@[A-Za-z0-9.-]+\.[A-Za-z]{2,}$"
            If New Regex(emailPattern).IsMatch(newEmail) Then
                Dim n = dms.Dcount("SMList", 1, 0)
                Dim x As Integer
                For x = 1 To n
                    If UCase(dms.data("SMList", 1, x, 0)) = UCase(newEmail) Then
                        RefreshLup()
                        DmsMsgbox("The Email Address You Have Entered Already Exists!", MsgBoxStyle.Exclamation, Nothing)
                        dms.RefreshControls()
                        Exit Sub
                    End If
                Next
                ' Appends after the last value; RefreshLup then writes SMList and reloads it.
                dms.set_data("SMList", 1, dms.Dcount("SMList", 1, 0) + 1, 0, newEmail)
                RefreshLup()
            Else
                DmsMsgbox("The Email Address You Have Entered Is Invalid!", MsgBoxStyle.Exclamation, Nothing)
            End If
            dms.RefreshControls()
        End If

    End Sub

    ''' <summary>
    ''' Only values exactly equal to the selected text, including letter case, are deleted.
    ''' </summary>
    Private Sub BtnMListRemove_Click(sender As Object, e As EventArgs) Handles BtnMListRemove.Click
        If LupMList.SelectedText <> "" Then
            Dim n = dms.Dcount("SMList", 1, 0)
            Dim x As Integer
            For x = 1 To n
                If dms.data("SMList", 1, x, 0) = LupMList.SelectedText Then
                    dms.Delete("SMList", 1, x, 0)
                End If
            Next
        End If
        RefreshLup()

        ' Vmc is set to 1 only when at least one entry remains.
        If dms.Dcount("SMList", 1, 0) <> 0 Then
            LupMList.Vmc = 1
        End If

    End Sub

    ''' <summary>
    ''' Writes the currently held SMList so pending edits are kept, then reopens it with key
    ''' "SERVICE.REMINDERS.MAILING.LIST." plus customerid, e.g.
    ''' "SERVICE.REMINDERS.MAILING.LIST.C100" for customer C100. It copies each value into SMs and
    ''' TempSMList and gives the lookup the same array for both Description and Value.
    ''' </summary>
    Private Sub RefreshLup()
        SMs = New List(Of String)
        dms.WriteRecord("SMList")
        dms.createrecord("SMList", "CUSTOMERS.BUSINESS", "SERVICE.REMINDERS.MAILING.LIST." + customerid, DorleVo.clsDmsData.ReadAction.DmsWrite)
        dms.CreateRecordOnly("TempSMList")

        Dim n = dms.Dcount("SMList", 1, 0)
        Dim x As Integer
        For x = 1 To n
            SMs.Add(dms.data("SMList", 1, x, 0))
            ' Each value goes in at TempSMList's current count plus one, so the order matches
            ' SMList.
            dms.set_data("TempSMList", 1, dms.Dcount("TempSMList", 1, 0) + 1, 0, dms.data("SMList", 1, x, 0))
        Next

        LupMList.Description = SMs.ToArray()
        LupMList.Value = SMs.ToArray()
    End Sub

    ''' <summary>
    ''' Stores "1" or an empty string as the flag; RefreshLup then writes SMList, so the change is
    ''' saved even if the form is later cancelled.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            dms.set_data("SMList", 2, 1, 0, "1")
            RefreshLup()
        Else
            dms.set_data("SMList", 2, 1, 0, "")
            RefreshLup()
        End If
        dms.RefreshControls()
    End Sub
#End Region


End Class
