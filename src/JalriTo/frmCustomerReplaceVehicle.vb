' Lets staff change a customer's vehicle. Each button builds a small "tmp" record from CustomerId,
' vehicle fields and the staff number, sends it to a named server program through dms, and closes
' the form on success. The constructor must run first: it loads the passed vehicle into the
' "Vehicle" record and copies its original reg and chassis numbers into "Reg". The update-reg,
' replace and transfer buttons then read those records. Server replies come back as a record whose
' field 1 is "0" on failure, with field 2 holding the error text or a new id.
Imports DorleVo

Public Class frmCustomerReplaceVehicle
    ''' <summary>
    ''' Set by the constructor and replaced by field 2 of the server reply after a successful add or
    ''' replace. The open-job checks use only the text before its first dot.
    ''' </summary>
    Public CustomerId As String

    ''' <summary>
    ''' Raised only after a successful transfer, just before the form closes, so a listener can
    ''' react while the form still exists.
    ''' </summary>
    Public Event CloseCustomer()
    Public Sub New(ByVal CustomerId As String, ByVal VehicleRecord As PrideRel.DynamicArray)
        InitializeComponent()

        Me.CustomerId = CustomerId

        dms.CreateRecordOnly("Reg")
        ' The Create action keys the record by CustomerId, and the next line then replaces its
        ' contents with the record that was passed in.
        dms.createrecord("Vehicle", "CUSTOMERS.VEHICLES", Me.CustomerId, clsDmsData.ReadAction.Create)
        dms.set_record("Vehicle", VehicleRecord)

        dms.set_data("Reg", 1, 0, 0, dms.get_data("Vehicle", 2, 0, 0))      'Original Reg No
        ' Chassis comes from field 7, value 1, while the reg comes from field 2.
        dms.set_data("Reg", 2, 0, 0, dms.get_data("Vehicle", 7, 1, 0))   'Orignial Chassis No
    End Sub

    ''' <summary>
    ''' Calls the same server program as btnReplace, but sends mode "2" in field 2 where replace
    ''' sends "1". Exceptions are only logged, and the form stays open.
    ''' </summary>
    Private Sub BtnAddVehicle_Click(sender As Object, e As EventArgs) Handles btnAddVehicle.Click
        Try
            dms.CreateRecordOnly("tmp")
            dms.CreateRecordOnly("Result")

            dms.set_data("tmp", 1, 0, 0, CustomerId)
            dms.set_data("tmp", 2, 0, 0, CStr(2))
            dms.set_data("tmp", 3, 0, 0, dmsuser.StaffNo)

            dms.set_record("Result", dms.CallProg("WIN.CUSTOMER.ADD.REPLACE.VEHICLE", dms.get_record("tmp")))

            ' A "0" in field 1 means failure. The message shows field 2 and the form stays open,
            ' so CustomerId is kept.
            If dms.get_data("Result", 1, 0, 0) = "0" Then
                clsDmsData.DmsMsgbox("Error: " & dms.get_data("Result", 2, 0, 0), vbExclamation, "Replace Vehicle")
                Exit Sub
            Else
                CustomerId = dms.get_data("Result", 2, 0, 0)
            End If

            Me.Close()
        Catch ex As Exception
            WriteDiagnostics(String.Format("JalriTo.frmCustomerReplaceVehicle.btnAddVehicle_Click - Error: {0}", ex.Message), Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the open-job check before replacing, so a vehicle on a job cannot be swapped out.
    ''' </summary>
    Private Sub btnReplace_Click(sender As Object, e As EventArgs) Handles btnReplace.Click
        Try
            'Check Reg No on any open Jobs
            dms.CreateRecordOnly("check")
            dms.CreateRecordOnly("ResultOfCheck")
            ' If CustomerId has no dot, data(0) is the whole id.
            Dim data = CustomerId.Split("."c)
            dms.set_data("check", 1, 0, 0, data(0))
            dms.set_data("check", 2, 0, 0, dms.get_data("Vehicle", 2, 0, 0))
            dms.set_record("ResultOfCheck", dms.CallProg("WIN.CHECK.BEFORE.DELETE", dms.get_record("check")))
            ' Any non-zero value is treated as an open job, and that value is shown in the
            ' message. A non-numeric reply makes CDbl throw, which the Catch logs.
            If CDbl(dms.get_data("ResultOfCheck", 1, 0, 0)) <> 0 Then

                clsDmsData.DmsMsgbox("Vehicle " & dms.get_data("check", 2, 0, 0) & " has a an open job (" & dms.get_data("ResultOfCheck", 1, 0, 0) & ").", vbExclamation, "Replace Vehicle")
                Exit Sub
            Else
                dms.CreateRecordOnly("tmp")
                dms.CreateRecordOnly("Result")

                dms.set_data("tmp", 1, 0, 0, CustomerId)
                ' Mode "1" selects replace, as opposed to add's "2".
                dms.set_data("tmp", 2, 0, 0, CStr(1))
                dms.set_data("tmp", 3, 0, 0, dmsuser.StaffNo)

                dms.set_record("Result", dms.CallProg("WIN.CUSTOMER.ADD.REPLACE.VEHICLE", dms.get_record("tmp")))

                If dms.get_data("Result", 1, 0, 0) = "0" Then
                    clsDmsData.DmsMsgbox("Error: " & dms.get_data("Result", 2, 0, 0), vbExclamation, "Update Vehicle")
                    Exit Sub
                Else
                    ' The form closes only on this branch, after CustomerId has been updated.
                    CustomerId = dms.get_data("Result", 2, 0, 0)
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerReplaceVehicle.btnReplace_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    ''' <summary>
    ''' Changes only the registration. It runs three checks before the server is asked to change
    ''' anything: the reg must differ, no open job may exist, and the user must answer Yes.
    ''' </summary>
    Private Sub btnUpdateReg_Click(sender As Object, e As EventArgs) Handles btnUpdateReg.Click
        Try
            ' If field 1 of "Reg" still equals the vehicle's reg, nothing has been changed and
            ' there is nothing to send.
            If dms.get_data("Reg", 1, 0, 0) = dms.get_data("Vehicle", 2, 0, 0) Then
                clsDmsData.DmsMsgbox("Reg No has not been updated!", vbExclamation, "Update Vehicle")
                Exit Sub
            End If

            'Check Reg No on any open Jobs
            dms.CreateRecordOnly("check")
            dms.CreateRecordOnly("ResultOfCheck")
            Dim data = CustomerId.Split("."c)
            dms.set_data("check", 1, 0, 0, data(0))
            dms.set_data("check", 2, 0, 0, dms.get_data("Vehicle", 2, 0, 0))
            dms.set_record("ResultOfCheck", dms.CallProg("WIN.CHECK.BEFORE.DELETE", dms.get_record("check")))
            If CDbl(dms.get_data("ResultOfCheck", 1, 0, 0)) <> 0 Then

                clsDmsData.DmsMsgbox("The vehicle with " & dms.get_data("check", 2, 0, 0) & " reg. number have a job (" & dms.get_data("ResultOfCheck", 1, 0, 0) & ") against him. Update vehicle is canceld.", vbExclamation, "Update Vehicle")

                Exit Sub
            End If

            ' The confirmation comes after the job check, so the user is asked only when the
            ' change could actually be sent.
            Dim result = clsDmsData.DmsMsgbox("This should only be used to change the registration of a vehicle where the registration number is incorrect (but the other details are correct).   If this is a different vehicle then use one of the other options to either add an additional vehicle or replace a vehicle.  Continue?", vbYesNo, "Change Registration")
            If result = vbNo Then
                Exit Sub
            End If


            dms.CreateRecordOnly("tmp")
            dms.CreateRecordOnly("Result")

            dms.set_data("tmp", 1, 0, 0, CustomerId)
            dms.set_data("tmp", 2, 0, 0, dms.get_data("Vehicle", 2, 0, 0))  'Old Reg No
            ' The new reg is upper-cased, so "ab12 cde" is sent as "AB12 CDE".
            dms.set_data("tmp", 3, 0, 0, dms.get_data("Reg", 1, 0, 0).ToUpper())  'New Reg No
            dms.set_data("tmp", 4, 0, 0, dmsuser.StaffNo)

            dms.set_record("Result", dms.CallProg("WIN.CUSTOMER.REPLACE.REG", dms.get_record("tmp")))

            If dms.get_data("Result", 1, 0, 0) = "0" Then
                clsDmsData.DmsMsgbox("Error: " & dms.get_data("Result", 2, 0, 0), vbExclamation, "Update Vehicle")
                Exit Sub
            End If

            ' On success, CustomerId is left as it was, unlike add and replace.
            Me.Close()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerReplaceVehicle.btnUpdateReg_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Finally clears the wait message and closes the form on every path. That includes the early
    ''' exit when lookup is disabled, a failed lookup and a cancelled duplicate dialog.
    ''' </summary>
    Private Sub btnVRM_Click(sender As Object, e As EventArgs) Handles btnVRM.Click
        Try
            dms.PleaseWait("Checking VRM Database")

            Dim hpi As New MinoZa.Hpi

            If Not hpi.HpiEnabled Then Exit Sub

            ' Re-reads "Vehicle" with the Write action, replacing the record loaded by the
            ' constructor so that WriteRecord below can save it.
            dms.createrecord("Vehicle", "CUSTOMERS.VEHICLES", CustomerId, clsDmsData.ReadAction.Write)

            hpi.DescriptiveCheck(dms.get_data("Vehicle", 2, 0, 0), False, True)

            If hpi.HpiSuccessful Then
                dms.CreateRecordOnly("tmpVeh")
                ' "tmpVeh" holds the record built from the lookup result. Its chassis (field 7,
                ' value 1) is used in the duplication check.
                dms.set_record("tmpVeh", hpi.BuildCustomerRecord(CustomerId))
                dms.CreateRecordOnly("tmp")
                dms.set_data("tmp", 1, 0, 0, dms.get_data("Vehicle", 2, 0, 0))  'Reg No
                dms.set_data("tmp", 2, 0, 0, CustomerId)
                dms.set_data("tmp", 3, 0, 0, dms.get_data("tmpVeh", 7, 1, 0))  'Chassis No
                dms.CreateRecordOnly("Result")
                ' Sends the reg, the customer id and the looked-up chassis number to see whether
                ' the reg is already held elsewhere.
                dms.set_record("Result", dms.CallProg("WIN.CUSTOMER.CHECK.REG.DUPLICATION", dms.get_record("tmp")))


                Dim AnsWer = dms.get_data("Result", 1, 0, 0)
                ' "1" means the reg already exists. The dialog decides which record to save:
                ' Cancel blanks the reg and exits without writing, OK takes the dialog's vehicle,
                ' and Ignore takes the lookup record. Any other result leaves "Vehicle" as it was
                ' re-read, and it is still written.
                If AnsWer = "1" Then
                    'Reg No does exist
                    Using DupVeh = New JalriTo.frmDuplicateVehicle(dms.get_record("Result"), dms.get_data("tmp", 1, 0, 0), dms.get_data("tmp", 2, 0, 0), dms.get_data("tmp", 3, 0, 0))
                        Select Case DupVeh.ShowDialog()
                            Case DialogResult.Cancel
                                dms.set_data("Vehicle", 2, 0, 0, "")
                                Exit Sub
                            Case DialogResult.OK
                                dms.set_record("Vehicle", DupVeh.Vehicle)
                                ' Field 37 is blanked whenever the dialog's vehicle is taken.
                                dms.set_data("Vehicle", 37, 0, 0, "") 'Remove Cherished No
                            Case DialogResult.Ignore
                                dms.set_record("Vehicle", dms.get_record("tmpVeh"))
                        End Select
                    End Using
                Else
                    'Reg No Doesnot Exists for another customer
                    dms.set_record("Vehicle", dms.get_record("tmpVeh"))
                End If
                ' The check date and the staff number are stamped just before the write on every
                ' path that writes, so they are always saved with the record.
                dms.set_data("Vehicle", 33, 0, 0, CStr(clsDmsData.Date()))  'VRM Checkdate
                dms.set_data("Vehicle", 32, 0, 0, dmsuser.StaffNo)  'VRM enteredby
                dms.WriteRecord("Vehicle")
            Else
                clsDmsData.DmsMsgbox("VRM Check Unsuccessful!", vbExclamation, "VRM Lookup")
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerReplaceVehicle.btnVRM_Click - Error: " & ex.Message, Nothing)
        Finally
            dms.PleaseWaitClear()
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Moves the vehicle to another customer. The open-job check runs first, and then the user
    ''' picks the target customer.
    ''' </summary>
    Private Sub btnTransfer_Click(sender As Object, e As EventArgs) Handles btnTransfer.Click
        Try
            'Check Reg No on any open Jobs
            dms.CreateRecordOnly("check")
            dms.CreateRecordOnly("ResultOfCheck")
            Dim data = CustomerId.Split("."c)
            dms.set_data("check", 1, 0, 0, data(0))
            dms.set_data("check", 2, 0, 0, dms.get_data("Vehicle", 2, 0, 0))
            dms.set_record("ResultOfCheck", dms.CallProg("WIN.CHECK.BEFORE.DELETE", dms.get_record("check")))
            If CDbl(dms.get_data("ResultOfCheck", 1, 0, 0)) <> 0 Then

                clsDmsData.DmsMsgbox("Vehicle " & dms.get_data("check", 2, 0, 0) & " has an open job (" & dms.get_data("ResultOfCheck", 1, 0, 0) & ")!", vbExclamation, "Transfer Vehicle")
                Exit Sub
            End If

            Dim cust As New Customer
            Dim newCustid As String = cust.SearchCustomer("")
            ' An empty id is treated as no customer chosen, and nothing is sent.
            If newCustid = "" Then
                Exit Sub
            End If

            dms.CreateRecordOnly("tmp")

            dms.set_data("tmp", 1, 0, 0, CustomerId)
            dms.set_data("tmp", 2, 0, 0, newCustid)
            dms.set_data("tmp", 3, 0, 0, dmsuser.StaffNo)

            dms.CreateRecordOnly("Result")
            ' Field 1 is the current owner and field 2 is the target. A "0" reply keeps the form
            ' open and does not raise CloseCustomer.
            dms.set_record("Result", dms.CallProg("WIN.CUSTOMER.MOVE.VEHICLE", dms.get_record("tmp")))

            If dms.get_data("Result", 1, 0, 0) = "0" Then
                clsDmsData.DmsMsgbox("Error: " & dms.get_data("Result", 2, 0, 0), vbExclamation, "Transfer Vehicle")
                Exit Sub
            End If

            RaiseEvent CloseCustomer()

            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerReplaceVehicle.btnTransfer_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the "Reg" record, holding the original reg and chassis numbers, to the history rebuild
    ''' program. The reply is ignored and the completion message is always shown. There is no Try
    ''' here, so an exception from the call is not logged by this method.
    ''' </summary>
    Private Sub DmsButtonRH_Click(sender As Object, e As EventArgs) Handles DmsButtonRH.Click
        dms.CallProg("WIN.REBUILD.VEHICLE.HISTORY", dms.get_record("Reg"))
        clsDmsData.DmsMsgbox("History rebuild is done!", MsgBoxStyle.Exclamation, "History Re-Build")
    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
    End Sub
End Class
