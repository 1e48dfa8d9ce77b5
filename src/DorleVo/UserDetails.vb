''' <summary>
''' Exposes the signed-in user's staff, privilege, parameter and licence data through its own
''' clsDmsData, which it owns and releases on Dispose.
''' </summary>
Class UserDetails
    Implements IDisposable

    ''' <summary>
    ''' Internal connection to the Navigator DMS data functions.
    ''' Initialised in sub New
    ''' </summary>
    Dim dms As clsDmsData

    ''' <summary>
    ''' Dispose Implementations
    ''' </summary>
    ''' <remarks>This Class must implement iDisposable now to 'close' the 'dms' 
    ''' With lSTAFFUSED removed, the Dispose function still has to be manually called... 
    ''' When calling the user constuctor is wrapped in a try/catch </remarks>
    Private _disposed As Boolean = False
    ''' <summary>
    ''' Disposal errors are logged, never rethrown.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            Dispose(True)
            GC.SuppressFinalize(Me)
        Catch ex As Exception
            clsDmsData.LogError("UserDetails_Dispose - Error: " & ex.Message)
        End Try
    End Sub
    Protected Overridable Sub Dispose(disposing As Boolean)
        Try
            ' Repeat calls return here, so dms is released at most once.
            If _disposed Then Return

            If disposing Then
                ' Dispose of the clsDmsData object to ensure Class Terminate is fired
                ' Which clear current user information
                If Not IsNothing(dms) Then
                    dms.Dispose()
                    dms = Nothing
                End If
            End If
            '_disposed provides that dispose doesn't fire multiple times
            _disposed = True
        Catch ex As Exception
            clsDmsData.LogError("UserDetails_Dispose - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Releases dms without setting _disposed, so a later Dispose still runs but finds nothing to
    ''' release; StaffName and hasLicence need dms, so call them only before this.
    ''' </summary>
    Public Sub EnsureDisposed()
        Try
            ' Dispose of the clsDmsData object to ensure Class Terminate is fired
            ' Which clear current user information
            If Not IsNothing(dms) Then
                dms.Dispose()
                dms = Nothing
            End If
        Catch ex As Exception
            clsDmsData.LogError("UserDetails_EnsureDisposed - Error: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Sub New is called without a staff number... populate from the Navigator.DmsUser one..
    ''' If no staff number then staff name can't be read below
    ''' </summary>
    ''' <remarks>The global DmsUser initialised when the application windows load
    ''' in the program.vb 
    ''' <para>Called from:</para>
    ''' <paramref name="Sale.AutomaticPayment"/>
    ''' <paramref name="classPayment.PayMultipleInvoices"/></remarks>
    Sub New()
        ' Sub New still needs to guard against being called without a staff number... 
        ' pending all calls having StaffNo in, like to log authentication errors 
        ' and avoiding Getting user details from Navigator.DmsUser
        Try
            clsDmsData.LogError("Instantiating UserDetails...")
            ' The dms connector to the userer control
            dms = New clsDmsData
            ' Load the user values into the array of UserDetails
            dms.createrecord("Staff", "STAFF", StaffNo, clsDmsData.ReadAction.CreateRecordOnly)
            dms.CreateRecordOnly("SystemParameters")

            ' Values come from the global DmsUser and Settings; with no DmsUser the staff and
            ' privilege strings are empty.
            dms.get_record("Staff").StringVal = StaffRecord
            dms.get_record("Privilege").StringVal = PrivilegeRecord
            dms.get_record("SystemParameters").StringVal = SystemParameters
            dms.CreateRecordOnly("LicencedProducts")
            currUser = dms.get_data("Staff")
            clsDmsData.LogError($"User details instantiated - User: {currUser}")
            Try
                ' Logs the method name of every frame on the stack to record which path created
                ' this instance.
                Dim stackTrace As New StackTrace()
                Dim stackFrames = stackTrace.GetFrames()
                For Each frame As StackFrame In stackFrames
                    clsDmsData.LogError($" -- {frame.GetMethod.Name}")
                Next
            Catch
            End Try

            ' Loaded in its own Try so a missing licence leaves the staff and parameter data in
            ' place.
            Try
                dms.get_record("LicencedProducts").StringVal = Extensions.Global.DmsUser.Licence
            Catch
            End Try

        Catch ex As Exception
            ' Every failure is logged and swallowed, so construction never throws and the object
            ' may be partly loaded, with dms Nothing if it could not be created.
            clsDmsData.LogError("UserDetails_New - Error: " & ex.Message) ' If we don't have the real global we don't have a user.
        End Try
    End Sub

    ''' <summary>
    ''' The staff number of the current user
    ''' </summary>
    ''' <value></value>
    ''' <returns>An empty string, if the DmsUser.StaffNo is Nothing</returns>
    ''' <remarks></remarks>
    ReadOnly Property StaffNo() As String
        Get
            If IsNothing(Extensions.Global.DmsUser) Then
                Return ""
            Else
                Return Extensions.Global.DmsUser.StaffNo
            End If
        End Get
    End Property

    ''' <summary>
    ''' The current user's Company number
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks>An empty string, if the DmsUser.CompanyNo is Nothing</remarks>
    ReadOnly Property CompanyNo() As String
        Get
            If IsNothing(Extensions.Global.DmsUser) Then
                Return ""
            Else
                Return Extensions.Global.DmsUser.CompanyNo
            End If
        End Get
    End Property

    ReadOnly Property Token As String
        Get
            ' Reads DmsUser with no Nothing check, so it requires the global user to be set.
            Token = Extensions.Global.DmsUser.Token
        End Get
    End Property

    ReadOnly Property BranchNo() As Integer
        Get
            If IsNothing(Extensions.Global.DmsUser) Then
                Return 0
            Else
                Return Extensions.Global.DmsUser.BranchNo
            End If
        End Get
    End Property

    ReadOnly Property StaffName() As String
        Get
            StaffName = dms.get_data("Staff")
        End Get
    End Property

    ''' <summary>
    ''' The name/value pairs read at startup for all system type values
    ''' </summary>
    ''' <value></value>
    ''' <returns>String containing separated Name/Value pairs</returns>
    ''' <remarks></remarks>
    ReadOnly Property SystemParameters As String
        Get
            SystemParameters = Extensions.Global.Settings.SystemParameters
        End Get
    End Property

    ''' <summary>
    ''' An empty string is returned if the Privilege structure is empty
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ReadOnly Property PrivilegeRecord As String
        Get
            If IsNothing(Extensions.Global.DmsUser) Then
                Return ""
            Else
                Return Extensions.Global.DmsUser.PrivilegeRecord
            End If
        End Get
    End Property


    ReadOnly Property StaffRecord As String
        Get
            If IsNothing(Extensions.Global.DmsUser) Then
                Return ""
            Else
                Return Extensions.Global.DmsUser.StaffRecord
            End If
        End Get
    End Property

    ''' <summary>
    ''' Look up the value of a system parameter without having to expose the whole systemparameter
    ''' file in the system.
    ''' </summary>
    ''' <value></value>
    ''' <returns>An empty string is returned if nothing found, otherwise the System Paraneter value</returns>
    ''' <remarks></remarks>
    Default ReadOnly Property Parameter(ByVal ParameterName As String) As String
        Get
            ' A positive locate result is the matching row, and the value is read from field 2 of
            ' that row; zero or less means not found.
            Try
                '  Look up the systemparameter file to find the parameter details
                Dim locate As Integer = dms.locate("SystemParameters", ParameterName, 1)
                '  Return the parameter value if found...
                If locate > 0 Then
                    ' Note that the index field on this file is the second field, field1 quals field 2.
                    Return dms.get_data("SystemParameters", 2, locate)
                Else
                    Return ""
                End If
            Catch ex As Exception
                clsDmsData.LogError("UserDetails_Parameter - Error: " & ex.Message)
                ' A failed lookup returns the same empty string as an absent parameter.
                Return ""
            End Try
        End Get
    End Property

    ''' <summary>
    ''' An empty or Nothing code always passes, and an All entry grants every code; any non-zero
    ''' locate result counts as found.
    ''' </summary>
    Public Function hasLicence(ByVal LicenceCode As String) As Boolean

        Dim reply As Boolean
        'Check the 'LicencedProducts" for a licence
        If LicenceCode = "" Then Return True
        'If LicencedProducts contains "All" then OK
        reply = CBool(dms.locate("LicencedProducts", "All", 0)) OrElse CBool(dms.locate("LicencedProducts", LicenceCode, 0))
        Return reply
    End Function

End Class
