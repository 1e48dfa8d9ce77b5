' Looks up a vehicle through the DMS program WIN.FSA.GET.VEHICLE and then calls the manufacturer's
' recall web service. It uses the registration (or VIN) and the credentials that the returned
' record carries, and turns each open campaign in the JSON reply into a FieldServiceAlerts entry.
' The constructor must run first: it stores the DMS session and user, reads the licence flag and
' fills the accepted make spellings. GetAlerts and GetVehicle both refill the shared vehicleid and
' vehicledets records and the cached details string, so each call overwrites what the previous one
' left. Failures are stored as the last error and raised through ErrorOccurrance rather than
' thrown.
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports System.Net
Imports System.IO
Imports System.Text
Imports Extensions

Public Class ServiceAlerts


#Region "Variables"
    ''' <summary>
    ''' DMS session supplied by the caller; after Terminate disposes it and sets it to Nothing,
    ''' later lookups fail into the catch blocks and return empty results.
    ''' </summary>
    Private _dms As DorleVo.clsDmsData
    Private _user As DmsObjects.User
    ''' <summary>
    ''' Message of the most recent failure, set by the unlicensed check and by caught exceptions; it
    ''' is never cleared when a later call succeeds.
    ''' </summary>
    Private _lastError As String = String.Empty
    Private _testMode As Boolean = True
    Private _fgaValid As Boolean = False
    ''' <summary>
    ''' Read once in the constructor from the DMS licence check; it stays False if that check
    ''' throws.
    ''' </summary>
    Private _licenced As Boolean = False
    Private _negativeMessage As String = String.Empty
    Private _positiveMessage As String = String.Empty

    ''' <summary>
    ''' Record returned from Hyundair in concat form
    ''' </summary>
    ''' <remarks></remarks>
    Private _vehicleDetailsChecked As String = String.Empty

    ''' <summary>
    ''' List.Contains is case-sensitive, so only the three exact casings added in the constructor
    ''' match and any other mix of upper and lower case gives False.
    ''' </summary>
    Private _validMakes As New List(Of String)

    '''''''''''
    ' VERSION 2 CONSTANTS

    Private Const _LIC_CODE As String = "HYUNDAIALERTS"

#End Region

#Region "Properties"

    ''' <summary>
    ''' Get the vehicle details returned by the last vehicle check
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property VehicleDetails() As String
        Get
            VehicleDetails = _vehicleDetailsChecked
        End Get
    End Property

    ''' <summary>
    ''' Valid makes can be different either upper or lower case
    ''' </summary>
    ''' <param name="Make"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function ValidMake(
    ByVal Make As String) As Boolean
        ' If the constructor failed before filling the list, every make gives False; a Nothing
        ' make also gives False.
        Try
            If _validMakes.Contains(Make) Then
                ValidMake = True
            Else
                ValidMake = False
            End If
        Catch
            ValidMake = False
        End Try
    End Function


    ''' <summary>
    ''' Check to see if Navigator is licenced to do Field Service Alerts
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property IsLicenced() As Boolean
        Get
            IsLicenced = _licenced
        End Get
    End Property

    ''' <summary>
    ''' Get the Licence code so the main program can exclude
    ''' this from the Licence GRID
    ''' </summary>
    ''' <value></value>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public ReadOnly Property NavigatorLicenceCode As String
        Get
            NavigatorLicenceCode = _LIC_CODE
        End Get
    End Property


#End Region

#Region "Events"

    ''' <summary>
    ''' Carries the exception message from the catch blocks in the constructor, GetAlerts and
    ''' GetVehicle; ValidMake and Terminate swallow their errors without raising it.
    ''' </summary>
    Public Event ErrorOccurrance(ByVal ErrorMessage As String)

