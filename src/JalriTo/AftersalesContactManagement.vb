' Builds a request from the branch, contact method and staff name, sends it to the backend program
' WIN.GET.MIMETO.ITEMS, and keeps the reply in the "acmdata" record. Attribute 4 of that reply
' holds the item count, and each attribute from 5 onward holds one item, which LoadItems wraps in
' a MimetoDataItem on a worker thread. The _loaded flag gates both DataItem accessors, while
' ContactFieldValue reads the list directly. The shared clsDmsData object and item list are
' released by Dispose, which waits for the loader, or by EnsureDisposed, which aborts it. Errors
' are caught and passed as text to WriteDiagnostics.
Imports DorleVo
Imports System.Threading
''' <summary>
''' Fetches the mimeto items for one contact method and branch when constructed, then StartLoading loads
''' them on a background thread. DataItem returns Nothing until loading finishes and ItemsLoaded is raised.
''' </summary>
Public Class AftersalesContactManagement
    Implements IDisposable
    ''' <summary>
    ''' Holds the "acmargs" request and "acmdata" reply records. Initialise creates it, the
    ''' constructor and LoadItems read it, and disposal releases it.
    ''' </summary>
    Private _dmsCls As clsDmsData
    ''' <summary>
    ''' MimetoDataItem objects in reply order. The zero-based positions here are the indexes used by
    ''' ContactFieldValue and DataItem(Index).
    ''' </summary>
    Private _mimetoItems As ArrayList
    Private _contactMethod As ContactMethodType
    Private _branchNumber As String = String.Empty
    Private _staffName As String = String.Empty
    ''' <summary>
    ''' Parsed from attribute 4 of the reply. If parsing fails it stays 0, so LoadItems loops from 5
    ''' to 4 and loads nothing.
    ''' </summary>
    Private _mimetoRecordCount As Integer = 0

    ''' <summary>
    ''' Total attribute count of the "acmdata" reply, taken from Dcount in the constructor.
    ''' </summary>
    Private _maxRec As Integer = 0
    Private _thread As Thread
    ''' <summary>
    ''' Set only at the end of LoadItems, after every item has been attempted.
    ''' </summary>
    Private _loaded As Boolean = False
    Private Sub WriteDiagnostics(ex As String)
    End Sub

    ''' <summary>
    ''' Raised from the loader thread, so handlers run on that thread and not on the thread that
    ''' called StartLoading.
    ''' </summary>
    Public Event ItemsLoaded()

    Public Enum ContactType
        email
        sms
        telephone
        letter
        agency
    End Enum
    ''' <summary>
    ''' ContactMethodCode maps each value to the one-letter code sent to the backend, and
    ''' ContactMethodDescription maps it to a display label.
    ''' </summary>
    Public Enum ContactMethodType
        Email
        Sms
        Letter
        TelephoneCall
        Agency
    End Enum
    Private _disposed As Boolean = False
    Public Sub Dispose()
        Try
            Dispose(True)
            GC.SuppressFinalize(Me)
        Catch Ex As Exception
            WriteDiagnostics("JalriTo.mimeto.Dispose - Error: " + Ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The _disposed guard makes repeat calls do nothing. The loader is joined only when the caller
    ''' is not the loader itself, because a thread joining itself would block forever.
    ''' </summary>
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        Try
            If Me._disposed Then
                Exit Sub
            End If

            If disposing Then
                If Not IsNothing(_thread) Then
                    If _thread.IsAlive() AndAlso Thread.CurrentThread IsNot _thread Then
                        _thread.Join()
                        _thread = Nothing
                    End If
                End If
                If Not IsNothing(_dmsCls) Then
                    _dmsCls.Dispose()
                    _dmsCls = Nothing
                End If
                ' The list is cleared before being dropped, so any other reference to it sees it
                ' empty.
                If Not IsNothing(_mimetoItems) Then
                    If _mimetoItems.Count > 0 Then
                        _mimetoItems.Clear()
                    End If
                    _mimetoItems = Nothing
                End If
            End If

            ' set our member variable
            Me._disposed = True
        Catch Ex As Exception
            WriteDiagnostics("JalriTo.mimeto.Dispose - Error: " + Ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Unlike Dispose, this does not read or set _disposed, and it aborts a running loader instead
    ''' of waiting for it. Each field is checked for Nothing, so calling it again does no harm.
    ''' </summary>
    Public Sub EnsureDisposed()
        Try
            If Not IsNothing(_dmsCls) Then
                _dmsCls.Dispose()
                _dmsCls = Nothing
            End If
            If Not IsNothing(_mimetoItems) Then
                If _mimetoItems.Count > 0 Then
                    _mimetoItems.Clear()
                End If
                _mimetoItems = Nothing
            End If
            If Not IsNothing(_thread) Then
                If _thread.IsAlive() Then
                    _thread.Abort()
                    _thread = Nothing
                End If
            End If
        Catch Ex As Exception
            WriteDiagnostics("JalriTo.mimeto.EnsureDisposed - Error: " + Ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Each call creates a new data object and an empty list, replacing anything loaded before. The
    ''' constructor calls it after storing the three fields it reads.
    ''' </summary>
    Public Sub Initialise()
        ' request the mimeto items for the selected contact method
        Try
            _dmsCls = New clsDmsData
            _mimetoItems = New ArrayList()
            With _dmsCls
                .CreateRecordOnly("acmargs")
                .CreateRecordOnly("acmdata")

                ' Request layout: attribute 1 is the branch, 2 is the method code (for example "E"
                ' for Email), 3 is the staff name and 4 is the upper-cased machine name.
                .data("acmargs", 1, 0, 0) = _branchNumber
                .data("acmargs", 2, 0, 0) = ContactMethodCode(_contactMethod)
                .data("acmargs", 3, 0, 0) = _staffName
                .data("acmargs", 4, 0, 0) = Environment.MachineName.ToUpper

                ' The record returned by CallProg becomes "acmdata", which the constructor reads
                ' for counts and LoadItems reads for items.
                .record("acmdata") = .CallProg("WIN.GET.MIMETO.ITEMS", .record("acmargs"))
            End With
        Catch Ex As Exception
            WriteDiagnostics("JalriTo.mimeto.Initialise - Error: " & Ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Indexes the list directly without checking _loaded, so calling it before loading finishes
    ''' can hit an empty list. A bad index or a missing list is caught and returns Nothing.
    ''' </summary>
    Default Public ReadOnly Property ContactFieldValue(Index As Integer) As String
        '  Specific to contact method value
        ' Dependent on type
        ' telephone - home, mobile or work telephone number
        ' email
        ' sms - mobile number
        ' letter - address
        Get
            Try
                Dim acmd As MimetoDataItem = _mimetoItems(Index)
                Select Case _contactMethod
                    Case ContactMethodType.Agency
                        Return String.Empty
                    Case ContactMethodType.Email
                        Return acmd.CustomerEmailAddress
                    Case ContactMethodType.Letter
                        ' Every clsDmsData.SVM separator in the address becomes ", ", so address
                        ' parts "1 High St" and "Town" are returned as "1 High St, Town".
                        Return acmd.CustomerFullAddress("").Replace(clsDmsData.SVM, ", ")
                    Case ContactMethodType.Sms
                        Return acmd.CustomerMobileNumber
                    Case ContactMethodType.TelephoneCall
                        ' Checked in the order home, mobile, work. For example, with home empty
                        ' and both mobile and work filled, the mobile number is returned.
                        If acmd.CustomerHomeTelephoneNumber <> "" Then Return acmd.CustomerHomeTelephoneNumber
                        If acmd.CustomerMobileNumber <> "" Then Return acmd.CustomerMobileNumber
                        If acmd.CustomerWorkTelephoneNumber <> "" Then Return acmd.CustomerWorkTelephoneNumber
                        Return String.Empty
                    Case Else
                        Return Nothing
                End Select
            Catch Ex As Exception
                WriteDiagnostics("JalriTo.mimeto.ContactFieldValue - Error: " & Ex.Message)
                Return Nothing
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Fixed display labels; note that Sms gives "SMS" and TelephoneCall gives "Telephone".
    ''' </summary>
    Public ReadOnly Property ContactMethodDescription As String
        Get
            ' gets the description corresponding to the records
            Try
                Select Case _contactMethod
                    Case ContactMethodType.Agency
                        Return "Agency"
                    Case ContactMethodType.Email
                        Return "Email"
                    Case ContactMethodType.Letter
                        Return "Letter"
                    Case ContactMethodType.Sms
                        Return "SMS"
                    Case ContactMethodType.TelephoneCall
                        Return "Telephone"
                    Case Else
                        Return Nothing
                End Select
            Catch Ex As Exception
                WriteDiagnostics("JalriTo.mimeto.ContactMethodDescription - Error: " + Ex.Message)
                Return Nothing
            End Try
        End Get
    End Property

    ''' <summary>
    ''' The fields are stored before Initialise because Initialise copies them into the request
    ''' record.
    ''' </summary>
    Public Sub New(ByVal ContactMethod As ContactMethodType, BranchNumber As String, StaffName As String)
        ' calls the stored procedure to retrieve the data associated with a particular contact method
        Try
            _branchNumber = BranchNumber
            _contactMethod = ContactMethod
            _staffName = StaffName
            Initialise()
            Try
                ' If Initialise failed, _dmsCls may be Nothing or the reply may be short. The
                ' inner Catch then leaves both counts at 0 and construction still succeeds.
                _maxRec = _dmsCls.Dcount("acmdata", 0, 0)
                _mimetoRecordCount = Integer.Parse(_dmsCls.data("acmdata", 4, 0, 0))
            Catch
                'ignore
            End Try
        Catch Ex As Exception
            WriteDiagnostics("JalriTo.mimeto.New - Error: " & Ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Called once the caller handles ItemsLoaded: a loader started by the constructor could raise
    ''' it before the caller's WithEvents field held this object, and the items were never shown.
    ''' </summary>
    Public Sub StartLoading()
        ' Started only after _mimetoRecordCount is set, because LoadItems reads it to know how
        ' many attributes to load.
        _thread = New Thread(AddressOf LoadItems)
        ' The thread's IsBackground defaults to False, so a running load keeps the process alive
        ' until it finishes.
        _thread.Start()
    End Sub

    ''' <summary>
    ''' Uses a zero-based position in the loaded list. The getter returns Nothing before loading or
    ''' for a bad index, and the setter does nothing before loading.
    ''' </summary>
    Public Property DataItem(Index As Integer) As MimetoDataItem
        Get
            Try
                If Not _loaded Then Return Nothing
                Return CType(_mimetoItems(Index), MimetoDataItem)
            Catch
                Return Nothing
            End Try
        End Get
        Set
            Try
                If _loaded Then
                    _mimetoItems(Index) = Value
                End If
            Catch
                'ignore
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Searches in list order for the first item whose VehicleID equals Id, and returns Nothing if
    ''' none is found or loading has not finished.
    ''' </summary>
    Public Property DataItem(Id As String) As MimetoDataItem
        Get
            If Not _loaded Then Return Nothing
            Try
                For i As Integer = 0 To _mimetoItems.Count
                    Dim ad As MimetoDataItem = DirectCast(_mimetoItems(i), MimetoDataItem)
                    If ad.VehicleID = Id Then Return ad
                Next i
                Return Nothing
            Catch
                Return Nothing
            End Try
        End Get
        Set
            ' Replaces only the first item whose VehicleID matches. A non-matching Id leaves the
            ' list unchanged.
            Try
                If _loaded Then
                    For i As Integer = 0 To _mimetoItems.Count
                        Dim ad As MimetoDataItem = DirectCast(_mimetoItems(i), MimetoDataItem)
                        If ad.VehicleID = Id Then
                            _mimetoItems(i) = Value
                            Exit For
                        End If
                    Next i
                End If
            Catch
                'ignore
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Reads attributes 5 through 4 + count. For example, a count of 3 reads attributes 5, 6 and 7,
    ''' each passed with the branch number to MimetoDataItem.
    ''' </summary>
    Private Sub LoadItems()
        ' Load them into the collection
        Try
            Dim finish As Integer = 4 + _mimetoRecordCount
            For f As Integer = 5 To finish
                Try
                    ' A failing item is skipped, so the loaded list can be shorter than
                    ' MimetoItemCount and positions can shift.
                    _mimetoItems.Add(New MimetoDataItem(_dmsCls.data("acmdata", f, 0, 0), _branchNumber))
                Catch
                    'ignored
                End Try
            Next
            ' The flag is set before the event is raised, so ItemsLoaded handlers can already read
            ' DataItem.
            _loaded = True
            RaiseEvent ItemsLoaded()
        Catch Ex As Exception
            WriteDiagnostics("JalriTo.mimeto.LoadItems - Error: " & Ex.Message)
        End Try

    End Sub

    ' The count of the records associated with the selected contact method
    Public ReadOnly Property MimetoItemCount As Integer
        Get
            Return _mimetoRecordCount
        End Get
    End Property

    Public ReadOnly Property ContactMethod As ContactMethodType
        Get
            Return _contactMethod
        End Get
    End Property


    ''' <summary>
    ''' The returned letter is sent as request attribute 2 in Initialise. An unrecognised value
    ''' gives an empty string.
    ''' </summary>
    Public Function ContactMethodCode(ByVal Method As ContactMethodType) As String
        Try
            Select Case Method
                Case ContactMethodType.Agency
                    Return "A"
                Case ContactMethodType.Email
                    Return "E"
                Case ContactMethodType.Letter
                    Return "L"
                Case ContactMethodType.Sms
                    Return "S"
                Case ContactMethodType.TelephoneCall
                    Return "T"
                Case Else
                    Return String.Empty
            End Select
        Catch Ex As Exception
            WriteDiagnostics("JalriTo.mimeto.ContactMethodCode - Error: " + Ex.Message)
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Routes the interface call through the public Dispose, so both paths share the same _disposed
    ''' guard.
    ''' </summary>
    Public Sub Dispose1() Implements IDisposable.Dispose
        Dispose()
    End Sub
End Class
