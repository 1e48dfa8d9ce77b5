' Customer form logic that writes the edited "Customer" record back through host program calls,
' and offers SMS, email, phone dialling and salesman lookup for the open customer. SaveRecord runs
' WriteCustomerPersonalRecord, which resets and may set _writeFailed, and SaveRecord checks that
' flag before closing the form. Cancel releases the record and sets _cancel, which makes any later
' write exit before changing anything. The write compares "Customer" against "CustomerBak" to
' decide on audit stamps and communicator updates, and a merge runs only when mergeData has been
' assigned.
Imports TalvoTia.frmDmsBase
Imports DmsObjects
Imports DorleVo
Imports System.Web.Services.Protocols
Imports PrideRel
Imports EvlaTo
Imports Stimulsoft.Report
Imports Plugins.Master
Imports NavigatorCore.Interfaces
Imports DevExpress.XtraEditors
Imports DmsManufacturerInterfaces
Imports NavigatorCore.Models.Customer
Imports Navigator.Core.Classes.CustomerClasses.Transfer
Imports DevExpress.XtraScheduler

Partial Friend Class frmCustomer
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' The NonUK flag is copied into Customer field 4, value 6, on every write, and its address is
    ''' saved only when Customer field 2 is non-empty.
    ''' </summary>
    Friend WithEvents DmsAddress1 As DorleVo.DmsAddress

    ''' <summary>
    ''' Only checked for Nothing, and any non-Nothing value makes a write also call
    ''' WIN.MERGE.CUSTOMERS with _fID and _tID.
    ''' </summary>
    Public mergeData() As String
    Dim _customerid, _tID, _fID As String
    ''' <summary>
    ''' Cleared at the start of each write and set only in its Catch, so it reflects the most recent
    ''' write alone.
    ''' </summary>
    Dim _writeFailed As Boolean

    ''' <summary>
    ''' Sends an SMS to the customer's secondary mobile number.
    ''' </summary>
    Private Sub btnSendSecondarySMS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendSecondarySMS.Click
        Dim func As Functions = New Functions

        Try

            ' Loaded by name at runtime and called late-bound, so a missing assembly or member
            ' lands in the Catch as well. The number sent is the same position that
            ' btnCallSecondaryMobile dials.
            Dim SMS As Object = Functions.LoadMeByName("DMSDiary.dll", "DMSDiary.Message", Nothing)
            SMS.sendsms(dms.data("Customer", 4, 5, 2), _customerid)
        Catch ex As Exception
            clsDmsData.DmsMsgbox("Unable to send SMS Text messages at the moment", MsgBoxStyle.Exclamation)
            WriteDiagnostics("Error sending SMS from JalriTo.frmCustomer = " + ex.Message)

        End Try

    End Sub

    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click

        Me.dms.set_data("Customer", 6, 0, 0, "")

    End Sub

    Public Sub Cancel()

        ' The record is released before _cancel is set, and the flag makes
        ' WriteCustomerPersonalRecord return without writing.
        dms.ReleaseRecord("Customer")
        _cancel = True

    End Sub

    Private Sub DmsTextBox4_DmsUpdated() Handles DmsTextBox4.DmsUpdated
        ' Field 3 is filled from field 1, value 3, only while it is empty, so an existing value is
        ' never overwritten.
        If dms.data("Customer", 3, 0, 0) <> "" Then Exit Sub
        dms.set_data("Customer", 3, 0, 0, dms.data("Customer", 1, 3, 0))

    End Sub

    Private Sub btnSendEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSendEmail.Click
        ' Either address is enough, and the dialog is refused only when both are empty.
        If ((dms.data("Customer", 4, 3, 1) = "") And (dms.data("Customer", 4, 3, 2) = "")) Then
            clsDmsData.DmsMsgbox("No Email address configured!", MsgBoxStyle.Exclamation, "Send Email")
            Exit Sub
        End If
        If (dmsuser.Email = "") Then
            clsDmsData.DmsMsgbox("The email address for staff is not set!", MsgBoxStyle.Exclamation, "Send Email")
            Exit Sub
        End If
        Dim et As New frmHTMLEmail
        et.branchNum = dmsuser.BranchNo
        et.custIDem = _customerid
        et.staffNu = dmsuser.StaffNo

        et.CusName = dms.data("Customer", 1, 2, 0) & " " & dms.data("Customer", 1, 3, 0)
        et.CusEmail = dms.data("Customer", 4, 3, 1)
        et.CusEmail2 = dms.data("Customer", 4, 3, 2)

        et.StaffName = dmsuser.StaffName
        et.StaffEmail = dmsuser.Email
        ' ShowDialog blocks until the dialog closes, so Dispose runs only after the user has
        ' finished.
        et.ShowDialog()
        et.Dispose()

    End Sub

    ''' <summary>
    ''' noReset is converted with CBool and defaults to False, which selects SaveAddress over
    ''' SaveAddressNoReset.
    ''' </summary>
    Public Sub WriteCustomerPersonalRecord(Optional noReset As Object = False)

        _writeFailed = False

        Try

            ' A cancelled form exits here with _writeFailed still False, so SaveRecord goes on to
            ' close the form.
            If _cancel Then Exit Sub

            ' Any difference in the whole record string from the backup stamps fields 18, 19 and
            ' 39 with date, staff and time.
            If dms.record("Customer").StringVal <> dms.record("CustomerBak").StringVal Then
                dms.set_data("Customer", 18, 0, 0, dms.Date)
                dms.set_data("Customer", 19, 0, 0, dmsuser.StaffNo)
                dms.set_dataDate("Customer", 39, 0, 0, DateTime.Now)
            End If

            ' An empty field 15 is treated as a first save, so fields 15 to 17 are stamped once
            ' and kept after that.
            If dms.data("Customer", 15, 0, 0) = "" Then

                dms.set_data("Customer", 15, 0, 0, dms.Date)
                dms.set_data("Customer", 16, 0, 0, dmsuser.StaffNo)
                dms.set_data("Customer", 17, 0, 0, dmsuser.BranchNo)

            End If

            dms.set_data("Customer", 4, 6, 0, IIf(Me.DmsAddress1.NonUK = True, "1", "0"))

            If dms.data("Customer", 2, 0, 0) <> "" Then

                If CBool(noReset) Then

                    Me.DmsAddress1.SaveAddressNoReset()

                Else

                    Me.DmsAddress1.SaveAddress()

                End If


            End If

            dms.CreateRecordOnly("tmp")

            ' The call record holds the customer id, then clsDmsData.AM, then the full record, so
            ' the id comes before the customer fields. The licence interfaces below reuse this
            ' "tmp" record.
            dms.record("tmp").StringVal = _customerid & clsDmsData.AM & dms.record("Customer").StringVal

            dms.CallProg("WIN.CUSTOMER.WRITE", dms.record("tmp"))

            ' A change in any of fields 36, 37 or 38 triggers the call, but only 36 and 37 are
            ' passed, together with the id.
            If Not (dms.data("Customer", 36, 0, 0) = dms.data("CustomerBak", 36, 0, 0) And dms.data("Customer", 37, 0, 0) = dms.data("CustomerBak", 37, 0, 0) And dms.data("Customer", 38, 0, 0) = dms.data("CustomerBak", 38, 0, 0)) Then

                dms.CreateRecordOnly("tmptmp2")
                dms.set_data("tmptmp2", 1, 0, 0, dms.data("Customer", 36, 0, 0))
                dms.set_data("tmptmp2", 2, 0, 0, dms.data("Customer", 37, 0, 0))
                dms.set_data("tmptmp2", 3, 0, 0, _customerid)

                dms.CallProg("NISSAN.CUSTOMER.COMMUNICATOR", dms.record("tmptmp2"))

            End If

            'If an NRCA or SGB licence exists, pass the customer on to that interface
            If Me.dms.hasLicence("NRCA") Then

                Dim nrca As New NavigatorNrca(dmsuser.BranchNo, dmsuser.StaffNo)
                nrca.AddCustomer(dms.record("tmp"))

            End If

            If Me.dms.hasLicence("SUZUKICA") Then
                Dim SGB As New NavigatorSGB(dmsuser.BranchNo, dmsuser.StaffNo)
                SGB.AddCustomer(dms.record("tmp"))
            End If

            If IsNothing(mergeData) = False Then
                dms.CreateRecordOnly("mergetmp")
                dms.CreateRecordOnly("mergeres")
                dms.set_data("mergetmp", 1, 0, 0, _fID)
                dms.set_data("mergetmp", 2, 0, 0, _tID)

                dms.set_data("mergetmp", 3, 0, 0, dmsuser.StaffNo)
                ' The program's reply replaces the "mergeres" record.
                dms.set_record("mergeres", dms.CallProg("WIN.MERGE.CUSTOMERS", dms.record("mergetmp")))

            End If

        Catch ex As Exception

            ' Steps that finished before the exception are not undone, so WIN.CUSTOMER.WRITE may
            ' already have run when this flag is set.
            _writeFailed = True
            WriteDiagnostics(ex.Message)

        End Try

    End Sub

    Public Sub SaveRecord()
        Me.WriteCustomerPersonalRecord()

        ' The form stays open on failure so the edits are not lost.
        If _writeFailed Then
            clsDmsData.DmsMsgbox("Unable to save the customer record at the moment", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Me.Close()

    End Sub

    Private Sub DmsButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCallTelephone.Click

        Dim objPhonecall As New NavigatorPhone

        ' Subvalues 1 and 2 are joined with no separator, for example "01234" and "567890" dial
        ' "01234567890".
        Call objPhonecall.MakePhoneCall(dms.data("Customer", 4, 1, 1) & dms.data("Customer", 4, 1, 2))

    End Sub

    Private Sub btnCallWorkNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCallWorkNo.Click

        Dim objPhonecall As New NavigatorPhone

        Call objPhonecall.MakePhoneCall(dms.data("Customer", 4, 4, 1) & dms.data("Customer", 4, 4, 2))

    End Sub

    Private Sub btnCallMobile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCallMobile.Click

        Dim objPhonecall As New NavigatorPhone

        Call objPhonecall.MakePhoneCall(dms.data("Customer", 4, 5, 1))

    End Sub

    Private Sub btnCallSecondaryMobile_Click(sender As Object, e As EventArgs) Handles btnCallSecondaryMobile.Click

        Dim objPhonecall As New NavigatorPhone

        Call objPhonecall.MakePhoneCall(dms.data("Customer", 4, 5, 2))

    End Sub

    ''' <summary>
    ''' As an Async Sub it cannot be awaited by callers, so every error is caught and logged here.
    ''' </summary>
    Private Async Sub ReadSalesmenDetails()

        Try

            Me.dms.createrecord("CustomerSalesman", "PARAMETERS", "JUNK", clsDmsData.ReadAction.read)

            Me.dms.set_data("CustomerSalesman", 1, 0, 0, Me._customerid)

            With Me.dms

                ' The returned record replaces the parameter record, and its field 1 is then shown
                ' as the salesman.
                .set_record("CustomerSalesman", Await .CallProgAsync("WIN.GET.CUSTOMER.SALESMAN", .record("CustomerSalesman")))

            End With

            ' This runs after the await on the captured context, so the text box is updated once
            ' the call has returned.
            Me.txtSalesman.Text = Me.dms.data("CustomerSalesman", 1, 0, 0)

        Catch ex As Exception

            Me.WriteDiagnostics(ex.Message)

        End Try

    End Sub

End Class

Public Class CustomerOpenEnquiriesResult
    Public Property HasOpenEnquiries As Boolean
    Public Property DataView As Object
End Class
