' Drives customer search, display, creation and contact dialogs, and reads customer and business
' records through one clsDmsData instance kept in dms. The selected customer id is held in
' modCustomer.CustomerId rather than in an instance field, and a MainCustomerId is derived from it
' by keeping the text before the first dot. The name, phone and email properties re-read the
' "Customer" and "Business" records keyed on MainCustomerId on every get, so CustomerId must be
' set before they are read. Backend programs are run through CallProg with small named records as
' request and reply. Incoming-call and call-connected popups run on their own threads tracked in
' CtiThreads.
Imports DorleVo

Public Class Customer
    Implements IDisposable
    ''' <summary>
    ''' Threads started by IncomingCall and CallConnected. Each add and the scan in
    ''' ProcCallConnected happen inside SyncLock on this list, because they run on different threads
    ''' and enumerating an ArrayList while it is being changed throws.
    ''' </summary>
    Dim CtiThreads As ArrayList
    ''' <summary>
    ''' Created in New and shared by every record read and backend call in this class. Dispose and
    ''' EnsureDisposed release it and set it to Nothing.
    ''' </summary>
    Dim dms As clsDmsData
    ''' <summary>
    ''' Declared WithEvents so that the form's contactCreated event reaches
    ''' frmCustomer_contactCreated. Each display or create method assigns a new form here.
    ''' </summary>
    Private WithEvents frmCustomer As frmCustomerMain
    Public Event contactCreated(Customer As String)
    ''' <summary>
    ''' Set by the search methods: a Yes dialog result means a new customer, and any other
    ''' non-Ignore result means an existing one.
    ''' </summary>
    Dim _NewCustomer As Boolean
    Public NavigatorDiagnostics As DmsDiagnostics
    Dim threads As ArrayList
    Dim _isFromEnquiry As Boolean = False
    ''' <summary>
    ''' Lets Dispose(disposing) run its release logic once; later calls return straight away.
    ''' </summary>
    Private _disposed As Boolean = False

    ''' <summary>
    ''' Runs the real disposal and then suppresses finalization. Any exception only reaches
    ''' WriteDiagnostics, so the caller is never told of a failure.
    ''' </summary>
    Public Sub Dispose()
        Try
            Dispose(True)
            GC.SuppressFinalize(Me)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.Customer.Dispose - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Releases dms and then NavigatorDiagnostics, but only when disposing is True. Each is set to
    ''' Nothing after release, so the IsNothing checks skip members that are already gone.
    ''' </summary>
    Protected Overridable Sub Dispose(disposing As Boolean)
        Try
            If _disposed Then Return
            If disposing Then
                ' Safely dispose of clsDmsData
                If Not IsNothing(dms) Then
                    dms.Dispose()
                    dms = Nothing
                End If

                ' Safely dispose of other components (e.g., NavigatorDiagnostics)
                If Not IsNothing(NavigatorDiagnostics) Then
                    NavigatorDiagnostics.Dispose()
                    NavigatorDiagnostics = Nothing
                End If
            End If

            ' Set whether or not disposing was True, so any later call returns at the _disposed
            ' check.
            _disposed = True
        Catch ex As Exception
            WriteDiagnostics("JalriTo.Customer.Dispose - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Releases only dms and leaves _disposed unchanged, so a later Dispose still releases
    ''' NavigatorDiagnostics. It does not dispose dms twice, because dms is Nothing by then.
    ''' </summary>
    Public Sub EnsureDisposed()
        Try
            ' Safely dispose of clsDmsData
            If Not IsNothing(dms) Then
                dms.Dispose()
                dms = Nothing
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.Customer.EnsureDisposed - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Declared without a type, so it returns Object. It reports the outcome of the most recent
    ''' search dialog.
    ''' </summary>
    Public ReadOnly Property isNewCustomer
        Get
            Return _NewCustomer
        End Get
    End Property

    ''' <summary>
    ''' When True, the search dialog is told it was opened from an enquiry, and the dialog's PxRegNo
    ''' is copied to this class after it closes.
    ''' </summary>
    Public Property isFromEnquiry As Boolean
        Get
            Return _isFromEnquiry
        End Get
        Set(value As Boolean)
            _isFromEnquiry = value
        End Set
    End Property

    Dim _PxRegNo As String
    Public Property PxRegNo As String
        Get
            Return _PxRegNo
        End Get
        Set(value As String)
            _PxRegNo = value
        End Set
    End Property

    ''' <summary>
    ''' Shows the customer search dialog, optionally pre-filled with a phone number, and returns the
    ''' chosen customer id. Ignore returns Nothing, and an exception also returns Nothing.
    ''' </summary>
    Public Function SearchCustomer(Optional phoneNumber As String = "") As String

        Try

            ' Cleared before the dialog opens, so an Ignore or an error leaves the shared id empty
            ' instead of pointing at the previous customer.
            modCustomer.CustomerId = ""
            Using frmcustSearch As New frmCustomerSearch

                If Not phoneNumber.IsNullOrEmpty() Then
                    frmcustSearch.PhoneNumber = phoneNumber
                End If

                If isFromEnquiry Then
                    frmcustSearch.IsFromEnquiry = True
                End If

                frmcustSearch.ShowDialog()

                ' Ignore ends the method before any id is stored. Yes marks the result as a new
                ' customer, and every other result marks an existing one.
                Select Case frmcustSearch.DialogResult
                    Case Windows.Forms.DialogResult.Ignore
                        Return Nothing
                    Case Windows.Forms.DialogResult.Yes
                        _NewCustomer = True
                    Case Else
                        _NewCustomer = False
                End Select
                If isFromEnquiry = True Then
                    Me.PxRegNo = frmcustSearch.PxRegNo
                End If
                SearchCustomer = frmcustSearch.Customer
                modCustomer.CustomerId = frmcustSearch.Customer
                ' Split on a non-Nothing string always yields at least one element, for example
                ' "1234.2" gives "1234". The Catch therefore only runs when Customer is Nothing,
                ' and then copies that Nothing across.
                Try
                    MainCustomerId = frmcustSearch.Customer.Split(".")(0)
                Catch
                    MainCustomerId = frmcustSearch.Customer
                End Try
            End Using

        Catch myException As Exception

            WriteDiagnostics("JalriTo.Customer.SearchCustomer - Error: " & myException.Message)
            Return Nothing

        End Try


    End Function

    ''' <summary>
    ''' Behaves like SearchCustomerNoVehicle, but also sets Hire on the dialog. The form is created
    ''' outside a Using block and disposed explicitly on both the Ignore path and the normal path.
    ''' </summary>
    Public Function SearchCustomerHire() As String

        Dim frmcustSearch As frmCustomerSearch

        Try

            modCustomer.CustomerId = ""
            frmcustSearch = New frmCustomerSearch
            frmcustSearch.Hire = True
            frmcustSearch.NoVehicleSearch = True
            ' Ignore disposes the dialog and returns Nothing, leaving modCustomer.CustomerId as
            ' the empty string set above.
            If frmcustSearch.ShowDialog = Windows.Forms.DialogResult.Ignore Then
                Try
                    frmcustSearch.Dispose()
                    frmcustSearch = Nothing
                Catch
                End Try
                Return Nothing
            End If
            If frmcustSearch.DialogResult = Windows.Forms.DialogResult.Yes Then
                _NewCustomer = True
            Else
                _NewCustomer = False
            End If
            SearchCustomerHire = frmcustSearch.Customer
            modCustomer.CustomerId = frmcustSearch.Customer
            Try
                MainCustomerId = frmcustSearch.Customer.Split(".")(0)
            Catch
                MainCustomerId = frmcustSearch.Customer
            End Try
            frmcustSearch.Dispose()
            frmcustSearch = Nothing
        Catch myException As Exception

            WriteDiagnostics("JalriTo.Customer.SearchCustomerHire - Error: " & myException.Message)
            Return Nothing

        End Try

    End Function


    ''' <summary>
    ''' Runs on the "IncCall" thread. It shows the incoming-call form modally at the bottom-right
    ''' corner of the screen whose working area reaches furthest right.
    ''' </summary>
    Private Sub ProcIncomingCall(PhoneNumber As String)
        Dim frmCall As FrmIncomingCall
        frmCall = New FrmIncomingCall(PhoneNumber)
        ' An empty skin name together with UseDefaultLookAndFeel makes the form follow the default
        ' look and feel instead of a named skin.
        frmCall.LookAndFeel.SkinName = ""
        frmCall.LookAndFeel.UseDefaultLookAndFeel = True
        frmCall.StartPosition = FormStartPosition.Manual
        Dim scr As System.Windows.Forms.Screen
        scr = System.Windows.Forms.Screen.AllScreens(0)
        Dim strS() As System.Windows.Forms.Screen

        strS = System.Windows.Forms.Screen.AllScreens
        ' Picks the screen with the largest WorkingArea.Right. With screens ending at 1920 and
        ' 3840, the second is chosen and the form's Left becomes 3840 minus its width.
        For Each s As System.Windows.Forms.Screen In strS
            If s.WorkingArea.Right > scr.WorkingArea.Right Then
                scr = s
            End If
        Next s
        frmCall.Left = scr.WorkingArea.Right - frmCall.Width
        frmCall.Top = scr.WorkingArea.Bottom - frmCall.Height
        ' ShowDialog runs a message loop on this worker thread, so the thread stays alive until
        ' the form closes or the thread is aborted.
        frmCall.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs on the "CallConnected" thread. It first aborts every tracked thread named "IncCall",
    ''' which ends any incoming-call popup, then shows the connected-call form in the same
    ''' bottom-right position.
    ''' </summary>
    Private Sub ProcCallConnected(PhoneNumber As String)
        Dim frmConCall As FrmCallConnected
        SyncLock CtiThreads
            For Each thrd As Threading.Thread In CtiThreads
                ' The name match depends on IncomingCall naming its threads "IncCall"; renaming
                ' either side would stop the incoming popup from closing.
                If thrd.Name = "IncCall" Then
                    thrd.Abort()
                End If
            Next
        End SyncLock
        frmConCall = New FrmCallConnected(PhoneNumber)
        frmConCall.StartPosition = FormStartPosition.Manual
        Dim scr As System.Windows.Forms.Screen
        scr = System.Windows.Forms.Screen.AllScreens(0)
        Dim strS() As System.Windows.Forms.Screen

        strS = System.Windows.Forms.Screen.AllScreens
        For Each s As System.Windows.Forms.Screen In strS
            If s.WorkingArea.Right > scr.WorkingArea.Right Then
                scr = s
            End If
        Next s
        frmConCall.Left = scr.WorkingArea.Right - frmConCall.Width
        frmConCall.Top = scr.WorkingArea.Bottom - frmConCall.Height
        frmConCall.ShowDialog()
    End Sub

    ''' <summary>
    ''' Returns at once: the popup is shown on a new thread, and the phone number reaches
    ''' ProcIncomingCall through Start as the thread parameter.
    ''' </summary>
    Public Sub IncomingCall(PhoneNumber As String)
        Dim ct As New Threading.Thread(AddressOf ProcIncomingCall)
        ct.Name = "IncCall"
        SyncLock CtiThreads
            ' The thread is added to the list before Start, so a CallConnected that follows
            ' immediately can already find and abort it.
            CtiThreads.Add(ct)
        End SyncLock
        ct.Start(PhoneNumber)
    End Sub

    ''' <summary>
    ''' Same pattern as IncomingCall. Threads named "CallConnected" are not matched by the abort
    ''' loop in ProcCallConnected.
    ''' </summary>
    Public Sub CallConnected(PhoneNumber As String)
        Dim ct As New Threading.Thread(AddressOf ProcCallConnected)
        ct.Name = "CallConnected"
        SyncLock CtiThreads
            CtiThreads.Add(ct)
        End SyncLock
        ct.Start(PhoneNumber)
    End Sub

    ''' <summary>
    ''' Same flow as SearchCustomerHire without the Hire flag. Here the shared id is cleared after
    ''' the dialog object is built rather than before it.
    ''' </summary>
    Public Function SearchCustomerNoVehicle() As String
        Dim frmcustSearch As frmCustomerSearch


        Try
            frmcustSearch = New frmCustomerSearch
            frmcustSearch.NoVehicleSearch = True
            modCustomer.CustomerId = ""
            If frmcustSearch.ShowDialog = Windows.Forms.DialogResult.Ignore Then
                Try
                    frmcustSearch.Dispose()
                    frmcustSearch = Nothing
                Catch
                End Try
                Return Nothing
            End If
            If frmcustSearch.DialogResult = Windows.Forms.DialogResult.Yes Then
                _NewCustomer = True
            Else
                _NewCustomer = False

            End If
            SearchCustomerNoVehicle = frmcustSearch.Customer
            modCustomer.CustomerId = frmcustSearch.Customer
            Try
                MainCustomerId = frmcustSearch.Customer.Split(".")(0)
            Catch
                MainCustomerId = frmcustSearch.Customer
            End Try
            frmcustSearch.Dispose()
            frmcustSearch = Nothing
        Catch myException As Exception
            WriteDiagnostics("JalriTo.Customer.SearchCustomerNoVehicle - Error: " & myException.Message)
            Return Nothing
        End Try
    End Function


    ''' <summary>
    ''' Repeats the search until it returns empty, opening the customer dialog only for existing
    ''' customers. Ignore and errors return Nothing, and in VB comparing Nothing with "" gives
    ''' equality, so either one ends the loop.
    ''' </summary>
    Public Sub ViewCustomer()
        Dim result As String

        Try

            result = SearchCustomer()
            While result <> ""
                If _NewCustomer = False Then
                    DisplayCustomerDialog()
                End If
                result = SearchCustomer()
            End While

        Catch myException As Exception

            WriteDiagnostics("JalriTo.Customer.ViewCustomer - Error: " & myException.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Shows the receptionist toolkit modally and disposes it afterwards; errors are only passed to
    ''' WriteDiagnostics.
    ''' </summary>
    Public Sub ViewReceptionistToolkit()

        Try

            Dim frmToolkit As New frmReceptionistsToolkit

            frmToolkit.ShowDialog()
            frmToolkit.Dispose()
            frmToolkit = Nothing

        Catch myException As Exception

            WriteDiagnostics("JalriTo.Customer.ViewReceptionistToolkit - Error: " & myException.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Builds the customer form with argument "1" for the current id but does not show it; the
    ''' caller shows it and disposes it. The form stays in frmCustomer, so its contactCreated event
    ''' is still forwarded.
    ''' </summary>
    Public Function RetrieveCustomerForm() As Form
        Try
            frmCustomer = New frmCustomerMain("1")
            ' MainCustomerId must be set before the form title is built, because CustomerName
            ' reads the records keyed on it.
            Try
                MainCustomerId = CustomerId.Split(".")(0)
            Catch
                MainCustomerId = CustomerId
            End Try
            frmCustomer.Text = "Customer [" & Me.CustomerName & "]"
            frmCustomer.CustomerId = CustomerId
            Return frmCustomer
        Catch myException As Exception

            WriteDiagnostics("JalriTo.Customer.RetrieveCustomerForm - Error: " & myException.Message)
            Return Nothing

        End Try


    End Function

    ''' <summary>
    ''' Opens the appraisal form for AppraisalNo with an empty first constructor argument, passes
    ''' the sales-manager flag, and disposes the form after it closes.
    ''' </summary>
    Public Sub DisplayAppraisal(AppraisalNo As String, SalesmanagerFlag As Boolean)

        Try
            Dim frmAppraise As frmAppraisal
            frmAppraise = New frmAppraisal("", AppraisalNo)
            frmAppraise.SalesmanagerFlag = SalesmanagerFlag
            frmAppraise.ShowDialog()
            frmAppraise.Dispose()
            frmAppraise = Nothing
        Catch myException As Exception

            WriteDiagnostics("JalriTo.Customer.DisplayAppraisal - Error: " & myException.Message)

        End Try


    End Sub

    ''' <summary>
    ''' Copied from the customer form by DisplayCustomerDialog after it closes. It keeps that value
    ''' until the next call to DisplayCustomerDialog.
    ''' </summary>
    Dim _cancelMimeto As Boolean = False
    Public ReadOnly Property CancelCustomerForm As Boolean
        Get
            Return _cancelMimeto
        End Get
    End Property

    ''' <summary>
    ''' Shows the current customer modally, then records the form's cancelMIMETO flag before
    ''' disposing it.
    ''' </summary>
    Public Sub DisplayCustomerDialog()
        Try
            frmCustomer = New frmCustomerMain("")
            Try
                MainCustomerId = CustomerId.Split(".")(0)
            Catch
                MainCustomerId = CustomerId
            End Try
            frmCustomer.Text = "Customer [" & Me.CustomerName & "]"
            frmCustomer.CustomerId = CustomerId
            frmCustomer.ShowDialog()
            _cancelMimeto = frmCustomer.cancelMIMETO
            frmCustomer.Dispose()
            frmCustomer = Nothing
        Catch myException As Exception

            WriteDiagnostics("JalriTo.Customer.DisplayCustomerDialog - Error: " & myException.Message)

        End Try

    End Sub

    Private Sub WriteDiagnostics(Msg As String)
    End Sub


    ''' <summary>
    ''' Modal shows the form, then disposes it when it closes. Non-modal shows it and returns,
    ''' leaving the open form in frmCustomer until another method replaces it.
    ''' </summary>
    Public Sub DisplayCustomer(Optional Modal As Boolean = False)
        Try
            frmCustomer = New frmCustomerMain("")
            Try
                MainCustomerId = CustomerId.Split(".")(0)
            Catch
                MainCustomerId = CustomerId
            End Try
            frmCustomer.Text = "Customer [" & Me.CustomerName & "]"
            frmCustomer.CustomerId = CustomerId
            If Modal = True Then
                frmCustomer.ShowDialog()
                frmCustomer.Dispose()
                frmCustomer = Nothing
            Else
                frmCustomer.Show()
            End If
        Catch myException As Exception

            WriteDiagnostics("JalriTo.Customer.DisplayCustomer - Error: " & myException.Message)

        End Try


    End Sub

    ''' <summary>
    ''' Only EnqFlag = 2 turns on BusinessDetails; 0, 1 or any other value turns it off. The flag is
    ''' set before the form is shown in both the modal and the modeless branch.
    ''' </summary>
    Public Sub DisplayCustomer(EnqFlag As Integer, Optional Modal As Boolean = False)
        Try
            frmCustomer = New frmCustomerMain("")
            Try
                MainCustomerId = CustomerId.Split(".")(0)
            Catch
                MainCustomerId = CustomerId
            End Try
            frmCustomer.Text = "Customer [" & Me.CustomerName & "]"
            frmCustomer.CustomerId = CustomerId
            If Modal = True Then
                If EnqFlag = 2 Then
                    frmCustomer.BusinessDetails = True
                Else
                    frmCustomer.BusinessDetails = False
                End If

                frmCustomer.ShowDialog()
                frmCustomer.Dispose()
                frmCustomer = Nothing
            Else
                If EnqFlag = 2 Then
                    frmCustomer.BusinessDetails = True
                Else
                    frmCustomer.BusinessDetails = False
                End If

                frmCustomer.Show()
            End If
        Catch myException As Exception

            WriteDiagnostics("JalriTo.Customer.DisplayCustomer - Error: " & myException.Message)

        End Try


    End Sub

    ''' <summary>
    ''' Sends the customer number, the current user's staff number and the machine name to
    ''' WIN.CUSTOMER.CHECK.ISNEW. A reply with "0" in field 1 shows field 2 as an error and returns
    ''' {""}. Any other reply returns field 2 split on clsDmsData.VM. An empty number returns {""}
    ''' after a message, and an exception, such as a Nothing number failing on .Length, returns
    ''' Nothing.
    ''' </summary>
    Private Function UpdateManagementInfo(CustomerNumber As String) As String()
        Dim ReturnValue = {""}
        Try
            Dim Minfo As String = "" & "minfo"
            Dim Result As String = "" & "result"
            Dim PROG = "" & "WIN.CUSTOMER.CHECK.ISNEW"

            With dms

                'If we have a CustomerNumber (meaning a new customer) then update
                If CustomerNumber.Length > 0 Then

                    ' The request and reply records are reset if they already exist, so values
                    ' left from an earlier call cannot reach the backend or be read back.
                    If Not .RecordExists(Minfo) Then
                        .CreateRecordOnly(Minfo)
                    Else
                        .resetrecord(Minfo)
                    End If

                    If Not .RecordExists(Result) Then
                        .CreateRecordOnly(Result)
                    Else
                        .resetrecord(Result)
                    End If

                    Call .set_data(Minfo, 1, , , CustomerNumber.ToString)
                    Call .set_data(Minfo, 2, , , (New DmsObjects.User).StaffNo.ToString)
                    Call .set_data(Minfo, 3, , , Environment.MachineName.ToString)

                    ' The program's reply replaces the Result record, and field 1 and field 2 are
                    ' read from it below.
                    Call .set_record(Result, .CallProg(PROG, .get_record(Minfo)))

                    If .get_data(Result, 1, , ).ToString = "0" Then
                        If Not IsNothing(NavigatorDiagnostics) Then
                            Call NavigatorDiagnostics.ShowMsg("Error in UpdateManagementInfo(): " & .get_data(Result, 2, , ))
                        End If
                    Else
                        ' A field 2 holding three values separated by VM becomes a three-element
                        ' array.
                        ReturnValue = .get_data(Result, 2, , ).Split(clsDmsData.VM)
                    End If
                Else
                    If Not IsNothing(NavigatorDiagnostics) Then
                        Call NavigatorDiagnostics.ShowMsg("Error in UpdateManagementInfo():  Trying to update with a null Customer Number!")
                    End If
                End If
            End With
        Catch ex As Exception
            WriteDiagnostics("JalriTo.Customer.UpdateManagementInfo - Error: " & ex.Message)
            Return Nothing
        End Try

        Return ReturnValue
    End Function

    ''' <summary>
    ''' Reserves the next CUSTOMER number, prefixed with "H" for hire, so "1001" becomes "H1001",
    ''' and opens a pre-filled new-customer form. A cancelled form clears the id. Otherwise the new
    ''' id is sent to NEW.CUSTOMER.TRIGGER and then to UpdateManagementInfo.
    ''' </summary>
    Public Sub CreateCustomer(Surname As String, Initial As String, PostCode As String, TelNo As String, RegNo As String, Optional ByVal Hire As Boolean = False, Optional ByRef isNew As Boolean = False)
        Dim NewCust As String
        Dim tmpCustomer As String
        Dim Hirepref As String

        Try

            If Hire = True Then
                Hirepref = "H"
            Else
                Hirepref = ""
            End If


            ' Assigning through the CustomerId property also updates MainCustomerId and resets the
            ' cached Customer and Business records.
            CustomerId = Hirepref & dms.GetNextNumber("CUSTOMER")
            frmCustomer = New frmCustomerMain(Surname, Initial, PostCode, TelNo, RegNo, isNew)
            frmCustomer.CustomerId = CustomerId
            frmCustomer.Text = "Customer [New Customer]"
            frmCustomer.ShowDialog()
            NewCust = frmCustomer.CustomerId
            If frmCustomer.NewCustomerCancelled Then
                NewCust = ""
            End If
            Try
                frmCustomer.Dispose()
                frmCustomer = Nothing
            Catch
            End Try

            tmpCustomer = NewCust
            CustomerId = tmpCustomer

            dms.CreateRecordOnly("tmp")
            dms.set_data("tmp", 1, , , CustomerId)
            ' After a cancel, CustomerId is "", field 1 stays empty, and the trigger is not
            ' called.
            If dms.get_data("tmp", 1, , ) <> "" Then
                ' The asynchronous call is not awaited, so the method goes on to
                ' UpdateManagementInfo without waiting for the trigger program.
                dms.CallProgAsync("NEW.CUSTOMER.TRIGGER", dms.get_record("tmp"))
            End If
            If NewCust <> "" Then UpdateManagementInfo(NewCust)

        Catch myException As Exception

            WriteDiagnostics("JalriTo.Customer.CreateCustomer - Error: " & myException.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Same as the pre-filled overload without the hire prefix or the cancel check. If the form
    ''' hands back an empty id, UpdateManagementInfo shows its empty-customer message.
    ''' </summary>
    Public Sub CreateCustomer()
        Dim NewCust As String

        Try
            CustomerId = dms.GetNextNumber("CUSTOMER")
            frmCustomer = New frmCustomerMain("1")
            frmCustomer.CustomerId = CustomerId
            frmCustomer.Text = "Customer [New Customer]"
            frmCustomer.ShowDialog()
            NewCust = frmCustomer.CustomerId
            Try
                frmCustomer.Dispose()
                frmCustomer = Nothing
            Catch
            End Try
            CustomerId = NewCust
            UpdateManagementInfo(NewCust)

        Catch myException As Exception

            WriteDiagnostics("JalriTo.Customer.CreateCustomer - Error: " & myException.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Sets CustomerId first, so the title's CustomerName reads this customer's records. regN is
    ''' applied only when it is non-empty. In the modal case CustomerId is read back from the form
    ''' after it closes; in the modeless case it is read back before the form is shown.
    ''' </summary>
    Public Sub DisplayCustomer(custId As String, Optional modal As Boolean = False,
                               Optional regN As String = "")
        Try
            CustomerId = custId
            Dim custmain As New frmCustomerMain("")
            custmain.Text = "Customer [" & Me.CustomerName & "]"
            custmain.CustomerId = custId
            With custmain
                If regN <> "" Then
                    .RegNo = regN
                End If
                If modal = True Then
                    .ShowDialog()
                    CustomerId = .CustomerId
                    .Dispose()
                    custmain = Nothing
                Else
                    CustomerId = .CustomerId
                    .Show()
                End If
            End With
        Catch myException As Exception

            WriteDiagnostics("JalriTo.Customer.DisplayCustomer - Error: " & myException.Message)

        End Try


    End Sub

    ''' <summary>
    ''' Opens the customer form with argument "5" for the current CustomerId. It returns True only
    ''' when the dialog closes with OK, and the form is disposed either way.
    ''' </summary>
    Public Function CreateContact() As Boolean
        Try
            frmCustomer = New frmCustomerMain("5")
            frmCustomer.CustomerId = CustomerId
            frmCustomer.Text = "Customer [" & Me.CustomerName & "]"
            frmCustomer.ShowDialog()
            If frmCustomer.DialogResult = Windows.Forms.DialogResult.OK Then
                frmCustomer.Dispose()
                frmCustomer = Nothing
                Return True
            Else
                frmCustomer.Dispose()
                frmCustomer = Nothing
                Return False
            End If
        Catch myException As Exception

            WriteDiagnostics("JalriTo.Customer.CreateContact - Error: " & myException.Message)
            Return False

        End Try

    End Function

    ''' <summary>
    ''' Same as the overload without arguments, but first switches CustomerId to CustId.
    ''' </summary>
    Public Function CreateContact(CustId As String) As Boolean
        Try
            CustomerId = CustId
            frmCustomer = New frmCustomerMain("5")
            frmCustomer.CustomerId = CustomerId
            frmCustomer.Text = "Customer [" & Me.CustomerName & "]"
            frmCustomer.ShowDialog()
            If frmCustomer.DialogResult = Windows.Forms.DialogResult.OK Then
                frmCustomer.Dispose()
                frmCustomer = Nothing
                Return True
            Else
                frmCustomer.Dispose()
                frmCustomer = Nothing
                Return False
            End If
        Catch myException As Exception

            WriteDiagnostics("JalriTo.Customer.CreateContact - Error: " & myException.Message)
            Return False

        End Try

    End Function

    ''' <summary>
    ''' After an OK, removes contact contactId through WIN.REMOVE.CUSTOMER.CONTACT. Any other result
    ''' leaves the contact in place.
    ''' </summary>
    Public Function CreateContact(custId As String, contactId As Integer, staffNo As String) As Boolean
        Try
            CustomerId = custId
            frmCustomer = New frmCustomerMain("5")
            frmCustomer.CustomerId = CustomerId
            frmCustomer.Text = "Customer [" & Me.CustomerName & "]"
            frmCustomer.ShowDialog()
            If frmCustomer.DialogResult = Windows.Forms.DialogResult.OK Then
                frmCustomer.Dispose()
                frmCustomer = Nothing
                RemoveCustomerContact(custId, contactId, staffNo)
                Return True
            Else
                frmCustomer.Dispose()
                frmCustomer = Nothing
                Return False
            End If
        Catch myException As Exception

            WriteDiagnostics("JalriTo.Customer.CreateContact - Error: " & myException.Message)
            Return False

        End Try

    End Function

    ''' <summary>
    ''' Has no Try of its own, so a failure in the backend call reaches CreateContact's Catch, which
    ''' returns False even though the form was closed with OK.
    ''' </summary>
    Private Sub RemoveCustomerContact(customerId As String, contactId As Integer, staffNo As String)
        If Not dms.RecordExists("removeContact") Then
            dms.CreateRecordOnly("removeContact")
        End If
        dms.set_data("removeContact", 1, 0, 0, customerId)
        dms.set_data("removeContact", 2, 0, 0, contactId)
        dms.set_data("removeContact", 3, 0, 0, staffNo)
        dms.set_record("removeContact", dms.CallProg("WIN.REMOVE.CUSTOMER.CONTACT", dms.get_record("removeContact")))
        ' After CallProg, a "0" in field 1 of the reply stored in the record marks a failed removal.
        If dms.get_data("removeContact", 1, 0, 0) = "0" Then
            ' The message includes contactId so that the failed contact can be quoted.
            clsDmsData.DmsMsgBox("Unable to remove contact form the list!" & vbCrLf &
                "Please contact Navigator's helpdesk referring task #" & vbCrLf & contactId.ToString,
                 MsgBoxStyle.OkOnly, "Error!")
        End If
    End Sub

    ''' <summary>
    ''' Uses form argument "5.1" and passes nextContactDate to the form before showing it.
    ''' </summary>
    Public Function CreateContact(CustId As String, nextContactDate As String) As Boolean
        Try
            CustomerId = CustId
            frmCustomer = New frmCustomerMain("5.1")
            frmCustomer.CustomerId = CustomerId
            frmCustomer.NextContactDate = nextContactDate
            frmCustomer.Text = "Customer [" & Me.CustomerName & "]"
            frmCustomer.ShowDialog()
            If frmCustomer.DialogResult = Windows.Forms.DialogResult.OK Then
                frmCustomer.Dispose()
                frmCustomer = Nothing
                Return True
            Else
                frmCustomer.Dispose()
                frmCustomer = Nothing
                Return False
            End If
        Catch myException As Exception

            WriteDiagnostics("JalriTo.Customer.CreateContact - Error: " & myException.Message)
            Return False

        End Try

    End Function

    ''' <summary>
    ''' Same as the overload above, and also passes enquiryId to the form.
    ''' </summary>
    Public Function CreateContact(custId As String, nextContactDate As String, enquiryId As String) As Boolean
        Try
            CustomerId = custId
            frmCustomer = New frmCustomerMain("5.1")
            frmCustomer.CustomerId = CustomerId
            frmCustomer.NextContactDate = nextContactDate
            frmCustomer.Text = "Customer [" & Me.CustomerName & "]"
            frmCustomer.EnquiryId = enquiryId
            frmCustomer.ShowDialog()
            If frmCustomer.DialogResult = Windows.Forms.DialogResult.OK Then
                frmCustomer.Dispose()
                frmCustomer = Nothing
                Return True
            Else
                frmCustomer.Dispose()
                frmCustomer = Nothing
                Return False
            End If
        Catch myException As Exception

            WriteDiagnostics("JalriTo.Customer.CreateContact - Error: " & myException.Message)
            Return False

        End Try

    End Function


    ''' <summary>
    ''' When value 3 of field 1 in the Customer record is empty, returns the business name.
    ''' Otherwise joins values 1, 2 and 3 with spaces. The result is converted to proper case, so
    ''' "ab", "cd", "ef" becomes "Ab Cd Ef".
    ''' </summary>
    Public ReadOnly Property CustomerName As String
        Get
            Try
                ReadCustomer()
                If dms.get_data("Customer", 1, 3, 0) = "" Then
                    ReadBusiness()
                    CustomerName = dms.get_data("Business", 1, 0, 0)
                Else
                    ReadCustomer()
                    CustomerName = dms.get_data("Customer", 1, 1, 0) & " " & dms.get_data("Customer", 1, 2, 0) & " " & dms.get_data("Customer", 1, 3, 0)
                End If

                CustomerName = StrConv(CustomerName, VbStrConv.ProperCase)
            Catch myException As Exception

                WriteDiagnostics("JalriTo.Customer.CustomerName - Error: " & myException.Message)
                Return Nothing

            End Try

        End Get
    End Property

    ''' <summary>
    ''' Unlike its neighbours this getter has no Try, so errors reach the caller. It checks the
    ''' whole of field 1 rather than value 3, and joins subvalues 1 and 2 of field 4 value 1. When
    ''' both are empty the result is a single space.
    ''' </summary>
    Public ReadOnly Property CustomerTelephoneNo As String
        Get
            ReadCustomer()
            If dms.get_data("Customer", 1, 0, 0) = "" Then
                ReadBusiness()
                CustomerTelephoneNo = dms.get_data("Business", 4, 1, 1) & " " & dms.get_data("Business", 4, 1, 2)
            Else
                ReadCustomer()
                CustomerTelephoneNo = dms.get_data("Customer", 4, 1, 1) & " " & dms.get_data("Customer", 4, 1, 2)
            End If
        End Get
    End Property
    ''' <summary>
    ''' Mirror of CustomerTelephoneNo: prefers the Business record and falls back to the Customer
    ''' record when the business name is empty.
    ''' </summary>
    Public ReadOnly Property BusinessTelephoneNo As String
        Get
            Try
                ReadBusiness()
                If dms.get_data("Business", 1, 0, 0) = "" Then
                    ReadCustomer()
                    BusinessTelephoneNo = dms.get_data("Customer", 4, 1, 1) & " " & dms.get_data("Customer", 4, 1, 2)
                Else
                    ReadBusiness()
                    BusinessTelephoneNo = dms.get_data("Business", 4, 1, 1) & " " & dms.get_data("Business", 4, 1, 2)
                End If

            Catch myException As Exception

                WriteDiagnostics("JalriTo.Customer.BusinessTelephoneNo - Error: " & myException.Message)
                Return Nothing

            End Try

        End Get
    End Property

    ''' <summary>
    ''' Reads field 4, value 5, subvalue 1 from the Customer record, or from the Business record
    ''' when the customer's field 1 is empty.
    ''' </summary>
    Public ReadOnly Property CustomerMobileNo As String
        Get
            Try
                ReadCustomer()
                If dms.get_data("Customer", 1, 0, 0) = "" Then
                    ReadBusiness()
                    CustomerMobileNo = dms.get_data("Business", 4, 5, 1)
                    Exit Property
                End If
                ReadCustomer()
                CustomerMobileNo = dms.get_data("Customer", 4, 5, 1)

            Catch myException As Exception

                WriteDiagnostics("JalriTo.Customer.CustomerMobileNo - Error: " & myException.Message)
                Return Nothing

            End Try

        End Get
    End Property
    ''' <summary>
    ''' Business-first counterpart of CustomerMobileNo, using the same field position.
    ''' </summary>
    Public ReadOnly Property BusinessMobileNo As String
        Get
            Try
                ReadBusiness()
                If dms.get_data("Business", 1, 0, 0) = "" Then
                    ReadCustomer()
                    BusinessMobileNo = dms.get_data("Customer", 4, 5, 1)
                    Exit Property
                End If
                ReadBusiness()
                BusinessMobileNo = dms.get_data("Business", 4, 5, 1)
            Catch myException As Exception

                WriteDiagnostics("JalriTo.Customer.BusinessMobileNo - Error: " & myException.Message)
                Return Nothing

            End Try

        End Get
    End Property

    ''' <summary>
    ''' Primary email is field 4, value 3, subvalue 1; the secondary email getters use subvalue 2 of
    ''' the same value.
    ''' </summary>
    Public ReadOnly Property CustomerEmail As String
        Get
            Try
                ReadCustomer()
                If dms.get_data("Customer", 1, 0, 0) = "" Then
                    ReadBusiness()
                    CustomerEmail = dms.get_data("Business", 4, 3, 1)
                    Exit Property
                End If
                ReadCustomer()
                CustomerEmail = dms.get_data("Customer", 4, 3, 1)

            Catch myException As Exception

                WriteDiagnostics("JalriTo.Customer.CustomerEmail - Error: " & myException.Message)
                Return Nothing

            End Try

        End Get
    End Property
    Public ReadOnly Property BusinessEmail As String
        Get
            Try
                ReadBusiness()
                If dms.get_data("Business", 1, 0, 0) = "" Then
                    ReadCustomer()
                    BusinessEmail = dms.get_data("Customer", 4, 3, 1)
                    Exit Property
                End If
                ReadBusiness()
                BusinessEmail = dms.get_data("Business", 4, 3, 1)
            Catch myException As Exception

                WriteDiagnostics("JalriTo.Customer.BusinessEmail - Error: " & myException.Message)
                Return Nothing

            End Try

        End Get
    End Property
    Public ReadOnly Property CustomerSecondaryEmail As String
        Get
            Try
                ReadCustomer()
                If dms.get_data("Customer", 1, 0, 0) = "" Then
                    ReadBusiness()
                    CustomerSecondaryEmail = dms.get_data("Business", 4, 3, 2)
                    Exit Property
                End If
                ReadCustomer()
                CustomerSecondaryEmail = dms.get_data("Customer", 4, 3, 2)
            Catch myException As Exception

                WriteDiagnostics("JalriTo.Customer.CustomerSecondaryEmail - Error: " & myException.Message)
                Return Nothing

            End Try

        End Get
    End Property
    Public ReadOnly Property BusinessSecondaryEmail As String
        Get
            Try
                ReadBusiness()
                If dms.get_data("Business", 1, 0, 0) = "" Then
                    ReadCustomer()
                    BusinessSecondaryEmail = dms.get_data("Customer", 4, 3, 2)
                    Exit Property
                End If
                ReadBusiness()
                BusinessSecondaryEmail = dms.get_data("Business", 4, 3, 2)

            Catch myException As Exception

                WriteDiagnostics("JalriTo.Customer.BusinessSecondaryEmail - Error: " & myException.Message)
                Return Nothing

            End Try

        End Get
    End Property


    ''' <summary>
    ''' Returns the proper-cased business name, which is empty when the customer has no business
    ''' record data.
    ''' </summary>
    Public ReadOnly Property BusinessName As String
        Get
            Try
                ReadBusiness()
                BusinessName = dms.get_data("Business", 1, 0, 0)
                BusinessName = StrConv(BusinessName, VbStrConv.ProperCase)
            Catch myException As Exception

                WriteDiagnostics("JalriTo.Customer.BusinessName - Error: " & myException.Message)
                Return Nothing

            End Try
        End Get
    End Property

    ''' <summary>
    ''' Reads CUSTOMERS.BUSINESS keyed on MainCustomerId with a lock, on every property get that
    ''' calls it. Failures are only passed to WriteDiagnostics.
    ''' </summary>
    Private Sub ReadBusiness()
        Try
            dms.createrecord("Business", "CUSTOMERS.BUSINESS", MainCustomerId, clsDmsData.ReadAction.Lock)
        Catch myException As Exception

            WriteDiagnostics("JalriTo.Customer.ReadBusiness - Error: " & myException.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Reads the CUSTOMERS record for MainCustomerId with a lock; like ReadBusiness, it runs again
    ''' on every property get.
    ''' </summary>
    Private Sub ReadCustomer()
        Try
            dms.createrecord("Customer", "CUSTOMERS", MainCustomerId, clsDmsData.ReadAction.Lock)
        Catch myException As Exception

            WriteDiagnostics("JalriTo.Customer.ReadCustomer - Error: " & myException.Message)

        End Try
    End Sub

    ''' <summary>
    ''' Stored in modCustomer.CustomerId rather than in this instance. Ids starting with "VL" are
    ''' used whole, so "VL12.3" stays "VL12.3", while others keep the text before the first dot, so
    ''' "12.3" becomes "12". Both cached records are then reset so that no data from the previous
    ''' customer is returned.
    ''' </summary>
    Public Property CustomerId As String
        Get
            CustomerId = modCustomer.CustomerId
        End Get
        Set(value As String)
            Try
                modCustomer.CustomerId = value
                If modCustomer.CustomerId.StartsWith("VL") Then
                    MainCustomerId = modCustomer.CustomerId
                Else
                    Try
                        MainCustomerId = modCustomer.CustomerId.Split(".")(0)
                    Catch
                        MainCustomerId = modCustomer.CustomerId
                    End Try
                End If
                dms.resetrecord("Customer")
                dms.resetrecord("Business")
            Catch myException As Exception

                WriteDiagnostics("JalriTo.Customer.Customer - Error: " & myException.Message)

            End Try
        End Set
    End Property

    Public ReadOnly Property CustomerMainId As String
        Get
            CustomerMainId = MainCustomerId
        End Get
    End Property


    ''' <summary>
    ''' Re-raises the form's contactCreated event with the id current at that moment.
    ''' </summary>
    Private Sub frmCustomer_contactCreated() Handles frmCustomer.contactCreated
        RaiseEvent contactCreated(CustomerId)
    End Sub

    ''' <summary>
    ''' Returns only the Customer record's primary email (field 4, value 3, subvalue 1), or "" when
    ''' it is empty.
    ''' </summary>
    Public ReadOnly Property EmailAddressList As String
        Get
            Try
                EmailAddressList = ""
                ReadCustomer()
                ReadBusiness()
                If dms.get_data("Customer", 4, 3, 1) <> "" Then
                    EmailAddressList = dms.get_data("Customer", 4, 3, 1)
                End If
            Catch myException As Exception

                WriteDiagnostics("JalriTo.Customer.EmailAddressList - Error: " & myException.Message)
                Return Nothing

            End Try

        End Get
    End Property

    Public ReadOnly Property emailAddress As String
        Get
            Try
                emailAddress = ""
                ReadCustomer()
                ReadBusiness()
                If dms.get_data("Customer", 4, 3, 1) <> "" Then
                    emailAddress = dms.get_data("Customer", 4, 3, 1)
                End If
            Catch myException As Exception

                WriteDiagnostics("JalriTo.Customer.emailAddress - Error: " & myException.Message)
                Return Nothing

            End Try

        End Get
    End Property

    ''' <summary>
    ''' Uses a separate clsDmsData, so the Customer and Business records in dms are left untouched.
    ''' Both lists are read without a lock. Only when locate gives 0 for both records is the staff
    ''' number added to field 30 of the sales profile and the customer added to the user's hotlist,
    ''' with position -1. Both records are written in every case.
    ''' </summary>
    Public Sub AddToHotList()
        Try
            Dim dmsX As New clsDmsData

            Dim usr As New DmsObjects.User

            dmsX.createrecord("SalesProfile", "CUSTOMERS.PROFILE.SALES", MainCustomerId, clsDmsData.ReadAction.None)
            dmsX.createrecord("HotList", "PARAMETERS", "HOTLIST." & usr.StaffNo, clsDmsData.ReadAction.None)
            Dim cntr1 As Integer = dmsX.locate("SalesProfile", usr.StaffNo, 30, 0)
            Dim cntr2 As Integer = dmsX.locate("HotList", MainCustomerId, 0, 0)

            ' And evaluates both sides; a customer already in either list skips both additions and
            ' the activity entry.
            If cntr1 = 0 And cntr2 = 0 Then
                dmsX.set_data("SalesProfile", 30, -1, 0, usr.StaffNo)
                dmsX.set_data("HotList", -1, 0, 0, MainCustomerId)
                usr.AddActivity(DmsObjects.User.ActivityType.Add_Hotlist, "", "", MainCustomerId)
            End If

            dmsX.WriteRecord("SalesProfile")
            dmsX.WriteRecord("HotList")

        Catch myException As Exception

            WriteDiagnostics("JalriTo.Customer.AddToHotList - Error: " & myException.Message)

        End Try

    End Sub

    Public Sub ViewNewCustomerList()
        Try

            Dim frmNewCustList As New frmViewNewCustomerList

            frmNewCustList.ShowDialog()
            frmNewCustList.Dispose()
            frmNewCustList = Nothing

        Catch myException As Exception
            WriteDiagnostics("JalriTo.Customer.ViewNewCustomerList - Error: " & myException.Message)
        End Try
    End Sub

    Public Sub ViewSetup()
        Try

            Dim frmNewSetup As New frmSetup

            frmNewSetup.ShowDialog()
            frmNewSetup.Dispose()
            frmNewSetup = Nothing

        Catch myException As Exception
            WriteDiagnostics("JalriTo.Customer.ViewSetup - Error: " & myException.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Creating a Customer clears the id in modCustomer.CustomerId and MainCustomerId, so any
    ''' selection made through another instance is lost.
    ''' </summary>
    Public Sub New()

        Try
            threads = New ArrayList
            CtiThreads = New ArrayList
            modCustomer.CustomerId = ""
            MainCustomerId = ""
            dms = New clsDmsData
        Catch ex As Exception
            WriteDiagnostics("JalriTo.Customer.New - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Forwards to Dispose(), which is the path IDisposable.Dispose also takes.
    ''' </summary>
    Public Sub Dispose1()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Disposal through the IDisposable interface calls Dispose1, which calls the public Dispose()
    ''' to release dms and NavigatorDiagnostics.
    ''' </summary>
    Private Sub IDisposable_Dispose() Implements IDisposable.Dispose
        Me.Dispose1()
    End Sub

    ''' <summary>
    ''' Sends customerId with "1" to WIN.CHECK.ENQUIRY.OPEN and awaits the reply. A "1" in field 1
    ''' marks open enquiries, and the remaining fields supply the DataView. Any other reply returns
    ''' a result with its default values. Exceptions are not caught here and reach the awaiting
    ''' caller.
    ''' </summary>
    Public Async Function HasOpenEnquiriesAsync(customerId As String) As Task(Of CustomerOpenEnquiriesResult)
        Dim result As New CustomerOpenEnquiriesResult

        dms.CreateRecordOnly("openEnquiries")
        dms.set_data("openEnquiries", 1, , , customerId)
        dms.set_data("openEnquiries", 2, , , "1")
        With dms
            .set_record("openEnquiries",
                Await dms.CallProgAsync("WIN.CHECK.ENQUIRY.OPEN", dms.get_record("openEnquiries")))
        End With

        If dms.get_data("openEnquiries", 1, , ) = "1" Then
            result.HasOpenEnquiries = True
            ' Field 1 is removed before building the DataSet, so only the enquiry data becomes
            ' table rows.
            dms.Delete("openEnquiries", 1)

            Dim ds = dms.BuildDataSet("openEnquiries")

            Dim dv As DataView = ds.Tables(0).DefaultView
            ' Tables(0) requires BuildDataSet to return at least one table.
            result.DataView = ds.Tables(0).DefaultView
        End If
        Return result
    End Function
End Class
