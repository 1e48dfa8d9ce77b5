' Wraps a clsDmsData session to look up a vehicle, fetch its field service alerts by VIN through a
' server program, and write back which alerts were checked. The constructor stores the session and
' user, checks the licence and fills the accepted makes. GetVehicle and GetAlerts both reset and
' refill the cached vehicle details string that VehicleDetails exposes. Failures are caught, kept
' in _lastError and raised through ErrorOccurrance rather than thrown. Terminate releases the
' session the other methods use, so it belongs last.
Imports DorleVo
Imports DmsObjects
Imports Navigator.Packages.Authentication.Jwt
Imports Extensions
Imports Newtonsoft.Json
Imports User = DmsObjects.User

Public Class FSA_Web

    Private _dms As clsDmsData
    Private _user As User
    Private _lastError As String = String.Empty
    Private _testMode As Boolean = True
    Private _fgaValid As Boolean = False
    Private _licenced As Boolean = False
    Private _negativeMessage As String = String.Empty
    Private _positiveMessage As String = String.Empty
    Private _vehicleDetailsChecked As String = String.Empty
    Private _validMakes As New List(Of String)
    Private Const _LIC_CODE As String = "FORDFSA"
    Public Event ErrorOccurrance(ErrorMessage As String)

    ''' <summary>
    ''' Blanks the parameters record before disposing the session. Any exception is swallowed
    ''' without raising ErrorOccurrance, so teardown never reports a failure.
    ''' </summary>
    Public Sub Terminate()

        Try
            If Not IsNothing(_dms) Then
                _dms.record("parameters").StringVal = String.Empty
                _dms.Dispose()
            End If
            _dms = Nothing
            _user = Nothing

        Catch

        End Try

    End Sub

    ''' <summary>
    ''' Returns the same three code/description pairs whatever VIN is given. The key-to-description
    ''' shape matches the Alerts argument of StampVehicleAsChecked.
    ''' </summary>
    Public Function TestData(VIN As String) As Hashtable

        Return New Hashtable From {
            {"CODE1", "Recall for faulty bonnet lock"},
            {"CODE2", "Remove software for fraudulent emissions lab tests"},
            {"CODE3", "Fix brake fault, factory defect"}
        }

    End Function

    Public Function GetVehicle(VehicleID As String, RegNumber As String) As Boolean

        ' Cleared first so that a failed lookup leaves VehicleDetails empty and the method returns
        ' False.
        _vehicleDetailsChecked = String.Empty

        Try

            _dms.CreateRecordOnly("vehicleid")
            _dms.CreateRecordOnly("vehicledets")

            ' The request record carries the vehicle id in field 1 and the registration number in
            ' field 2.
            _dms.data("vehicleid", 1, , ) = VehicleID
            _dms.data("vehicleid", 2, , ) = RegNumber

            _dms.record("vehicledets") = _dms.CallProg("WIN.FSA.GET.VEHICLE", _dms.record("vehicleid"))

            _vehicleDetailsChecked = _dms.record("vehicledets").StringVal

        Catch ex As Exception

            _lastError = ex.Message
            RaiseEvent ErrorOccurrance(_lastError)

        End Try

        Return (_vehicleDetailsChecked <> "")

    End Function

    ''' <summary>
    ''' The stamp record holds the vehicle id in field 1, then one field per alert from field 2
    ''' onward, as key, VM, value, VM, flag. For example, two alerts with Actioned False give fields
    ''' 2 and 3 such as "CODE1", VM, description, VM, "0". Hashtable enumeration order is not fixed,
    ''' so alert field order is not fixed either.
    ''' </summary>
    Public Function StampVehicleAsChecked(VehicleID As String, Alerts As Hashtable, Optional Actioned As Boolean = False) As Boolean

        Dim _result As Boolean = False

        Try

            Dim _lCount As Integer = 1

            _dms.CreateRecordOnly("stamp")
            _dms.CreateRecordOnly("result")

            _dms.data("stamp", 1, , ) = VehicleID

            For Each _code As DictionaryEntry In Alerts
                _lCount += 1
                _dms.data("stamp", _lCount, , ) = _code.Key & clsDmsData.VM & _code.Value & clsDmsData.VM & IIf(Actioned, "1", "0")
            Next

            _dms.record("result") = _dms.CallProg("WIN.FSA.STAMP.VEHICLE", _dms.record("stamp"))

            ' Success only when the reply's first field is exactly "1"; any other reply or an
            ' exception leaves False.
            _result = (_dms.data("result", 1, , ) = "1")

        Catch ex As Exception
            _lastError = ex.Message
            RaiseEvent ErrorOccurrance(_lastError)

        End Try

        Return _result

    End Function

    ''' <summary>
    ''' List.Contains is case-sensitive, so only the three listed spellings match; "fOrD" returns
    ''' False.
    ''' </summary>
    Public Function ValidMake(Make As String) As Boolean

        Try

            If _validMakes.Contains(Make) Then Return True

            Return False

        Catch ex As Exception
            Return False
        End Try

    End Function

    Public Function GetAlerts(VehicleID As String, RegNumber As String) As List(Of FieldServiceAlerts)

        Dim _return As New List(Of FieldServiceAlerts)
        Dim _vin As String = String.Empty
        ' Repeats the GetVehicle lookup so that VehicleDetails reflects this call.
        _vehicleDetailsChecked = String.Empty

        Try

            _dms.CreateRecordOnly("vehicleid")
            _dms.CreateRecordOnly("vehicledets")

            _dms.data("vehicleid", 1, , ) = VehicleID
            _dms.data("vehicleid", 2, , ) = RegNumber

            _dms.record("vehicledets") = _dms.CallProg("WIN.FSA.GET.VEHICLE", _dms.record("vehicleid"))

            _vehicleDetailsChecked = _dms.record("vehicledets").StringVal

            ' The VIN is value 1 of field 8 in the details record. An empty VIN skips the alert
            ' call and returns an empty list.
            _vin = _dms.data("vehicledets", 8, 1)

            If _vin <> "" Then

                Try

                    ' The wait indicator is always cleared in the Finally block, even when the
                    ' call or parsing throws.
                    _dms.PleaseWait("Checking FSA Alerts")

                    _dms.CreateRecordOnly("fsarequest")
                    _dms.CreateRecordOnly("fsaresponse")

                    _dms.data("fsarequest", 1, , ) = _vin

                    _dms.record("fsaresponse") = _dms.CallProg("WIN.FORD.FSA.CALL", _dms.record("fsarequest"))

                    Dim _lLine As Integer = 1
                    Dim _lFinished As Boolean = False

                    ' Each response field is one alert, with the code in value 1 and the
                    ' description in value 2. The loop stops at the first field whose code is
                    ' empty. Fields coded "ERROR" are skipped without stopping it: fields "A1",
                    ' "ERROR", "B2", "" yield the alerts A1 and B2.
                    Do Until _lFinished

                        If _dms.data("fsaresponse", _lLine, 1) <> "" Then

                            If _dms.data("fsaresponse", _lLine, 1) <> "ERROR" Then
                                Dim _fsaAlert As New FieldServiceAlerts
                                _fsaAlert.Code1 = _dms.data("fsaresponse", _lLine, 1)
                                _fsaAlert.Desc1 = _dms.data("fsaresponse", _lLine, 2)
                                _return.Add(_fsaAlert)
                            End If

                        Else
                            _lFinished = True
                        End If

                        _lLine += 1

                    Loop

                Catch ex As Exception
                    _lastError = ex.Message
                    RaiseEvent ErrorOccurrance(_lastError)
                Finally
                    _dms.PleaseWaitClear()
                End Try

            End If

        Catch ex As Exception
            _lastError = ex.Message
            RaiseEvent ErrorOccurrance(_lastError)
        End Try

        Return _return

    End Function

    Public Sub New(Dms As clsDmsData, User As User)

        Try
            _dms = Dms
            _user = User

            ' The licence is checked through the session. When it is missing, the message is only
            ' stored in _lastError; no event is raised.
            _licenced = _dms.hasLicence(_LIC_CODE)

            With _validMakes
                .Add("FORD")
                .Add("Ford")
                .Add("ford")
            End With

            If Not _licenced Then
                _fgaValid = False
                _lastError = "FGA Services are not licenced for use in Navigator"
            End If

        Catch ex As Exception
            _fgaValid = False
            _lastError = ex.Message
            RaiseEvent ErrorOccurrance(_lastError)
        End Try

    End Sub

    Public ReadOnly Property IsValid As Boolean
        Get
            Return _fgaValid
        End Get
    End Property

    Public ReadOnly Property RunningInTestMode As Boolean
        Get
            Return _testMode
        End Get
    End Property

    ''' <summary>
    ''' Reads the session's parameters record. Once Terminate has set the session to Nothing, this
    ''' returns an empty string.
    ''' </summary>
    Public ReadOnly Property BranchParameters As String
        Get
            Dim _retVal As String = String.Empty
            Try
                If Not IsNothing(_dms) Then
                    _retVal = _dms.record("parameters").StringVal
                End If

            Catch ex As Exception

                _lastError = ex.Message
                RaiseEvent ErrorOccurrance(_lastError)

            End Try

            Return _retVal

        End Get

    End Property

    Public ReadOnly Property IsLicenced As Boolean
        Get
            Return _licenced
        End Get
    End Property

    Public ReadOnly Property NavigatorLicenceCode As String
        Get
            Return _LIC_CODE
        End Get
    End Property

    Public ReadOnly Property PositiveResultMessage As String
        Get
            Return _positiveMessage
        End Get

    End Property

    Public ReadOnly Property NegativeResultMessage As String
        Get
            Return _negativeMessage
        End Get
    End Property

    ''' <summary>
    ''' Holds the raw details string from the last GetVehicle or GetAlerts call, which is empty
    ''' after a failed lookup.
    ''' </summary>
    Public ReadOnly Property VehicleDetails As String
        Get
            Return _vehicleDetailsChecked
        End Get
    End Property


End Class
