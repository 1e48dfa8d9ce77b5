' Wraps one raw record string, loaded into a clsDmsData record named "data", and exposes its
' numbered attributes as typed customer, vehicle and follow-up properties. The constructor must
' run first: it stores the record, derives the encrypted customer key from attribute 11, and
' builds the method codes and the history from multi-valued attributes split on clsDmsData.SVM.
' Most getters read the record on each call, so values written back by setters show up in later
' reads, while the key, codes and history stay as built. MimetoHistoryItems keeps notes, dates and
' users in parallel arrays read by one-based action numbers. Many members catch errors and return
' Nothing, an empty string or zero rather than throw.
Imports DorleVo

Public Class MimetoDataItem
    Implements IDisposable

    ''' <summary>
    ''' Each value is the attribute position read through _dmsCls.data, and the default Field
    ''' property passes it straight through: Field(customerSurname) reads attribute 14, the same
    ''' value CustomerSurname returns. Renumbering a member changes which attribute Field reads.
    ''' </summary>
    Public Enum MimetoDataField
        vehicleID = 1
        jobType = 2
        dateCreated = 3
        streamCodes = 4
        leadTimes = 5
        currentStep = 6
        lastActionDate = 7
        historicalNotes = 8
        historicalDates = 9
        historicalUsers = 10
        customerID = 11
        customerTitle = 12
        customerForename = 13
        customerSurname = 14
        customerEmail = 15
        customerAddress1 = 16
        customerAddress2 = 17
        customerAddress3 = 18
        customerAddress4 = 19
        customerPostCode = 20
        customerHomeTelephoneNumber = 21
        customerWorkTelephoneNumber = 22
        customerMobileNumber = 23
        vehicleRegistrationMark = 24
        vehicleRegistrationDate = 25
        vehicleMake = 26
        vehicleModel = 27
        vehicleIdentificationNumber = 28
        customerLastInvoiceDate = 29
        vehicleMileage = 30
        vehicleMakeModelCode = 31
        jobcode = 32
        lastDate = 33
        nextMOT = 34
        nextService = 35
        chassis = 36
        engineNo = 37
        colour = 38
        deriv = 39
        engineSize = 40
        engineType = 41
        transmission = 42
        body = 43
        vehicleYear = 44
        mileageDate = 45
        nextVHC = 46
        nextPmi = 47
        nextVosa = 48
        nextTacho = 49
    End Enum

    ''' <summary>
    ''' Holds the parsed record that every attribute property reads. Dispose and EnsureDisposed set
    ''' it to Nothing, after which reads fail, and the ones without a Catch throw
    ''' NullReferenceException to the caller.
    ''' </summary>
    Private _dmsCls As clsDmsData
    Private _urlPars As String = String.Empty
    Private _printed As Boolean = False
    Private _br As String = String.Empty
    Private _guid As String = String.Empty
    ''' <summary>
    ''' Set once in the constructor from attribute 11 and returned by both CustomerKeyEncrypted and
    ''' EncryptedKey; it stays empty if the constructor fails before that step.
    ''' </summary>
    Private _encryptedKey As String = String.Empty
    Private _smsMsgText As String = String.Empty
    Private _telCallData As TelephoneCallData
    Private _history As MimetoHistoryItems
    Private _methodCodes As MimetoMethodCodes

    ' Disposal support
    Private _disposed As Boolean = False

    Private Sub WriteDiagnostics(ex As String)
    End Sub

    ''' <summary>
    ''' Used by callers and by Dispose1: it releases the record through Dispose(True) and then tells
    ''' the garbage collector not to finalize this object. Errors are caught, so disposal does not
    ''' throw.
    ''' </summary>
    Public Sub Dispose()
        Try
            Dispose(disposing:=True)
            GC.SuppressFinalize(Me)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.mimeto.Dispose - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Releases _dmsCls only when disposing is True and it is still set, but marks the object
    ''' disposed in either case, so any later call returns at once.
    ''' </summary>
    Protected Overridable Sub Dispose(disposing As Boolean)
        Try
            If Not _disposed Then
                If disposing AndAlso Not IsNothing(_dmsCls) Then
                    _dmsCls.Dispose()
                    _dmsCls = Nothing
                End If
                _disposed = True
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.mimeto.Dispose - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Ensures the mimeto object is disposed to prevent memory leaks
    ''' </summary>
    Public Sub EnsureDisposed()
        ' Releases the record without touching _disposed, so a later Dispose still runs but finds
        ' _dmsCls already Nothing; calling both, in either order, releases the record once.
        Try
            If Not IsNothing(_dmsCls) Then
                _dmsCls.Dispose()
                _dmsCls = Nothing
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.mimeto.EnsureDisposed - Error: " & ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Works in a fixed order: the record is created and filled before any attribute is read, then
    ''' the key, method codes and history are derived from it. Any exception is caught here, so
    ''' construction does not throw, and members assigned after the failing step stay Nothing; for
    ''' example, an error in Encrypt leaves MethodCodes, History and TelephoneCallDetails unset.
    ''' </summary>
    Public Sub New(ByVal RawData As String, ByVal BranchNumber As String)
        Try
            Dim svm As String = clsDmsData.SVM
            _br = BranchNumber
            _dmsCls = New clsDmsData
            ' The record is created empty and then given the whole raw string, so the attribute
            ' reads below have data to work on.
            _dmsCls.CreateRecordOnly("data")
            _dmsCls.record("data").StringVal = RawData
            ' Attribute 11 is the same value CustomerNumber returns; Encrypt turns it into the key
            ' kept in _encryptedKey.
            Dim enc As New Encrypt(_dmsCls.data("data", 1, 11))
            _encryptedKey = enc.EncryptedKey
            ' Attributes 4 and 5 are each split on SVM and handed to MimetoMethodCodes as two
            ' lists.
            _methodCodes = New MimetoMethodCodes(_dmsCls.data("data", 1, 4).Split(svm), _dmsCls.data("data", 1, 5).Split(svm))
            ' Notes, dates and users come from attributes 8, 9 and 10. MimetoHistoryItems accepts
            ' them only when notes and dates have the same number of entries.
            _history = New MimetoHistoryItems(_dmsCls.data("data", 1, 8).Split(svm), _dmsCls.data("data", 1, 9).Split(svm), _dmsCls.data("data", 1, 10).Split(svm))
            _telCallData = New TelephoneCallData
        Catch ex As Exception
            WriteDiagnostics("JalriTo.mimeto.New - Error: " & ex.Message)
        End Try
    End Sub
    Public Property TelephoneCallDetails As TelephoneCallData
        Get
            Return _telCallData
        End Get
        Set(ByVal Value As TelephoneCallData)
            _telCallData = Value
        End Set
    End Property
    ''' <summary>
    ''' SmsMsgText, Guid, Printed and UrlParameters only store what callers assign; no other member
    ''' of this class reads them.
    ''' </summary>
    Public Property SmsMsgText As String
        Get
            Return _smsMsgText
        End Get
        Set(value As String)
            _smsMsgText = value
        End Set
    End Property
    Public Property Guid As String
        Get
            Return _guid
        End Get
        Set(value As String)
            _guid = value
        End Set
    End Property
    Public Property Printed As Boolean
        Get
            Return _printed
        End Get
        Set(value As Boolean)
            _printed = value
        End Set
    End Property
    Public ReadOnly Property CustomerKeyEncrypted As String
        Get
            Return _encryptedKey
        End Get
    End Property
    ''' <summary>
    ''' Declared without an As clause, so callers receive Object; it holds attribute 32, the same
    ''' value Field(jobcode) returns as a string.
    ''' </summary>
    Public ReadOnly Property JobCode()
        Get
            Return _dmsCls.data("data", 1, 32)
        End Get
    End Property
    ''' <summary>
    ''' Default member, so item(MimetoDataField.vehicleMake) returns attribute 26 as text. Any
    ''' failure, including a Nothing value or a released record, returns Nothing instead of
    ''' throwing.
    ''' </summary>
    Default Public ReadOnly Property Field(ByVal Attribute As MimetoDataField) As String
        Get
            Try
                Dim RecordData As String = String.Empty
                Dim GetValue As Object
                GetValue = _dmsCls.data("data", 1, Attribute)
                Field = GetValue.ToString
            Catch ex As Exception
                WriteDiagnostics("JalriTo.mimeto.Field - Error: " & ex.Message)
                Field = Nothing
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Splits the whole record string on clsDmsData.VM instead of reading attributes one at a time;
    ''' returns Nothing on error, for example once the record has been released.
    ''' </summary>
    Public Function ToArray() As String()
        Try
            Return _dmsCls.record("data").StringVal.Split(clsDmsData.VM)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.mimeto.ToArray - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function

    Public ReadOnly Property VehicleID() As String
        Get
            Return _dmsCls.data("data", 1, 1)
        End Get
    End Property
    Public ReadOnly Property FollowUpType() As String
        Get
            Return _dmsCls.data("data", 1, 2)
        End Get
    End Property
    ''' <summary>
    ''' Parsed through DateFromServerString, so text it cannot read yields the default DateTime
    ''' rather than an error.
    ''' </summary>
    Public ReadOnly Property Created() As DateTime
        Get
            Return DateFromServerString(_dmsCls.data("data", 1, 3))
        End Get
    End Property
    Public ReadOnly Property MethodCodes() As MimetoMethodCodes
        Get
            Return _methodCodes
        End Get
    End Property
    Public ReadOnly Property History() As MimetoHistoryItems
        Get
            Return _history
        End Get
    End Property
    Public ReadOnly Property CurrentActionNumber As Integer
        Get
            Try
                ' An empty or non-numeric attribute 6 makes Integer.Parse throw, and Return
                ' Nothing in the Catch gives 0.
                Return Integer.Parse(_dmsCls.data("data", 1, 6))
            Catch ex As Exception
                WriteDiagnostics("JalriTo.mimeto.CurrentActionNumber - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
    End Property
    Public ReadOnly Property LastActionDate As DateTime
        Get
            Try
                Return DateFromServerString(_dmsCls.data("data", 1, 7))
            Catch ex As Exception
                WriteDiagnostics("JalriTo.mimeto.LastActionDate - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
    End Property
    ' Customer details
    Public ReadOnly Property CustomerNumber() As String
        Get
            Try
                Return _dmsCls.data("data", 1, 11)
            Catch ex As Exception
                WriteDiagnostics("JalriTo.mimeto.CustomerNumber - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
    End Property
    Public ReadOnly Property CustomerTitle() As String
        Get
            Try
                Return _dmsCls.data("data", 1, 12)
            Catch ex As Exception
                WriteDiagnostics("JalriTo.mimeto.CustomerTitle - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
    End Property
    ''' <summary>
    ''' The setter writes attribute 13 back into the record, so CustomerFullName and
    ''' Field(customerForename) see the new value on their next read.
    ''' </summary>
    Public Property CustomerFirstName() As String
        Get
            Try
                Return _dmsCls.data("data", 1, 13)
            Catch ex As Exception
                WriteDiagnostics("JalriTo.mimeto.CustomerFirstName - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
        Set(ByVal Value As String)
            Try
                _dmsCls.data("data", 1, 13) = Value
            Catch ex As Exception
                WriteDiagnostics("JalriTo.mimeto.CustomerFirstName - Error: " & ex.Message)
            End Try
        End Set
    End Property
    ''' <summary>
    ''' Unlike CustomerFirstName, these accessors have no Catch, so a failing read or write of the
    ''' attribute reaches the caller.
    ''' </summary>
    Public Property CustomerSurname() As String
        Get
            Return _dmsCls.data("data", 1, 14)
        End Get
        Set(ByVal Value As String)
            _dmsCls.data("data", 1, 14) = Value
        End Set
    End Property
    Public Property CustomerEmailAddress() As String
        Get
            Return _dmsCls.data("data", 1, 15)
        End Get
        Set(Value As String)
            _dmsCls.data("data", 1, 15) = Value
        End Set
    End Property
    ''' <summary>
    ''' Builds "Title Forename Surname" from attributes 12 to 14. Each part is lowercased and only
    ''' its first character raised, so "MR", "JOHN", "MCDONALD" give "Mr John Mcdonald". Empty parts
    ''' are skipped without leaving double spaces.
    ''' </summary>
    Public ReadOnly Property CustomerFullName As String
        Get
            Try
                Dim t As String = _dmsCls.data("data", 1, 12).ToLower
                Dim f As String = _dmsCls.data("data", 1, 13).ToLower
                Dim s As String = _dmsCls.data("data", 1, 14).ToLower
                Dim r As String = String.Empty
                Dim sTo As String = String.Empty

                If t.Length > 0 Then t = t.Substring(0, 1).ToUpper & t.Substring(1)
                If f.Length > 0 Then f = f.Substring(0, 1).ToUpper & f.Substring(1)
                If s.Length > 0 Then s = s.Substring(0, 1).ToUpper & s.Substring(1)

                ' The title is tested after Trim, so a title made only of spaces is dropped, while
                ' forename and surname are tested by plain length.
                If t.Trim.Length > 0 Then
                    r = t
                End If
                If f.Length > 0 Then
                    If r.Trim.Length > 0 Then r &= " "
                    r &= f
                End If
                If s.Length > 0 Then
                    ' The surname is preceded by a space unless the text is empty or already ends
                    ' with one, so with no title or forename the result starts with the surname.
                    If r.Length > 0 AndAlso Not r.EndsWith(" ") Then r &= " "
                    r &= s
                End If
                Return r
            Catch ex As Exception
                WriteDiagnostics("JalriTo.mimeto.CustomerFullName - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
    End Property
    Public ReadOnly Property CustomerFullAddress(LineDelim As String) As String
        Get
            Try
                Dim s As String
                Dim sl1 As String = _dmsCls.data("data", 1, 16).ToString
                Dim sl2 As String = _dmsCls.data("data", 1, 17).ToString
                Dim sl3 As String = _dmsCls.data("data", 1, 18).ToString
                Dim sl4 As String = _dmsCls.data("data", 1, 19).ToString
                ' Only AM, VM and SVM are kept, by the empty first Case; any other delimiter,
                ' including an empty string, is replaced with SVM.
                Select Case LineDelim
                    Case clsDmsData.AM, clsDmsData.VM, clsDmsData.SVM
                    Case Else
                        LineDelim = clsDmsData.SVM
                End Select
                s = sl1
                If s.Length > 0 Then s &= LineDelim
                s &= sl2
                If sl3.Length > 0 Then
                    If s.Length > 0 AndAlso Not s.EndsWith(LineDelim) Then s &= LineDelim
                    s &= sl3
                End If
                If sl4.Length > 0 Then
                    If s.Length > 0 AndAlso Not s.EndsWith(LineDelim) Then s &= LineDelim
                    s &= sl4
                End If
                Return s
            Catch ex As Exception
                WriteDiagnostics("JalriTo.mimeto.CustomerFullAddress - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Line numbers 1 to 4 map to attributes 16 to 19; any other number reads as an empty string,
    ''' and the setter ignores it.
    ''' </summary>
    Public Property CustomerAddressLine(ByVal LineNumber As Integer) As String
        Get
            Try
                Select Case LineNumber
                    Case 1
                        Return _dmsCls.data("data", 1, 16).ToString
                    Case 2
                        Return _dmsCls.data("data", 1, 17).ToString
                    Case 3
                        Return _dmsCls.data("data", 1, 18).ToString
                    Case 4
                        Return _dmsCls.data("data", 1, 19).ToString
                    Case Else
                        Return String.Empty
                End Select
            Catch ex As Exception
                WriteDiagnostics("JalriTo.mimeto.CustomerAddressLine - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
        Set(ByVal Value As String)
            Try
                Select Case LineNumber
                    Case 1
                        _dmsCls.data("data", 1, 16) = Value
                    Case 2
                        _dmsCls.data("data", 1, 17) = Value
                    Case 3
                        _dmsCls.data("data", 1, 18) = Value
                    Case 4
                        _dmsCls.data("data", 1, 19) = Value
                End Select
            Catch ex As Exception
                WriteDiagnostics("JalriTo.mimeto.CustomerAddressLine - Error: " & ex.Message)
            End Try
        End Set
    End Property
    Public Property CustomerPostCode() As String
        Get
            Return _dmsCls.data("data", 1, 20).ToString
        End Get
        Set(ByVal Value As String)
            _dmsCls.data("data", 1, 20) = Value
        End Set
    End Property
    Public Property CustomerHomeTelephoneNumber() As String
        Get
            Return _dmsCls.data("data", 1, 21).ToString
        End Get
        Set(ByVal Value As String)
            _dmsCls.data("data", 1, 21) = Value
        End Set
    End Property
    Public Property CustomerWorkTelephoneNumber() As String
        Get
            Return _dmsCls.data("data", 1, 22).ToString
        End Get
        Set(ByVal Value As String)
            _dmsCls.data("data", 1, 22) = Value
        End Set
    End Property
    Public Property CustomerMobileNumber() As String
        Get
            Return _dmsCls.data("data", 1, 23).ToString
        End Get
        Set(ByVal Value As String)
            _dmsCls.data("data", 1, 23) = Value
        End Set
    End Property
    Public ReadOnly Property EncryptedKey As String
        Get
            Return _encryptedKey
        End Get
    End Property

    ' Vehicle details
    Public ReadOnly Property VehicleRegistrationMark() As String
        Get
            Return _dmsCls.data("data", 1, 24).ToString
        End Get
    End Property
    Public ReadOnly Property VehicleRegistrationDate() As DateTime
        Get
            Return DateFromServerString(_dmsCls.data("data", 1, 25))
        End Get
    End Property
    Public ReadOnly Property VehicleMake() As String
        Get
            Return _dmsCls.data("data", 1, 26).ToString
        End Get
    End Property
    Public ReadOnly Property VehicleModel() As String
        Get
            Return _dmsCls.data("data", 1, 27).ToString
        End Get
    End Property
    Public ReadOnly Property VehicleIdentificationNumber() As String
        Get
            Return _dmsCls.data("data", 1, 28).ToString
        End Get
    End Property
    Public ReadOnly Property LastInvoiceDate() As DateTime
        Get
            Return DateFromServerString(_dmsCls.data("data", 1, 29))
        End Get
    End Property
    Public ReadOnly Property vehicleModelCode() As String
        Get
            Return _dmsCls.data("data", 1, 31).ToString
        End Get
    End Property
    ''' <summary>
    ''' Returns 0 for an empty, non-numeric or unparsable value. IsNumeric accepts more than
    ''' Long.Parse does, so "12.5" passes the first test, throws in Long.Parse and falls to the
    ''' Catch, giving 0.
    ''' </summary>
    Public ReadOnly Property VehicleMileage() As Long
        Get
            If _dmsCls.data("data", 1, 30).Length <> 0 Then
                Try
                    If IsNumeric(_dmsCls.data("data", 1, 30)) Then
                        Return Long.Parse(_dmsCls.data("data", 1, 30))
                    Else
                        Return 0
                    End If
                Catch
                    Return 0
                End Try
            Else
                Return 0
            End If
        End Get
    End Property
    ''' <summary>
    ''' This accessor and the next-due and vehicle-detail accessors below return the attribute text
    ''' as stored, without the date or number parsing used above.
    ''' </summary>
    Public ReadOnly Property LastDate As String
        Get
            Return _dmsCls.data("data", 1, 33)
        End Get
    End Property
    Public ReadOnly Property NextMotDate As String
        Get
            Return _dmsCls.data("data", 1, 34)
        End Get
    End Property
    Public ReadOnly Property NextServiceDate As String
        Get
            Return _dmsCls.data("data", 1, 35)
        End Get
    End Property
    Public ReadOnly Property NextVHCDate As String
        Get
            Return _dmsCls.data("data", 1, 46)
        End Get
    End Property
    Public Property UrlParameters As String
        Get
            Return _urlPars
        End Get
        Set(ByVal Value As String)
            _urlPars = Value
        End Set
    End Property
    Public ReadOnly Property NextPmiDate As String
        Get
            Return _dmsCls.data("data", 1, 47)
        End Get
    End Property
    Public ReadOnly Property NextVosaDate As String
        Get
            Return _dmsCls.data("data", 1, 48)
        End Get
    End Property
    Public ReadOnly Property NextTachoCheckDate As String
        Get
            Return _dmsCls.data("data", 1, 49)
        End Get
    End Property
    Public ReadOnly Property EngineNumber As String
        Get
            Return _dmsCls.data("data", 1, 37)
        End Get
    End Property
    Public ReadOnly Property VehicleChassis As String
        Get
            Return _dmsCls.data("data", 1, 36)
        End Get
    End Property
    Public ReadOnly Property VehicleColour As String
        Get
            Return _dmsCls.data("data", 1, 38)
        End Get
    End Property
    Public ReadOnly Property VehicleDerivative As String
        Get
            Return _dmsCls.data("data", 1, 39)
        End Get
    End Property
    Public ReadOnly Property EngineSize As String
        Get
            Return _dmsCls.data("data", 1, 40)
        End Get
    End Property
    Public ReadOnly Property EngineType As String
        Get
            Return _dmsCls.data("data", 1, 41)
        End Get
    End Property
    Public ReadOnly Property Transmission As String
        Get
            Return _dmsCls.data("data", 1, 42)
        End Get
    End Property
    Public ReadOnly Property VehicleBody As String
        Get
            Return _dmsCls.data("data", 1, 43)
        End Get
    End Property
    Public ReadOnly Property VehicleYear As String
        Get
            Return _dmsCls.data("data", 1, 44)
        End Get
    End Property
    Public ReadOnly Property MileageDate As String
        Get
            Return _dmsCls.data("data", 1, 45)
        End Get
    End Property

    ' Return a date object from string
    Private Function DateFromServerString(ByVal DateIn As String) As DateTime
        ' Accepts "dd/mm/yyyy" or "dd/mm/yy". A year part that is not four characters long gets a
        ' century: 90 or more maps to 19xx, otherwise 20xx, so "05/03/98" gives 5 March 1998 and
        ' "05/03/07" gives 5 March 2007. Input with no slash, unparsable parts, a year not above
        ' 1967 or an impossible day returns the default DateTime.
        Try
            Dim s(0) As String
            Dim year, month, Day As Integer
            Dim curYear As Integer
            year = 0 : month = 0 : Day = 0
            Dim ret As New Date
            s = DateIn.Split("/")
            If s.Length > 1 Then  ' converts "dd/mm/yyyy"
                ' Parts are parsed in year, month, day order inside their own Try; a missing third
                ' part or non-numeric text stops parsing with the remaining values still 0, which
                ' the check below rejects.
                Try
                    year = Integer.Parse(s(2))
                    If s(2).Length <> 4 Then
                        curYear = Date.Now.Year - 2000
                        If year >= 90 Then
                            year += 1900
                        Else
                            year += 2000
                        End If
                    End If
                    month = Integer.Parse(s(1))
                    Day = Integer.Parse(s(0))
                Catch

                End Try
                ' All three must be positive and the year later than 1967. A month over 12 or a
                ' day past the month's end makes New Date throw, and the outer Catch returns
                ' Nothing, the default DateTime; when the check fails, the function ends without a
                ' Return, which yields the same default.
                If year > 1967 And month > 0 And Day > 0 Then
                    Return New Date(year, month, Day, 0, 0, 0)
                End If
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.mimeto.DateFromServerString - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' The IDisposable implementation; it routes to the public Dispose, so Using blocks take the
    ''' same path as direct calls.
    ''' </summary>
    Public Sub Dispose1() Implements IDisposable.Dispose
        Dispose()
    End Sub

End Class

''' <summary>
''' Keeps the follow-up history as three parallel arrays, where position n of notes, dates and users
''' together describe action n + 1 as the one-based properties count it.
''' </summary>
Public Class MimetoHistoryItems
    Private _notes As String()
    Private _dates As DateTime()
    Private _users As String()

    Private Sub WriteDiagnostics(ex As String)
    End Sub

    ''' <summary>
    ''' Copies notes, users and parsed dates when all three arrays are present and notes and dates
    ''' have equal counts; String.Split never returns an empty array, so from MimetoDataItem only a
    ''' count mismatch is rejected. Every exception, including those thrown here and the rethrow
    ''' below, ends in the outer Catch, so the constructor does not throw and the arrays are left
    ''' Nothing or partly filled.
    ''' </summary>
    Public Sub New(ByVal Notes() As String, ByVal Dates() As String, ByVal Users() As String)
        Try
            If Notes IsNot Nothing And Dates IsNot Nothing And Users IsNot Nothing Then
                If Notes.Length > 0 And Notes.Length = Dates.Length Then
                    ReDim _notes(Notes.Length - 1)
                    ReDim _dates(Dates.Length - 1)
                    ' _users is sized from Users but read once per note, so a Users array shorter
                    ' than Notes throws IndexOutOfRangeException in the loop, which the rethrow
                    ' passes to the outer Catch.
                    ReDim _users(Users.Length - 1)
                    Try
                        For I As Integer = 0 To Notes.Length - 1
                            _notes(I) = Notes(I)
                            _dates(I) = DateFromServerString(Dates(I))
                            _users(I) = Users(I)
                        Next

                    Catch
                        Throw
                    End Try
                Else
                    Throw New Exception("Invalid history assigned to data item")
                End If
            Else
                Throw New Exception("Invalid history assigned to data item")
            End If
        Catch ex As Exception
            WriteDiagnostics("JalriTo.mimeto.New - Error: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Counts the notes; if construction left _notes unset, the Length call throws and the Catch
    ''' gives 0.
    ''' </summary>
    Public ReadOnly Property numberOfActions As Integer
        Get
            Try
                Return _notes.Length
            Catch
                Return 0
            End Try
        End Get
    End Property
    ''' <summary>
    ''' ActionNumber is one-based, so 1 returns the first note. Zero passes the range check but
    ''' indexes -1, so the inner Catch returns an empty string; if _notes is unset, the outer Catch
    ''' returns Nothing.
    ''' </summary>
    Default Public ReadOnly Property actionNotes(ByVal ActionNumber As Integer) As String
        Get
            Try
                If ActionNumber <= _notes.Length And ActionNumber >= 0 Then
                    Try
                        Return _notes(ActionNumber - 1).ToString
                    Catch
                        Return String.Empty
                    End Try
                Else
                    Return String.Empty
                End If
            Catch ex As Exception
                WriteDiagnostics("JalriTo.mimeto.actionNotes - Error: " & ex.Message)
                Return Nothing
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Uses the same one-based lookup as actionNotes; an out-of-range number or an unset array
    ''' returns the default Date.
    ''' </summary>
    Public ReadOnly Property actionDate(ByVal ActionNumber As Integer) As Date
        Get
            Dim d As New Date
            Try
                If ActionNumber <= _dates.Length And ActionNumber >= 0 Then
                    Return _dates(ActionNumber - 1)
                Else
                    Return d
                End If
            Catch
                Return d
            End Try
        End Get
    End Property
    ''' <summary>
    ''' Here the range check sits outside any Try, so if construction left _users unset, reading its
    ''' Length throws NullReferenceException to the caller instead of returning an empty string.
    ''' </summary>
    Public ReadOnly Property actionByUser(ByVal ActionNumber As Integer) As String
        Get
            If ActionNumber <= _users.Length And ActionNumber >= 0 Then
                Try
                    Return _users(ActionNumber - 1)
                Catch
                    Return String.Empty
                End Try
            Else
                Return String.Empty
            End If
        End Get
    End Property

    ''' <summary>
    ''' A new MimetoUtils is created for each history date, and a failure returns the default
    ''' DateTime, so one bad date does not stop the copy loop in the constructor.
    ''' </summary>
    Private Function DateFromServerString(ByVal DateIn As String) As DateTime
        Try
            ' Parsing is handed to MimetoUtils, so history dates may follow rules that differ from
            ' MimetoDataItem.DateFromServerString.
            Dim s As New MimetoUtils("1")
            Return s.DateFromServerString(DateIn)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.mimeto.DateFromServerString - Error: " & ex.Message)
            Return Nothing
        End Try
    End Function
End Class
