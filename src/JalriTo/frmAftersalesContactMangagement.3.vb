' Runs the aftersales contact management screen. It lists follow-up items by contact method,
' builds SMS text from templates and passes advance, reverse and delete requests to back-end
' programs. Each request is packed into a named dms record with set_data, sent with CallProg, and
' the reply is stored in another record. Table rows are 1-based, while _mimetoClass.DataItem is
' 0-based, so row N maps to item N-1. _currentRowSelected is set by a row click and read later by
' the history and customer-update actions. On closing, the lock is released before the shared
' objects are destroyed and the helper threads are aborted.
Imports DorleVo

Partial Public Class frmAftersalesContactMangagement
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' The load order matters here. Labels and colours are set first, then LoadMainUI reads
    ''' parameters and fills the table, and helper threads are started last. Every step shares one
    ''' Try, so if an early step throws, the later steps are skipped and the error is only written
    ''' to diagnostics.
    ''' </summary>
    Private Sub frmFollowUpStreams_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            Me.dmsBtnConfig.Visible = False

            ClearLabels()
            Recolour()
            LoadMainUI()
            InitCustomerHistoryTable()
            InitHelperThreads()


            If dmsuser.StaffNo <> 1 Then Me.dmsBtnConfig.Visible = False

            ' When hasLicence returns False, chkCtm is forced on and locked. Otherwise the user
            ' can change it.
            If Me.dms.hasLicence("DocMail") = False Then
                chkCtm.Checked = True
                chkCtm.Enabled = False
            Else
                WriteDiagnostics(" MIMETO: 'DocMail' not set in FL80 LICENCED.PRODUCTS")
                chkCtm.Enabled = True
            End If

        Catch ex As Exception
            WriteDiagnostics("MIMETO frmFollowUpStreams_Load - Error: " & ex.Message)
        End Try
    End Sub 'Form_Load

    ''' <summary>
    ''' UnlockProgram must run before UnloadMainUI. DestroyThis sets _util to Nothing through its
    ''' ByRef parameter, so the IsNothing check would skip the unlock if the order were reversed.
    ''' All the steps share one Try, so an exception in the unlock skips object release and thread
    ''' aborts.
    ''' </summary>
    Private Sub frmFollowUpStreams_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            If Not IsNothing(_util) Then
                UnlockProgram()
            End If
            UnloadMainUI()

            ' Each helper thread is aborted by index, then the list is cleared so that nothing is
            ' aborted a second time.
            For i As Integer = 0 To _helperThreads.Count - 1
                _helperThreads(i).Abort()
            Next
            _helperThreads.Clear()
        Catch ex As Exception
            WriteDiagnostics("MIMETO frmFollowUpStreams_Closing - Error: " & ex.Message)
        End Try
    End Sub

    Private Sub ListView2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvwContactMethods.SelectedIndexChanged
        ChangeAction()
    End Sub


    'Process button has been clicked - what for today?
    Private Sub dmsBtnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsBtnProcess.Click
        ProcessAction()
    End Sub

    ''' <summary>
    ''' RowNo is the 1-based table row, and it is stored for later actions. For example, clicking
    ''' row 3 reads DataItem(2).
    ''' </summary>
    Private Sub dmsTblData_RowClick(ByVal RowNo As Integer) Handles dmsTblData.RowClick
        _currentRowSelected = RowNo
        Dim s As String = String.Empty

        Try
            Dim ai As MimetoDataItem = _mimetoClass.DataItem(RowNo - 1)

            ' Upper-casing makes the type match case-insensitive. TACHO and any unknown type
            ' produce no due-date line.
            Select Case ai.FollowUpType.ToUpper
                Case "SERVICE"
                    s = "Service Due " & ai.NextServiceDate
                Case "MOT"
                    s = "MOT Due " & ai.NextMotDate
                Case "VHC"
                    s = "VHC Due " & ai.NextVHCDate
                Case "PMI"
                    s = "PMI Due " & ai.NextPmiDate
                Case "VOSA"
                    s = "VOSA Due " & ai.NextVosaDate
                Case "TACHO"
                    s = String.Empty
                Case Else
                    s = String.Empty
            End Select

            ' The label shows make, model and registration, then a blank line, then "customer
            ' number - name", and finally the due line if there is one. Any failure, such as a row
            ' with no matching item, clears the label.
            lblSelected.Text = ai.VehicleMake & " " & ai.VehicleModel & " " & ai.VehicleRegistrationMark & System.Environment.NewLine
            lblSelected.Text += System.Environment.NewLine & ai.CustomerNumber & " - " & ai.CustomerFullName

            If s <> "" Then
                lblSelected.Text += System.Environment.NewLine & s
            End If
        Catch
            lblSelected.Text = String.Empty
        End Try

    End Sub

    Private Sub DmsButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DmsButton4.Click
        ' Closing runs the Closing handler first, which releases objects and aborts threads,
        ' before the main MIMETO screen is shown modally.
        Me.Close()
        Dim F As New frmNewACMmain
        F.ShowDialog()
    End Sub

    ''' <summary>
    ''' "BWD" and "FWD" are the direction codes passed to the shared confirmation routine.
    ''' </summary>
    Private Sub dmsBtnReverse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsBtnReverse.Click
        ConfirmAdvance("BWD")
    End Sub

    Private Sub dmsBtnAdvance_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsBtnAdvance.Click
        ConfirmAdvance("FWD")
    End Sub

    Private Sub dmsBtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsBtnDelete.Click
        DeleteItems()
    End Sub


    ''' <summary>
    ''' A form shown with ShowDialog is not disposed when it closes, so it is disposed explicitly
    ''' here.
    ''' </summary>
    Private Sub dmsBtnConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsBtnConfig.Click
        Dim FrmCfg As New frmMimetoConfig
        FrmCfg.ShowDialog()
        FrmCfg.Dispose()
    End Sub

    ''' <summary>
    ''' The caption text, not the Checked state, decides the direction. The caption is flipped and
    ''' then every row from 1 to RowCount is set. Each row has its own Try, so one failing row does
    ''' not stop the others.
    ''' </summary>
    Private Sub dmsChkAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsChkAll.CheckedChanged

        'Ensure that all items are selected on our table.
        If (dmsChkAll.Text = "Check All") Then
            dmsChkAll.Text = "Uncheck All"
            For rc As Integer = 1 To dmsTblData.RowCount
                Try
                    dmsTblData.RowChecked(rc) = True
                Catch
                End Try
            Next
        Else
            dmsChkAll.Text = "Check All"

            For rc As Integer = 1 To dmsTblData.RowCount
                Try
                    dmsTblData.RowChecked(rc) = False
                Catch
                End Try
            Next
        End If
    End Sub

    ''' <summary>
    ''' This reads the row stored by the last row click. If that row has no item, the error is only
    ''' logged.
    ''' </summary>
    Private Sub DmsButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim F As New frmCustomerHistory(_mimetoClass.DataItem(_currentRowSelected - 1).CustomerNumber, True)
            F.ShowDialog()
            F.Dispose()
        Catch ex As Exception
            WriteDiagnostics("Error showing Customer History screen: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The job card type is loaded by name and used late-bound. customerNumber is set directly,
    ''' then viewServiceHistory is found by reflection and invoked with the customer number and
    ''' registration.
    ''' </summary>
    Private Sub ViewCustomerServiceHistory()

        Dim fn As New DmsObjects.Functions
        Try
            Dim custno As String = _mimetoClass.DataItem(_currentRowSelected - 1).CustomerNumber
            Dim vrm As String = _mimetoClass.DataItem(_currentRowSelected - 1).VehicleRegistrationMark
            Dim o As Object = DmsObjects.Functions.LoadMeByName("PrilaTec.dll", "PrilaTec.JobCard", Nothing)
            o.customerNumber = custno
            Dim mi As System.Reflection.MethodInfo = o.GetType().GetMethod("viewServiceHistory")
            ' p(1) declares two elements, indexes 0 and 1, matching the two arguments passed to
            ' viewServiceHistory.
            Dim p(1) As Object
            p(0) = custno : p(1) = vrm
            mi.Invoke(o, p)

        Catch ex As Exception
            WriteDiagnostics("Error looking for service history: " & ex.Message)
        End Try

    End Sub

    Private Sub ShowCustomerSvcHistory()

        ' ViewCustomerServiceHistory already logs its own errors, so this outer handler only stops
        ' anything else from escaping.
        Try
            ViewCustomerServiceHistory()

        Catch
            ' No special processing required.
        End Try
    End Sub

    Private Sub DmsButton5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DmsButton5.Click
        Dim lvi As ListViewItem = Nothing

        Try
            ' SelectedItems(0) throws when nothing is selected. That exception is caught below and
            ' ignored silently.
            lvi = lvwDetailCustomers.SelectedItems(0)

            If Not IsNothing(lvi) Then
                ' The list item index is used directly as the DataItem index, so this list must be
                ' in the same order as _mimetoClass.
                Dim F As New frmCustomerHistory(_mimetoClass.DataItem(lvi.Index).CustomerNumber, True)
                F.ShowDialog()
                F.Dispose()
            End If
        Catch
        End Try
    End Sub

    Private Sub dmsCboWFView_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dmsCboWFView.SelectedIndexChanged
        WorkflowLoadTrigger()
    End Sub

    ''' <summary>
    ''' The detrec record is created if missing and reset before the customer dialog opens. The
    ''' customer id is taken from the item's VehicleID.
    ''' </summary>
    Private Sub ViewUpdateCustomer()
        Try
            If Not dms.RecordExists("detrec") Then
                dms.CreateRecordOnly("detrec")
            End If

            dms.resetrecord("detrec")

            Dim itm As MimetoDataItem = _mimetoClass.DataItem(_currentRowSelected - 1)

            Dim cust As New Customer
            cust.CustomerId = itm.VehicleID
            cust.DisplayCustomerDialog()
            ' The table is reloaded for the current method so that changes made in the dialog
            ' appear in the list.
            LoadMimetoDataTable(_currentMethod)
        Catch ex As Exception
            WriteDiagnostics("Error in ViewUpdateCustomer: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Builds a three-field parameter record: a key of the form "MACHINE.BRANCH" (machine "ws01" on
    ''' branch 3 gives "WS01.3"), the staff name, and "REMOVE". It then calls the optimistic-lock
    ''' program, and the reply replaces MimetoData.
    ''' </summary>
    Private Sub UnlockProgram()

        With dms
            .CreateRecordOnly("MimetoPars")
            .set_data("MimetoPars", 1, 0, 0, Environment.MachineName.ToUpper() & "." & dmsuser.BranchNo)
            .set_data("MimetoPars", 2, 0, 0, dmsuser.StaffName)
            .set_data("MimetoPars", 3, 0, 0, "REMOVE")
            .set_record("MimetoData", .CallProg("WIN.SERVICE.FOLLOW.UP.STREAM.OPTIMISTICLOCK", .get_record("MimetoPars")))
        End With

    End Sub

    ''' <summary>
    ''' The template is chosen by follow-up type. Each bookmark token is then replaced with the
    ''' item's value for that position.
    ''' </summary>
    Private Sub CreateSmsMessage(ByRef MimetoItem As MimetoDataItem, ByVal TextOpts As SmsTextFields)
        Dim s As String = String.Empty
        Dim mesg As String = String.Empty

        Try

            mesg = _actionList.SmsTemplate(MimetoItem.FollowUpType)

            ' The loop index is compared with the SmsBookmarks enum values, so that enum's order
            ' must match the positions in _smsFields and TextOpts.SmsBookmark.
            For i As Integer = 0 To _smsFields.Length - 1
                Try
                    Select Case i

                        Case SmsTextFields.SmsBookmarks.CustomerName
                            s = MimetoItem.CustomerFullName

                        Case SmsTextFields.SmsBookmarks.VehicleReg
                            s = MimetoItem.VehicleRegistrationMark

                        Case SmsTextFields.SmsBookmarks.VehicleMakeModel
                            s = MimetoItem.VehicleMake & " " & MimetoItem.VehicleModel

                        Case SmsTextFields.SmsBookmarks.ReminderType           ' Handled by Type field.
                            s = MimetoItem.FollowUpType

                        Case SmsTextFields.SmsBookmarks.StaffName
                            ' Staff number 1 signs messages with the branch name instead of a
                            ' personal name.
                            If dmsuser.StaffNo = 1 Then
                                s = _actionList.BranchName
                            Else
                                s = dmsuser.StaffName
                            End If

                        Case SmsTextFields.SmsBookmarks.StaffEmail
                            s = dmsuser.Email

                        Case SmsTextFields.SmsBookmarks.OnlineBookingUrl
                            Dim cust As String = String.Empty
                            Dim invoice As String = String.Empty
                            'most/all? of the time (or if not in CT or remote mode)
                            'MimetoItem.VehicleId will be of the form customer.si.veh.dlr.mot.ser.jbd
                            'However, there are a couple of cases where for this MIMETO type the
                            'company/dlr was finance company + transection meaning that if one customer
                            'bought more that one car on  a PCG - then any call backs/when it is
                            'due, a list would NOT be created! To get round this, this bespoke task
                            'should be provided - so that the company is used (which is also ADDRESS
                            'of the customer record itself) and the transaction is SEPARATE - so that
                            'if the same customer purchased/leased more than one car on a PCG -
                            'the company record/address of the customers is used to send the SMS,
                            'and the transaction is used for generating/opening the record for invoice.
                            If MimetoItem.VehicleID.IndexOf(".") > 0 Then
                                ' Only the first two dot-separated parts are used. For example,
                                ' "123.456" gives cust "123" and invoice "456", and the text
                                ' becomes the encrypted key of "123" followed by ".456". IndexOf >
                                ' 0 means an id that starts with a dot goes to the Else branch and
                                ' is encrypted whole.
                                Dim arr = MimetoItem.VehicleID.Split("."c)
                                cust = arr(0)
                                invoice = arr(1)
                                cust = New DorleVo.Encrypt(cust).EncryptedKey() & "." & invoice
                            Else
                                cust = New DorleVo.Encrypt(MimetoItem.VehicleID).EncryptedKey()
                            End If
                            ' The link is the branch booking base, then "?custNo=" with the key,
                            ' then "&jobNo=" with the follow-up type.
                            s = _actionList.BranchOnlineBookingURL
                            s &= "?custNo=" & cust
                            s &= "&jobNo=" & MimetoItem.FollowUpType

                        Case SmsTextFields.SmsBookmarks.BranchName
                            s = _actionList.BranchName

                        Case SmsTextFields.SmsBookmarks.BranchTel
                            s = _actionList.SmsBranchDepartmentTelephoneNumber

                        Case SmsTextFields.SmsBookmarks.Title
                            s = MimetoItem.CustomerTitle

                        Case SmsTextFields.SmsBookmarks.Forname
                            s = MimetoItem.CustomerFirstName

                        Case SmsTextFields.SmsBookmarks.Surname
                            s = MimetoItem.CustomerSurname

                        Case SmsTextFields.SmsBookmarks.LastInvoiceDate
                            s = MimetoItem.LastInvoiceDate

                        Case SmsTextFields.SmsBookmarks.Make
                            s = MimetoItem.VehicleMake

                        Case SmsTextFields.SmsBookmarks.Model
                            s = MimetoItem.VehicleModel

                        Case SmsTextFields.SmsBookmarks.Derivative
                            s = MimetoItem.VehicleDerivative

                        Case Else
                            s = String.Empty

                    End Select
                Catch
                    ' When a field fails, its token is replaced with an empty string, so the token
                    ' is removed rather than left in the text.
                    s = String.Empty
                End Try

                ' Replace the symbol with contents.
                mesg = mesg.Replace(TextOpts.SmsBookmark(i), s)
            Next

        Catch ex As Exception
            ' If the template lookup or the loop fails, the whole message is set to empty.
            WriteDiagnostics("Error in CreateSmsMessage ItemId=" & MimetoItem.VehicleID() & ": " & ex.Message)
            mesg = String.Empty
        End Try

        ' MimetoItem is ByRef, so the built text is written back onto the caller's item.
        MimetoItem.SmsMsgText = mesg

    End Sub

    ''' <summary>
    ''' Maps a one-letter action code to the heading for the contact-detail column. An unknown code
    ''' returns an empty string.
    ''' </summary>
    Private Function GetLastColumnHeader(ActionCode As String) As String
        Dim Retn As String = ""

        Try
            Select Case ActionCode
                Case "E"
                    Retn = "Email Address"
                Case "T"
                    Retn = "Contact Number"
                Case "L"
                    Retn = "Postal Address"
                Case "S"
                    Retn = "Mobile Number"
                Case "A"
                    Retn = "Agency Name"
            End Select
        Catch ex As Exception
            WriteDiagnostics("Error in GetLastColumnHeader: " & ex.Message)
        End Try

        Return Retn
    End Function

    Private Function MakeSmsMessage() As String
        Dim s As String = dms.data("smsbody", 1, 0, 0)

        Return Nothing
    End Function

    ''' <summary>
    ''' "ALL" asks the workflow for every item, with no id list.
    ''' </summary>
    Private Function WorkflowAll() As String
        Return "ALL"
    End Function

    ''' <summary>
    ''' Joins the VehicleID of every table row with the VM separator. Three rows give "a VM b VM c",
    ''' and an empty table gives "".
    ''' </summary>
    Private Function WorkflowCurrentMethod() As String
        Dim Retn As String = String.Empty

        For i As Integer = 1 To dmsTblData.RowCount
            If Retn.Length > 0 Then
                Retn += clsDmsData.VM
            End If
            Retn += _mimetoClass.DataItem(i - 1).VehicleID
        Next
        Return Retn
    End Function

    ''' <summary>
    ''' Does the same as WorkflowCurrentMethod, but only for the selected rows. RowsSelected is
    ''' 1-based, hence the row - 1.
    ''' </summary>
    Private Function WorkflowSelectedItems() As String
        Dim Retn As String = String.Empty

        Dim l() As Integer = dmsTblData.RowsSelected
        For Each row In l
            If Retn.Length > 0 Then
                Retn += clsDmsData.VM
            End If
            Retn += _mimetoClass.DataItem(row - 1).VehicleID
        Next
        Return Retn
    End Function

    ''' <summary>
    ''' Layout is suspended while headings, colours, parameters, records and buttons are set up.
    ''' Layout is resumed before the data table loads.
    ''' </summary>
    Private Sub LoadMainUI()

        Try

            dms.PleaseWait("Reading MIMETO settings...")
            Me.SuspendLayout()

            ' Setup the headers etc..
            SetDataColumns()
            RecolourPanels()

            tabCtlMain.SelectedTabPageIndex = 0

            ' If the parameters fail to load, this returns early. The Finally block still resumes
            ' layout and clears the wait message, but the controls set further down stay
            ' untouched.
            If Not LoadMimetoParameters() Then
                Return
            End If

            ' Only when actions are configured: the first action's code chooses the initial table,
            ' and _formLoading is cleared.
            If _actionList.Count > 0 Then

                ' Initialise the table for workflow progression etc..
                InitialiseDataRecords()

                ' Setup the buttons to set which contact method to look at.
                RebuildContactMethodButtons()

                ' Setup the SMS gateway..do we have one etc??
                SetJangoMail()

                Me.ResumeLayout()
                LoadMimetoDataTable(_actionList.Action(1).Code)

                dms.PleaseWaitClear()

                ' Select the first value if it is available.
                If lvwContactMethods.Items.Count > 0 Then
                    lvwContactMethods.Items(0).Selected = True
                End If

                tabCtlMain.Visible = True
                _formLoading = False
            End If


            dmsBtnPolk.Visible = _actionList.BranchIsPOLK
            ' The button is placed at the config button's position, which is hidden on load.
            dmsBtnPolk.Location = dmsBtnConfig.Location

            dmsCboWFView.Visible = True
            Label2.Visible = True
            ' Setting the index raises SelectedIndexChanged, which runs WorkflowLoadTrigger for
            ' the first view.
            dmsCboWFView.SelectedIndex = 0

            dms.PleaseWaitClear()

        Catch ex As Exception
            WriteDiagnostics("Error in LoadMainUI: " & ex.Message)

        Finally
            Me.ResumeLayout()
            dms.PleaseWaitClear()
        End Try

    End Sub

    ''' <summary>
    ''' Each field is passed ByRef to DestroyThis, so after this call every listed field is Nothing.
    ''' </summary>
    Private Sub UnloadMainUI()
        Try
            WriteDiagnostics(" MIMETO: Destroying instantiated Objects...")
            DestroyThis(_mimetoClass)
            DestroyThis(_util)
            DestroyThis(_jmail)
            DestroyThis(_actionList)
            DestroyThis(_dmsDocMailClass)

        Catch ex As Exception
            WriteDiagnostics(" MIMETO: Error in UnloadMainUI - " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Dispose is late-bound. Any exception, including one from a Nothing reference, is ignored,
    ''' and the caller's variable is then set to Nothing.
    ''' </summary>
    Private Sub DestroyThis(ByRef Obj As Object)
        Try
            Try
                Obj.Dispose()
            Catch
            End Try
            If Not IsNothing(Obj) Then
                Obj = Nothing
            End If
        Catch
        End Try
    End Sub

    Private Sub SetColWidths()
        ' Set the table widths as we want.
        Try
            With Me.dmsTblData
                .ColWidth(1) = 120
                .ColWidth(2) = 80
                .ColWidth(3) = 80
                .ColWidth(4) = 120
                .ColWidth(5) = 220
                .ColWidth(6) = 50
                .ColWidth(7) = 250
                .ColWidth(8) = 90
                .ColWidth(9) = 90
                .ColWidth(10) = 90
                .ColWidth(11) = 90
                .ColWidth(12) = 90
                .ColWidth(13) = 90
                .ColWidth(14) = 90
                ' The last column is the widest because it holds the contact detail, such as an
                ' address.
                .ColWidth(_LAST_FIELD) = 350

                ' Only the date columns (2, 8, 10 to 13) are centred.
                .ColJustification(2) = HorizontalAlignment.Center
                .ColJustification(8) = HorizontalAlignment.Center
                .ColJustification(10) = HorizontalAlignment.Center
                .ColJustification(11) = HorizontalAlignment.Center
                .ColJustification(12) = HorizontalAlignment.Center
                .ColJustification(13) = HorizontalAlignment.Center
            End With
        Catch
        End Try
    End Sub


    Private Sub RecolourPanels()

        Try
            ' Set some colours.
            pnlMethods.BackColor = Color.DarkBlue
            pnlMethodInner.BackColor = Color.White
            pnlMainList.BackColor = Color.DarkBlue

        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Sends the branch number and "GET" to the SMS body program. On failure, smsbody is left
    ''' existing but empty, so later reads do not fail.
    ''' </summary>
    Private Sub GetSmsText()

        ' Get the SMS text from the database if one exists..
        dms.CreateRecordOnly("smsbody")

        Try
            With dms
                .CreateRecordOnly("Tmp")
                .set_data("Tmp", 1, 0, 0, dmsuser.BranchNo)
                .set_data("Tmp", 2, 0, 0, "GET")

                WriteDiagnostics(" MIMETO: Calling WIN.MIMETO.SMSBODY with Data = " & dmsuser.BranchNo & "£GET")

                .set_record("smsbody", .CallProg("WIN.MIMETO.SMSBODY", .get_record("Tmp")))
            End With
        Catch
            dms.get_record("smsbody").StringVal = String.Empty
        End Try

    End Sub

    ' Set the table data columns.
    Public Sub SetDataColumns()

        Try
            WriteDiagnostics(" MIMETO: Setting Data Column headings for main table display")
            With Me.dmsTblData
                .ColHeaderDesc(1) = "VRM"
                .ColHeaderDesc(2) = "Reg Date"
                .ColHeaderDesc(3) = "Colour"
                .ColHeaderDesc(4) = "Make"
                .ColHeaderDesc(5) = "Model"
                .ColHeaderDesc(6) = "VIN"
                .ColHeaderDesc(7) = "Customer Name"
                .ColHeaderDesc(8) = "Last Inv Date"
                .ColHeaderDesc(9) = "Job Type"
                .ColHeaderDesc(10) = "Next Service"
                .ColHeaderDesc(11) = "Next MOT"
                .ColHeaderDesc(12) = "Next VHC"
                .ColHeaderDesc(13) = "Next PMI"
                .ColHeaderDesc(14) = "Next VOSA"
                .ColHeaderDesc(_LAST_FIELD) = "Email Address"
            End With
        Catch ex As Exception
            WriteDiagnostics("Error in SetDataColumns: " & ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' The program is sent a placeholder argument. Each value position zi of attributes 1 and 2
    ''' becomes one row of branch and record count.
    ''' </summary>
    Private Sub LoadOverallInfo()
        Dim zi As Integer = 0

        Try
            dms.CreateRecordOnly("overview")
            dms.CreateRecordOnly("dummyov")
            dms.set_data("dummyov", 1, 0, 0, "DUMMY")
            dms.set_record("overview", dms.CallProg("WIN.MIMETO.OVERALL.INFO", dms.get_record("dummyov")))

            With Me.dmsTblOV
                .ColHeaderDesc(1) = "Branch"
                .ColWidth(1) = 280
                .ColHeaderDesc(2) = "Records"
                .ColJustification(2) = HorizontalAlignment.Right

                ' A failure while adding rows stops the remaining rows, but the headings set above
                ' remain.
                Try
                    Dim n As Integer = dms.Dcount("overview", 1, 0)
                    For zi = 1 To n
                        .AddRow({dms.data("overview", 1, zi, 0), dms.data("overview", 2, zi, 0)}, False, False)
                    Next
                Catch
                End Try
            End With

        Catch ex As Exception
            WriteDiagnostics(" MIMETO: Error in LoadOverallInfo - " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' The flag is inverted, so LockDetails(True) disables the detail fields and LockDetails(False)
    ''' enables them.
    ''' </summary>
    Private Sub LockDetails(Flag As Boolean)

        Flag = Not Flag
        dmsTbEmailAdd.Enabled = Flag
        dmsTbHomeTel.Enabled = Flag
        dmsTbMobTel.Enabled = Flag
        dmsTbPostalAdd.Enabled = Flag
        dmsTbWorkTel.Enabled = Flag

        DmsTextBox1.Enabled = Flag
        DmsTextBox2.Enabled = Flag
        DmsModel1.Enabled = Flag

    End Sub

    Private Sub DeleteItems()

        Try
            Dim l As Integer

            ' The SelectedRows values are used directly as DataItem indexes, so they are treated
            ' as 0-based item positions.
            l = DmsReport1.SelectedRows.Count

            ' Confirm that we want to remove the items from the list - they can re-select this from the back office MIMETO screen.
            If clsDmsData.DmsMsgbox("Are you sure you want to remove " & CStr(l) & IIf(l = 1, " item ", " items ") &
                     "from the aftersales contact management queues?" & vbCrLf & vbCrLf &
                     "The deleted contact events will be permanently deleted, and only re-selected on the next due date!",
                     MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Please Confirm") = MsgBoxResult.Yes Then

                If Not dms.RecordExists("advargs") Then
                    dms.CreateRecordOnly("advargs")
                End If
                If Not dms.RecordExists("advres") Then
                    dms.CreateRecordOnly("advres")
                End If
                ' The argument record holds "DEL" in field 2 and the ids as values 1..l of field
                ' 1. With two rows selected, the ids go to positions 1 and 2.
                dms.resetrecord("advargs")
                dms.set_data("advargs", 2, 0, 0, "DEL")

                For i As Integer = 1 To l
                    Dim itm As MimetoDataItem = _mimetoClass.DataItem(DmsReport1.SelectedRows(i - 1))

                    dms.set_data("advargs", 1, i, 0, itm.VehicleID)
                Next
                ' After the back-end call, the table is reloaded for the same contact method and
                ' the workflow view is refreshed.
                dms.set_record("advres", dms.CallProg("WIN.MIMETO.ADVANCE", dms.get_record("advargs")))
                LoadMimetoDataTable(_mimetoClass.ContactMethod)
                WorkflowLoadTrigger()
            End If



        Catch ex As Exception
            ' Any failure is shown to the user in a message box.
            clsDmsData.DmsMsgbox(" MIMETO: Error in DeleteItems  - " & ex.Message, MsgBoxStyle.Exclamation, "Error!")
        End Try

    End Sub


End Class
