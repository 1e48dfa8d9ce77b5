' Coordinates the enquiry workflow: it searches for a customer, checks for open enquiries, and
' opens an enquiry form in create, retrieve, read-only, capture or manager mode. Every form it
' opens comes from ReturnEnquiry, which picks one of two form classes by a user licence, and is
' kept in _frmEnquiry. Each opened form has its EnquirySaved event routed to a private handler
' that re-raises EnquiryClosed, so callers only listen on this class. Errors are caught per method
' and passed to WriteDiagnostics, which logs them and shows a message box. The nested EnquiryLog
' class fills and shows a modal log form, and the async variants await the open-enquiry lookup and
' the form setup.
Imports System.Threading.Tasks
Imports DmsObjects
Imports DorleVo
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGauges.Core.Model
Imports TalvoTia
Imports DmsManufacturerInterfaces
Imports PrideRel


Public Class Enquiry
    Implements IDisposable

    ''' <summary>
    ''' Each entry point overwrites this field, so only the most recently opened enquiry form is
    ''' reachable from it.
    ''' </summary>
    Private _frmEnquiry As iEnquiry ' current instance of form

    ''' <Summary>
    ''' Fires when the enquiry form has saved the 
    ''' record.
    ''' </Summary>

    Public Event EnquiryClosed()

    ''' <summary>
    ''' Logs the message and also shows it to the user as a warning box titled Enquiry, so every
    ''' caught error both reaches the log and interrupts the user.
    ''' </summary>
    Private Sub WriteDiagnostics(ByVal ex As String)
        clsDmsData.LogError(ex)
        clsDmsData.DmsMsgbox(ex, MsgBoxStyle.Exclamation, "Enquiry")
    End Sub

    Sub New()
        ' Makes DevExpress controls follow the application-wide default skin, and it is set in the
        ' constructor so it is in place before any form from this class is created.
        DevExpress.LookAndFeel.UserLookAndFeel.Default.UseDefaultLookAndFeel = True
    End Sub

    ''' <summary>
    ''' The phone number, when given, is passed to the customer search, and the empty default leaves
    ''' the search to the user. If the customer already has open enquiries, the open-enquiry list is
    ''' shown instead of a new form.
    ''' </summary>
    Public Sub CreateEnquiry(Optional ByVal phoneNumber As String = "")

        Try
            Dim customer As New Customer

            ' Marks the search as started from an enquiry, and the async variants set the same
            ' flag.
            customer.isFromEnquiry = True
            Dim registration As String
            Dim customerMainId As String
            registration = customer.SearchCustomer(phoneNumber)
            ' An empty registration means the search found nothing or was abandoned, and the
            ' method ends without opening any form.
            If registration <> "" Then
                ' A search result without a main id cannot be attached to an enquiry, so nothing
                ' is opened.
                If customer.CustomerMainId = "" Then Exit Sub
                customerMainId = customer.CustomerMainId
                Dim openEnquiries As New JalriTo.frmOpenEnquiries(customer.CustomerName, customerMainId, customer.PxRegNo)
                ' When CheckOpenEnquiries reports existing enquiries, the list form is shown
                ' non-modally and no new enquiry is created. Otherwise the list form is disposed
                ' at once, because it was only needed for the check.
                If openEnquiries.CheckOpenEnquiries() Then
                    openEnquiries.Show()
                Else
                    openEnquiries.Dispose()
                    _frmEnquiry = ReturnEnquiry(False)
                    ' Subscribing here forwards this form's save to listeners of EnquiryClosed on
                    ' this class.
                    AddHandler _frmEnquiry.EnquirySaved, AddressOf EnquirySaved
                    _frmEnquiry.CreateEnquiry()
                    _frmEnquiry.Customer = customerMainId
                    ' When the customer has a PxRegNo, PopulatePxDetails fills those details on
                    ' the form before it is shown.
                    If Not customer.PxRegNo = "" Then
                        _frmEnquiry.PopulatePxDetails(customer.PxRegNo)
                    End If
                    _frmEnquiry.Show()
                    openEnquiries = Nothing
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.Enquiry.CreateEnquiry - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' This manager variant takes no phone number and does not check for open enquiries. The form
    ''' is modal, so the method only returns after the user closes it and it has been disposed.
    ''' </summary>
    Public Sub CreateEnquiryAsManager()
        Try

            Dim customer As New Customer
            Dim registration As String
            Dim customerMainId As String
            registration = customer.SearchCustomer()
            If registration <> "" Then
                customerMainId = customer.CustomerMainId
                ' For an existing customer the customer dialog is displayed before the enquiry
                ' form, and new customers skip it.
                If customer.isNewCustomer = False Then
                    customer.DisplayCustomerDialog()
                End If
                _frmEnquiry = ReturnEnquiry(True)
                AddHandler _frmEnquiry.EnquirySaved, AddressOf EnquirySaved
                _frmEnquiry.CreateEnquiry()
                _frmEnquiry.Manager = True

                _frmEnquiry.Customer = customerMainId
                _frmEnquiry.ShowDialog()
                ' ShowDialog has returned by this point, so the form is disposed and the field is
                ' cleared. Any error from disposal is swallowed here and never reaches
                ' WriteDiagnostics.
                Try
                    _frmEnquiry.Dispose()
                    _frmEnquiry = Nothing
                Catch
                End Try
            End If

        Catch ex As Exception
            WriteDiagnostics("JalriTo.Enquiry.CreateEnquiryAsManager - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Opens an existing enquiry by number as a non-modal form without manager rights.
    ''' </summary>
    Public Sub RetrieveEnquiry(ByVal EnquiryNo As String)
        Try
            _frmEnquiry = ReturnEnquiry(False)
            _frmEnquiry.EnquiryNo = EnquiryNo
            _frmEnquiry.Manager = False
            AddHandler _frmEnquiry.EnquirySaved, AddressOf EnquirySaved
            _frmEnquiry.Show()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.Enquiry.RetrieveEnquiry - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Re-raises every subscribed form's save as this class's EnquiryClosed event.
    ''' </summary>
    Private Sub EnquirySaved()
        RaiseEvent EnquiryClosed()
    End Sub

    ''' <summary>
    ''' Works like RetrieveEnquiry, except that EnqReadOnly is set on the form before it is shown.
    ''' </summary>
    Public Sub RetrieveReadOnlyEnquiry(ByVal EnquiryNo As String)
        Try
            _frmEnquiry = ReturnEnquiry(False)
            _frmEnquiry.EnquiryNo = EnquiryNo
            _frmEnquiry.Manager = False
            _frmEnquiry.EnqReadOnly = True
            AddHandler _frmEnquiry.EnquirySaved, AddressOf EnquirySaved
            _frmEnquiry.Show()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.Enquiry.RetrieveEnquiry - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Calls the server program WIN.ENQUIRY.CAPTURE to capture the enquiry for the current staff
    ''' member, and opens the form only if that call does not report failure.
    ''' </summary>
    Public Sub RetrieveandCaptureEnquiry(ByVal EnquiryNo As String)
        Try
            Dim dmsContext As New clsDmsData
            Dim user As New User
            Dim result As String

            ' Two records are used: tmp carries the arguments (field 1 is the enquiry number,
            ' field 2 the staff number), and Result receives the program's reply.
            dmsContext.CreateRecordOnly("Result")
            dmsContext.CreateRecordOnly("tmp")

            dmsContext.data("tmp", 1, 0, 0) = EnquiryNo
            dmsContext.data("tmp", 2, 0, 0) = user.StaffNo

            dmsContext.Record("Result") = dmsContext.CallProg("WIN.ENQUIRY.CAPTURE", dmsContext.Record("tmp"))
            result = dmsContext.Data("Result", 1, 0, 0)
            ' A first field of "0" signals failure: field 2 then holds the message shown to the
            ' user, and no form is opened. Any other value, for example "1", lets the flow
            ' continue.
            If result = "0" Then
                clsDmsData.DmsMsgbox("Error: " & dmsContext.Data("Result", 2, 0, 0), MsgBoxStyle.Exclamation, "Capture Enquiry")
                Exit Sub

            End If

            _frmEnquiry = ReturnEnquiry(False)
            _frmEnquiry.EnquiryNo = EnquiryNo
            _frmEnquiry.Manager = False
            AddHandler _frmEnquiry.EnquirySaved, AddressOf EnquirySaved
            _frmEnquiry.Show()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.Enquiry.RetrieveandCaptureEnquiry - Error: " & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Opens an existing enquiry in manager mode, non-modally, with both the constructor flag and
    ''' the Manager property set to true.
    ''' </summary>
    Public Sub RetrieveEnquiryAsManager(ByVal EnquiryNo As String)
        Try
            _frmEnquiry = ReturnEnquiry(True)
            _frmEnquiry.EnquiryNo = EnquiryNo
            _frmEnquiry.Manager = True
            AddHandler _frmEnquiry.EnquirySaved, AddressOf EnquirySaved
            _frmEnquiry.Show()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.Enquiry.RetrieveEnquiryAsManager - Error: " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Shows the modal log filtered to one salesman, without manager rights.
    ''' </summary>
    Public Sub ShowEnquiryLog(ByVal salesman As String)
        Try
            Dim ql As New EnquiryLog
            ql.Salesman = salesman
            ql.Manager = False
            ql.Show()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.Enquiry.ShowEnquiryLog - Error: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Opens the enquiry analysis report through DmsShowDialog.
    ''' </summary>
    Public Sub ShowManagersEnquiryLog(ByVal salesman As String)
        Try
            Dim enqrep As New frmEnquiryAnalysisReport
            enqrep.DmsShowDialog()
        Catch ex As Exception
            WriteDiagnostics("JalriTo.Enquiry.ShowManagersEnquiryLog - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the branch-wide log, with an empty salesman and GeneralManager set; Manager keeps its
    ''' default of False.
    ''' </summary>
    Public Sub ShowBranchEnquiryLog()

        Try
            Dim ql As New EnquiryLog
            ql.Salesman = ""
            ql.GeneralManager = True
            ql.Show()

        Catch ex As Exception
            WriteDiagnostics("JalriTo.Enquiry.showBranchEnquiryLog - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Holds the filter settings for the log form, and each Show copies them onto a fresh
    ''' frmEnquiryLog.
    ''' </summary>
    Private Class EnquiryLog
        Private _Salesman As String
        Private _Manager As Boolean
        Private _GeneralManager As Boolean

        Public Property Salesman As String
            Get
                Return _Salesman
            End Get
            Set(value As String)
                _Salesman = value
            End Set
        End Property
        Public Property Manager As Boolean
            Get
                Return _Manager
            End Get
            Set(value As Boolean)
                _Manager = value
            End Set
        End Property

        Public Property GeneralManager As Boolean
            Get
                Return _GeneralManager
            End Get
            Set(value As Boolean)
                _GeneralManager = value
            End Set
        End Property

        Private Sub WriteDiagnostics(ByVal ex As String)
        End Sub

        ''' <summary>
        ''' GeneralManager starts as false explicitly; Salesman stays Nothing and Manager stays
        ''' False until a caller sets them.
        ''' </summary>
        Public Sub New()
            GeneralManager = False
        End Sub


        Public Sub Show()

            Try
                Dim frmEnquiryLog As New frmEnquiryLog
                frmEnquiryLog.Salesman = Salesman
                frmEnquiryLog.Manager = Manager
                frmEnquiryLog.GeneralManager = GeneralManager
                ' Not shown and hidden first (once done because the Datagrid's Property manager did not
                ' dispose properly): Mono's ShowDialog disables every open form, so a form shown before
                ' would disable itself and could not be used or closed.
                ' Populate runs while the form is hidden, so data is loaded before the modal
                ' dialog appears.
                frmEnquiryLog.Populate()
                ' ShowDialog blocks until the log form closes. A modally shown form is not
                ' disposed on close, so it is disposed explicitly on the next line.
                frmEnquiryLog.ShowDialog()
                frmEnquiryLog.Dispose()
            Catch ex As Exception
                WriteDiagnostics("JalriTo.Enquiry.Show - Error: " & ex.Message)
            End Try

        End Sub

    End Class

#Region " Async Methods "

    ''' <summary>
    ''' Unlike CreateEnquiry, this version awaits the open-enquiry lookup and passes its DataView to
    ''' the list form, which it then shows modally.
    ''' </summary>
    Public Async Function CreateEnquiryAsync(Optional phoneNumber As String = "") As Task
        Try
            Dim customer As New Customer
            customer.isFromEnquiry = True
            Dim customerMainId As String
            Dim hasOpenEnquiries As Boolean
            Dim openEnquiriesResult As CustomerOpenEnquiriesResult

            ' Step 1: Search for customer (show dialog if not found)
            If customer.SearchCustomer(phoneNumber).IsNullOrEmpty Then
                Exit Function
            End If

            ' Step 2: Check for open enquiries
            customerMainId = customer.CustomerMainId
            ' A customer without a main id ends the flow before any server lookup.
            If customerMainId.IsNullOrEmpty Then
                Exit Function
            Else
                openEnquiriesResult = Await customer.HasOpenEnquiriesAsync(customerMainId)
            End If

            ' Step 3: Check result and create new enquiry
            hasOpenEnquiries = openEnquiriesResult.HasOpenEnquiries
            If hasOpenEnquiries Then
                ' The Using block disposes the list form once its modal dialog closes.
                Using openEnquiries = New JalriTo.frmOpenEnquiries(customer.CustomerName, customerMainId, customer.PxRegNo, openEnquiriesResult.DataView)
                    openEnquiries.ShowDialog()
                End Using
            Else
                ' Step 4: Create new enquiry
                _frmEnquiry = ReturnEnquiry(False)

                ' Step 4.1: Create new enquiry
                AddHandler _frmEnquiry.EnquirySaved, AddressOf EnquirySaved
                ' The customer id and PxRegNo go to CreateEnquiryAsync in place of the separate
                ' Customer and PopulatePxDetails steps of the synchronous flow. The form is shown
                ' only after that awaited setup finishes.
                Await _frmEnquiry.CreateEnquiryAsync(customerMainId, customer.PxRegNo)
                _frmEnquiry.Show()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.Enquiry.CreateEnquiryAsync - Error: " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Unlike CreateEnquiryAsManager, this version checks for open enquiries and shows the form
    ''' non-modally. Manager mode is set through the Manager property on a form built with a false
    ''' flag.
    ''' </summary>
    Public Async Function CreateEnquiryAsManagerAsync() As Task
        Try
            Dim customer As New Customer
            customer.isFromEnquiry = True
            Dim customerMainId As String
            Dim hasOpenEnquiries As Boolean
            Dim openEnquiriesResult As CustomerOpenEnquiriesResult


            ' Step 1: Search for customer (show dialog if not found)
            If customer.SearchCustomer().IsNullOrEmpty Then
                Exit Function
            End If

            ' Step 2: Check for open enquiries
            customerMainId = customer.CustomerMainId
            If customerMainId.IsNullOrEmpty Then
                Exit Function
            Else
                openEnquiriesResult = Await customer.HasOpenEnquiriesAsync(customerMainId)
            End If

            ' Step 3: Check result and create new enquiry
            hasOpenEnquiries = openEnquiriesResult.HasOpenEnquiries
            If hasOpenEnquiries Then
                Using openEnquiries = New JalriTo.frmOpenEnquiries(customer.CustomerName, customerMainId, customer.PxRegNo, openEnquiriesResult.DataView)
                    openEnquiries.ShowDialog()
                End Using
            Else
                ' The existing-customer dialog is shown only on the branch that creates a new
                ' enquiry.
                If customer.isNewCustomer = False Then
                    customer.DisplayCustomerDialog()
                End If
                ' Step 4: Create new enquiry
                _frmEnquiry = ReturnEnquiry(False)

                ' Step 4.1: Create new enquiry as manager
                _frmEnquiry.Manager = True
                AddHandler _frmEnquiry.EnquirySaved, AddressOf EnquirySaved
                Await _frmEnquiry.CreateEnquiryAsync(customerMainId, customer.PxRegNo)
                _frmEnquiry.Show()
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.Enquiry.CreateEnquiryAsManagerAsync - Error: " & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Creates an enquiry for a known customer id, with no search, no open-enquiry check and an
    ''' empty PxRegNo. There is no Try block, so exceptions reach the caller.
    ''' </summary>
    Public Async Function CreateEnquiryFromAction(customerId As String) As Task
        _frmEnquiry = ReturnEnquiry(False)
        AddHandler _frmEnquiry.EnquirySaved, AddressOf EnquirySaved
        Await _frmEnquiry.CreateEnquiryAsync(customerId, String.Empty)
        _frmEnquiry.Show()
    End Function
#End Region

    ''' <summary>
    ''' Chooses the form by licence: holders of NewEnquiry get frmEnquiryNew and everyone else gets
    ''' frmEnquiry. Both receive the manager flag and are returned as iEnquiry.
    ''' </summary>
    Public Function ReturnEnquiry(ByVal manager As Boolean) As iEnquiry
        Dim user As New User
        If user.HasLicence("NewEnquiry") Then
            Return New frmEnquiryNew(manager)
        Else
            Return New frmEnquiry(manager)
        End If

    End Function

#Region " IDisposable Support "

    ' To detect redundant calls
    Private _disposedValue As Boolean

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me._disposedValue Then
        End If
        Me._disposedValue = True
    End Sub

    ' Do not change or add Overridable to these methods.
    ' Put cleanup code in Dispose(ByVal disposing As Boolean).
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Forwards to the overridable Dispose with disposing set to True, so derived classes can
        ' extend cleanup there.
        Dispose(True)
    End Sub
#End Region

End Class
