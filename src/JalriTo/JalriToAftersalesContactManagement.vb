' Loads a packed after-sales contact record into MimetoItem objects and fills a DmsTable grid with
' one row per vehicle, picking the contact column by the chosen ContactType. The constructor
' drives everything: it wraps the record in a clsDmsData buffer, fetches the online booking URL
' and API key from the server, then parses each vehicle attribute. Items are read back afterwards
' by 1-based position through dataItem or displayRowData, or by vehicle ID. UpdateDetails
' refreshes one customer's contact details from the server. The buffer and item list belong to
' this class and are released by Dispose or EnsureDisposed.
Imports DorleVo
Public Class JalriToAftersalesContactManagement
    Implements IDisposable

    ''' <summary>
    ''' Holds the raw record as 'acmdata' and is also used for server calls, so it must exist before
    ''' GetOnlineBookingPars runs.
    ''' </summary>
    Private _dmsCls As clsDmsData
    ''' <summary>
    ''' The ArrayList and the Collection hold the same MimetoItem objects in the same order. The
    ''' ArrayList backs dataItemCount and is cleared on dispose. The 1-based Collection backs the
    ''' positional and vehicle-ID lookups.
    ''' </summary>
    Private _mimetoItems As ArrayList
    Private _rawData() As String
    Private _items As Collection
    Private _contactType As ContactType
    Private _century As Integer = 2000
    Private _util As MimetoUtils
    Private Const _CLSID As String = "JalriTo.JalriToContactStreamData"
    Private _onlineUrl As String = String.Empty
    Private _apiKey As String = String.Empty
    Private _onlineJobNo As String = String.Empty
    ''' <summary>
    ''' This is the branch number sent to the server when fetching booking parameters, so it must be
    ''' assigned before GetOnlineBookingPars runs.
    ''' </summary>
    Private _brno As String = String.Empty
    Public ParentForm As frmAftersalesContactMangagement

    Public Enum ContactType
        email
        sms
        telephone
        letter
        agency
    End Enum

    ''' <summary>
    ''' The ordinals 0 to 3 double as indexes into _rawData in the parameter property, so reordering
    ''' the members changes which element is read.
    ''' </summary>
    Public Enum InfoField
        validFlag
        User
        Pword
        dCount
    End Enum

#Region " IDisposable Support "

    Private _disposed As Boolean = False

    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

    ''' <summary>
    ''' _disposed is set whether or not disposing is True, so a second call does nothing. The
    ''' members are released only on the explicit Dispose path.
    ''' </summary>
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not _disposed Then
            If disposing Then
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
            End If
        End If
        _disposed = True
    End Sub

    ''' <summary>
    ''' Releases the same members as Dispose but neither checks nor sets _disposed, and it swallows
    ''' any error, so it can be called repeatedly. A later Dispose(True) still runs but finds both
    ''' members already Nothing.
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
        Catch ex As Exception
        End Try
    End Sub

#End Region

    Public ReadOnly Property ApiKey() As String
        Get
            Return _apiKey
        End Get
    End Property

    Public ReadOnly Property OnlineUrl() As String
        Get
            Return _onlineUrl
        End Get
    End Property

    ''' <summary>
    ''' Appends the customer number, passed through EncryptString, and _onlineJobNo as query
    ''' parameters to the base URL fetched at construction. An empty _onlineUrl yields a string that
    ''' starts with "?customer=".
    ''' </summary>
    Public Function OnlineBookingUrl(ByVal Item As MimetoItem) As String
        Return _onlineUrl & "?customer=" & EncryptString(Item.customerNumber) & "&jobNo=" & _onlineJobNo
    End Function

    Public Function EncryptString(ByVal StringIn As String) As String
        Try
            Return Nothing
        Catch ex As Exception
            Return String.Empty
        End Try
    End Function

    Public Function DecryptString(ByVal StringIn As String) As String
        Try
            Return Nothing
        Catch ex As Exception
            Return String.Empty
        End Try
    End Function

    ''' <summary>
    ''' Calls the server program only while _onlineUrl is still empty. The branch number goes in
    ''' attribute 1 of 'args', and the reply carries the URL in attribute 1 and the API key in
    ''' attribute 2. Any failure is swallowed, leaving both values empty.
    ''' </summary>
    Private Sub GetOnlineBookingPars()
        Try
            If _onlineUrl = String.Empty Then
                _dmsCls.CreateRecordOnly("args")
                _dmsCls.data("args", 1, 0, 0) = _brno
                _dmsCls.CreateRecordOnly("res")
                _dmsCls.record("res") = _dmsCls.CallProg("WIN.MIMETO.ONLINE.URL", _dmsCls.record("args"))
                _onlineUrl = _dmsCls.data("res", 1, 0, 0)
                _apiKey = _dmsCls.data("res", 2, 0, 0)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' MimetoDataRecord is the packed record: attribute 4 holds the vehicle count, and each vehicle
    ''' takes one attribute from 5 onward. Viewer is filled in place with one row per vehicle, in
    ''' record order.
    ''' </summary>
    Public Sub New(ByVal MimetoDataRecord As String, ByVal ContactMethod As ContactType,
                ByVal BranchNumber As String, ByRef Viewer As DmsTable)
        MyBase.New()
        Try
            _dmsCls = New clsDmsData
            _dmsCls.CreateRecordOnly("acmdata")
            _dmsCls.record("acmdata").StringVal = MimetoDataRecord
            _mimetoItems = New ArrayList
            _items = New Collection
            _brno = BranchNumber
            _contactType = ContactMethod
            _util = New MimetoUtils(BranchNumber)

            ' This must come after _dmsCls and _brno are assigned, because it reads both.
            GetOnlineBookingPars()

            Dim vehicleCount As Integer = 0
            Dim mimetoItem As MimetoItem
            ' An error in this block ends the load without raising. Rows already added stay in
            ' the grid and in _mimetoItems, and later rows are dropped.
            Try
                Viewer.SuspendLayout()
                ' A non-numeric count throws here and is caught by the inner block, so no rows
                ' load. A count of zero or less also loads nothing.
                vehicleCount = Integer.Parse(_dmsCls.data("acmdata", 4, 0, 0))
                If vehicleCount > 0 Then
                    ' Turns the count into the last attribute index. With 3 vehicles the loop
                    ' reads attributes 5, 6 and 7.
                    vehicleCount = vehicleCount + 4
                    For i As Integer = 5 To vehicleCount
                        mimetoItem = New MimetoItem(_dmsCls.data("acmdata", i, 0, 0), BranchNumber)
                        _mimetoItems.Add(mimetoItem)
                        _items.Add(mimetoItem)
                        ' Thirteen cells in grid column order. The registration date and last
                        ' invoice date cells start as "n/a", and cell 12 gets the contact detail
                        ' chosen below.
                        Dim rowData() As String = {mimetoItem.vehicleRegistrationMark, "n/a", mimetoItem.vehicleColour, mimetoItem.vehicleMake,
                            mimetoItem.vehicleModel, mimetoItem.vehicleIdentificationNumber, mimetoItem.customerNumber & " " & mimetoItem.customerFullName,
                            "n/a", mimetoItem.followUpType, mimetoItem.nextServiceDate, mimetoItem.nextMotDate, mimetoItem.nextVHCDate, ""}
                        ' Raw value 25 of the vehicle attribute is tested, and the registration
                        ' date is formatted only when that raw value is present.
                        If _dmsCls.data("acmdata", i, 25, 0) <> String.Empty Then
                            rowData(1) = mimetoItem.vehicleRegistrationDate.ToShortDateString
                        End If
                        ' Raw value 29 is the last invoice date and is treated the same way,
                        ' filling cell 7.
                        If _dmsCls.data("acmdata", i, 29, 0) <> String.Empty Then
                            rowData(7) = mimetoItem.lastInvoiceDate.ToShortDateString
                        End If
                        Select Case ContactMethod
                            Case ContactType.agency
                                rowData(12) = "n/a"
                            Case ContactType.email
                                rowData(12) = mimetoItem.customerEmailAddress
                            Case ContactType.letter
                                rowData(12) = mimetoItem.customerAddressLine(1) & ", " & mimetoItem.customerAddressLine(2) &
                                    ", " & mimetoItem.customerAddressLine(3) & ", " & mimetoItem.customerAddressLine(4) & "," & mimetoItem.customerPostCode
                            Case ContactType.sms
                                rowData(12) = mimetoItem.customerMobileNumber
                            Case ContactType.telephone
                                ' Falls back from home phone (value 21) to mobile (value 23) to
                                ' work phone (value 22), testing the raw values. For example, an
                                ' empty home number with a mobile present shows the mobile, and
                                ' all three empty gives "n/a".
                                If _dmsCls.data("acmdata", i, 21, 0) = String.Empty Then
                                    If _dmsCls.data("acmdata", i, 23, 0) = String.Empty Then
                                        If _dmsCls.data("acmdata", i, 22, 0) = String.Empty Then
                                            rowData(12) = "n/a"
                                        Else
                                            rowData(12) = mimetoItem.customerWorkTelephoneNumber
                                        End If
                                    Else
                                        rowData(12) = mimetoItem.customerMobileNumber
                                    End If
                                Else
                                    rowData(12) = mimetoItem.customerHomeTelephoneNumber
                                End If
                        End Select
                        Viewer.AddRow(rowData, False, False)
                    Next
                End If
            Catch
            Finally
                Viewer.ResumeLayout()
            End Try
        Catch ex As Exception
            ' Errors outside the inner block, such as building the buffer or MimetoUtils, are
            ' rethrown to the caller.
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Returns a one-letter code for the instance's contact type. It is empty only if _contactType
    ''' holds a value outside the enum.
    ''' </summary>
    Public ReadOnly Property ContactMethodCode() As String
        Get
            Dim _method As String = String.Empty
            Select Case _contactType
                Case ContactType.telephone
                    _method = "T"
                Case ContactType.sms
                    _method = "S"
                Case ContactType.email
                    _method = "E"
                Case ContactType.letter
                    _method = "L"
                Case ContactType.agency
                    _method = "A"
            End Select
            Return _method
        End Get
    End Property

    Public ReadOnly Property ContactMethod() As String
        Get
            Dim _method As String = String.Empty
            Select Case _contactType
                Case ContactType.telephone
                    _method = "Telephone"
                Case ContactType.sms
                    _method = "SMS Text Message"
                Case ContactType.email
                    _method = "Email"
                Case ContactType.letter
                    _method = "Letter"
                Case ContactType.agency
                    _method = "Agency Process"
            End Select
            Return _method
        End Get
    End Property

    ''' <summary>
    ''' Builds an eight-cell summary row for the item at 1-based ItemNumber. It uses the
    ''' ContactMethod argument, not the instance's own type, so the same items can be shown for
    ''' another channel. An out-of-range number returns eight empty strings, and an error partway
    ''' through returns the cells filled so far.
    ''' </summary>
    Default Public ReadOnly Property displayRowData(ByVal ItemNumber As Integer, ByVal ContactMethod As ContactType) As String()
        Get
            Dim rowData() As String = {"", "", "", "", "", "", "", ""}
            Try
                If ItemNumber > 0 And ItemNumber <= _items.Count Then
                    Dim item As MimetoItem = _items.Item(ItemNumber)
                    rowData(0) = item.vehicleRegistrationMark
                    ' Emptiness is tested through the item's DataField indexer here, not through
                    ' the raw record as in the constructor.
                    If item(MimetoItem.DataField.vehicleRegistrationDate).Equals(String.Empty) Then
                        rowData(1) = "n/a"
                    Else
                        rowData(1) = item.vehicleRegistrationDate.ToShortDateString
                    End If
                    rowData(2) = item.vehicleMake
                    rowData(3) = item.vehicleModel
                    rowData(4) = item.customerNumber & " " & item.customerFullName
                    If item(MimetoItem.DataField.customerLastInvoiceDate).Equals(String.Empty) Then
                        rowData(5) = "n/a"
                    Else
                        rowData(5) = item.lastInvoiceDate
                    End If
                    rowData(6) = item.followUpType
                    Select Case ContactMethod
                        Case ContactType.agency
                            rowData(7) = "n/a"
                        Case ContactType.email
                            rowData(7) = item.customerEmailAddress
                        Case ContactType.letter
                            rowData(7) = item.customerAddressLine(1) & ", " & item.customerAddressLine(2) &
                        ", " & item.customerAddressLine(3) & ", " & item.customerAddressLine(4) & "," & item.customerPostCode
                        Case ContactType.sms
                            rowData(7) = item.customerMobileNumber
                        Case ContactType.telephone
                            ' Uses the same home, then mobile, then work fallback as the grid rows
                            ' built in the constructor.
                            If item(MimetoItem.DataField.customerHomeTelephoneNumber).Equals(String.Empty) Then
                                If item(MimetoItem.DataField.customerMobileNumber).Equals(String.Empty) Then
                                    If item(MimetoItem.DataField.customerWorkTelephoneNumber).Equals(String.Empty) Then
                                        rowData(7) = "n/a"
                                    Else
                                        rowData(7) = item.customerWorkTelephoneNumber
                                    End If
                                Else
                                    rowData(7) = item.customerMobileNumber
                                End If
                            Else
                                rowData(7) = item.customerHomeTelephoneNumber
                            End If
                    End Select
                End If
            Catch
            End Try
            Return rowData
        End Get
    End Property

    Public ReadOnly Property valid()
        Get
            ' True only when the first raw element is exactly "1".
            Return _rawData(0).Equals("1")
        End Get
    End Property

    Public ReadOnly Property errorOnLoad() As String
        Get
            ' When the flag is "0", the second element carries the error text. Any other flag
            ' gives an empty string.
            If _rawData(0).Equals("0") Then
                Return _rawData(1).ToString
            Else
                Return String.Empty
            End If
        End Get
    End Property

    ''' <summary>
    ''' Reads _rawData at the InfoField ordinal. For example, InfoField.Pword reads element 2 and
    ''' dCount reads element 3.
    ''' </summary>
    Public ReadOnly Property parameter(ByVal ArgType As InfoField)
        Get
            Return _rawData(ArgType).ToString
        End Get
    End Property

    Public ReadOnly Property dataItemCount() As Integer
        Get
            Return _mimetoItems.Count
        End Get
    End Property

    ''' <summary>
    ''' ItemNumber is 1-based to match the Collection, so 0 or a number past the end returns
    ''' Nothing.
    ''' </summary>
    Public ReadOnly Property dataItem(ByVal ItemNumber As Integer) As MimetoItem
        Get
            Try
                If ItemNumber > 0 And ItemNumber <= _items.Count Then
                    Return _items.Item(ItemNumber)
                Else
                    Return Nothing
                End If
            Catch ex As Exception
                Return Nothing
            End Try
        End Get
    End Property

    ''' <summary>
    ''' ID is a String, so dataItem(ID) resolves to the vehicle-ID overload below, not the
    ''' positional one. The server program receives the ID in attribute 1 and replies with the email
    ''' in attribute 4, the mobile in attribute 6 and the home phone in attribute 2, whose subvalues
    ''' are joined with spaces. When no vehicle matches, no server call is made, and the temporary
    ''' buffer is still disposed.
    ''' </summary>
    Public Sub UpdateDetails(ByVal ID As String, ByVal Data As Customer)
        Dim oCls As New clsDmsData
        If Not IsNothing(dataItem(ID)) Then
            oCls.CreateRecordOnly("tmp")
            oCls.CreateRecordOnly("res")
            oCls.data("tmp", 1, 0, 0) = ID
            oCls.record("res") = oCls.CallProg("WIN.MIMETO.CUST.UPDATE", oCls.record("tmp"))
            dataItem(ID).customerEmailAddress = oCls.data("res", 4, 0, 0)
            dataItem(ID).customerMobileNumber = oCls.data("res", 6, 0, 0)
            dataItem(ID).customerHomeTelephoneNumber = oCls.data("res", 2, 0, 0).Replace(clsDmsData.SVM, " ")
        End If
        oCls.Dispose()
        oCls = Nothing
    End Sub

    ''' <summary>
    ''' Scans the Collection from position 1 and returns the first item whose vehicleID equals
    ''' VehicleID. It returns Nothing when none match, including when the list is empty.
    ''' </summary>
    Public ReadOnly Property dataItem(ByVal VehicleID As String) As MimetoItem
        Get
            Dim item As MimetoItem
            Dim itemCount As Integer = _items.Count
            For i As Integer = 1 To itemCount
                item = _items.Item(i)
                If item.vehicleID = VehicleID Then
                    Return item
                End If
            Next
            Return Nothing
        End Get
    End Property

#Region " Private Date Conversion Helper Functions "
    ''' <summary>
    ''' Delegates to MimetoUtils, which was built with this instance's branch number.
    ''' </summary>
    Private Function DateFromServerString(DateIn As String) As Date
        Return _util.DateFromServerString(DateIn)
    End Function
#End Region

End Class