#End Region


    ''' <summary>
    ''' Blanks the parameters record before disposing the session, then drops both references; any
    ''' exception is swallowed so the references are still released.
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
    ''' The licence flag is read before the make list is filled, so if hasLicence throws the list
    ''' stays empty.
    ''' </summary>
    Public Sub New(
    ByVal Dms As DorleVo.clsDmsData,
    ByVal User As DmsObjects.User)
        Try
            _dms = Dms
            _user = User


            ' Check to see whether Hyundair Field Service Alerts are licenced in
            ' this dealers Web IDS Interface
            _licenced = CBool(_dms.hasLicence(_LIC_CODE))
            With _validMakes
                .Add("HYUNDAI")
                .Add("Hyundai")
                .Add("hyundai")
            End With
            ' Being unlicensed is not treated as an exception: the message is stored but
            ' ErrorOccurrance is not raised.
            If Not _licenced Then
                _fgaValid = False
                _lastError = "Hyundair service alerts are not licenced for use in Navigator"
                Exit Sub
            End If

        Catch ex As Exception
            _fgaValid = False
            _lastError = ex.Message
            RaiseEvent ErrorOccurrance(_lastError)
        End Try
    End Sub


    ''' <summary>
    ''' Get the outstanding field service alerts for a vehicle from the manufacturer's json web service
    ''' </summary>
    ''' <param name="VehicleID"></param>
    ''' <param name="RegNumber"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetAlerts(ByVal VehicleID As String, ByVal RegNumber As String) As List(Of FieldServiceAlerts)
        ' Stays an empty list, never Nothing, on every failure path, so callers can loop over it
        ' without a null check.
        Dim result As New List(Of FieldServiceAlerts)

        ' Cleared first so a failed lookup never leaves the previous vehicle's details in
        ' VehicleDetails.
        _vehicleDetailsChecked = String.Empty

        Dim vin As String = String.Empty
        Dim username As String
        Dim password As String
        Dim encoded As String
        Dim webresp As HttpWebResponse
        Dim doc As List(Of JToken)
        Dim operation_code As String = ""
        Dim name As String = ""
        Dim repair_time As String = ""
        Dim customer_recall_status As String = ""
        Dim tsb_url As String = ""

        Try
            ' Get PDI, Version 2 Json web response
            ' Set the vehicle details if we have them or not
            _dms.CreateRecordOnly("vehicleid")
            _dms.CreateRecordOnly("vehicledets")

            ' Field 1 carries the vehicle ID and field 2 the registration as input to the DMS
            ' program.
            _dms.data("vehicleid", 1, 0, 0) = VehicleID
            _dms.data("vehicleid", 2, 0, 0) = RegNumber
            ' The returned record is cached as one string for VehicleDetails and also read field
            ' by field below.
            _dms.record("vehicledets") = _dms.CallProg("WIN.FSA.GET.VEHICLE", _dms.record("vehicleid"))
            _vehicleDetailsChecked = _dms.record("vehicledets").StringVal

            ' Field 8, value 1 of the returned record holds the VIN.
            vin = _dms.data("vehicledets", 8, 1, 0)

            ' Example: an empty registration with a VIN present uses the VIN as the web lookup
            ' key; if both are empty the web call is skipped.
            If RegNumber = "" Then RegNumber = vin

            ' Field 11 holds the web-service credentials: value 1 the username, value 2 the
            ' password.
            username = _dms.data("vehicledets", 11, 1, 0)
            password = _dms.data("vehicledets", 11, 2, 0)

            ' If the key or either credential is empty, the method returns the empty list without
            ' raising an error.
            If RegNumber <> "" And username <> "" And password <> "" Then
                ' Do the PDI history web call
                Try
                    ' The wait message is cleared on both the success path and the failure path
                    ' below.
                    _dms.PleaseWait("Checking Hyundai Alerts")

                    ' The registration or VIN is appended directly to the configured base URL, so
                    ' the setting must end exactly where the key begins.
                    Dim request As WebRequest = WebRequest.Create(My.Settings.HyundaiRecallApiUrl + RegNumber)

                    ' Encode username and password
                    encoded = System.Convert.ToBase64String(System.Text.Encoding.GetEncoding("ISO-8859-1").GetBytes(username + ":" + password))

                    ' Set standard authorization header format.

                    request.Headers.Add("Authorization", "Basic " & encoded)

                    ' GetResponse throws a WebException on an HTTP error status, so such a reply
                    ' lands in the inner catch.
                    webresp = request.GetResponse()

                    Dim json As String = ""
                    ' Disposing the response closes its stream, which happens only after the
                    ' reader has consumed the whole body.
                    Using webresp
                        Using reader As New StreamReader(webresp.GetResponseStream())
                            json = reader.ReadToEnd()
                        End Using
                    End Using

                    ' The body must parse as a JSON object; its top-level properties are walked in
                    ' order, and only error, success, status and campaigns are matched.
                    doc = JObject.Parse(json).Children().ToList

                    ' Reset all the variables
                    Dim strError As String = ""
                    Dim strSuccess As String = ""
                    Dim strStatus As String = ""
                    operation_code = ""
                    name = ""
                    repair_time = ""
                    customer_recall_status = ""
                    tsb_url = ""

                    For Each itm As JProperty In doc
                        itm.CreateReader()

                        If itm.Name = "error" Then
                            strError = itm.Value
                        ElseIf itm.Name = "success" Then
                            strSuccess = itm.Value
                        ElseIf itm.Name = "status" Then
                            strStatus = itm.Value
                        ElseIf itm.Name = "campaigns" Then
                            ' Each entry is cast to JProperty; an entry of another kind throws
                            ' into the inner catch, and alerts added before it are still returned.
                            For Each array In itm.Values
                                Dim aryName As String = DirectCast(array, JProperty).Name
                                Dim arrayReader As JTokenReader = DirectCast(array, JProperty).CreateReader()

                                ' Reset all the variables
                                operation_code = ""
                                ' Cleared for each campaign so a field missing from one campaign
                                ' never inherits the previous campaign's value.
                                name = ""
                                repair_time = ""
                                customer_recall_status = ""
                                tsb_url = ""

                                For Each data In array.Values()
                                    Dim oProp As JProperty = DirectCast(data, JProperty)
                                    Dim propReader As JTokenReader = oProp.CreateReader()

                                    ' Unrecognised property names are ignored; if a name repeats,
                                    ' its last value wins.
                                    If oProp.Name = "operation_code" Then
                                        operation_code = oProp.Value
                                    ElseIf oProp.Name = "name" Then
                                        name = oProp.Value
                                    ElseIf oProp.Name = "repair_time" Then
                                        repair_time = oProp.Value
                                    ElseIf oProp.Name = "customer_recall_status" Then
                                        customer_recall_status = oProp.Value
                                    ElseIf oProp.Name = "tsb_url" Then
                                        tsb_url = oProp.Value
                                    End If
                                Next

                                ' Example: code X1, name Brake check and status OPEN is added, but
                                ' the same campaign with status COMPLETE, or with an empty name,
                                ' is dropped; the COMPLETE test is case-sensitive.
                                If operation_code <> "" And name <> "" And customer_recall_status <> "COMPLETE" Then
                                    ' Add this to the list
                                    Dim newrec As New FieldServiceAlerts With {
                                            .Code1 = operation_code,
                                            .Desc1 = name,
                                            .Time1 = repair_time,
                                            .RecallStatus1 = customer_recall_status,
                                            .Url1 = tsb_url
                                    }
                                    result.Add(newrec)

                                End If
                            Next
                        End If
                    Next

                    _dms.PleaseWaitClear()
                Catch ex As Exception
                    _dms.PleaseWaitClear()
                    ' Web and parse failures are reported but not rethrown; the outer catch only
                    ' sees failures of the DMS lookup.
                    _lastError = ex.Message
                    RaiseEvent ErrorOccurrance(_lastError)
                End Try

            End If
        Catch ex As Exception
            _lastError = ex.Message
            RaiseEvent ErrorOccurrance(_lastError)
        End Try
        Return result
    End Function
    ''' <summary>
    ''' Runs only the QualaVel lookup, without the web call. Returns True when a non-empty
    ''' vehicle record came back.
    ''' </summary>
    Public Function GetVehicle(ByVal VehicleID As String, ByVal RegNumber As String) As Boolean

        ' Runs the same DMS lookup as the start of GetAlerts, so calling either one refreshes
        ' VehicleDetails.
        _vehicleDetailsChecked = String.Empty

        Try
            ' Set the vehicle details if we have them or not
            _dms.CreateRecordOnly("vehicleid")
            _dms.CreateRecordOnly("vehicledets")

            _dms.data("vehicleid", 1, 0, 0) = VehicleID
            _dms.data("vehicleid", 2, 0, 0) = RegNumber
            _dms.record("vehicledets") = _dms.CallProg("WIN.FSA.GET.VEHICLE", _dms.record("vehicleid"))
            _vehicleDetailsChecked = _dms.record("vehicledets").StringVal

        Catch ex As Exception
            _lastError = ex.Message
            RaiseEvent ErrorOccurrance(_lastError)
        End Try
        ' The cached string is still empty after an exception in the lookup, which gives False.
        Return _vehicleDetailsChecked <> ""
    End Function

End Class
