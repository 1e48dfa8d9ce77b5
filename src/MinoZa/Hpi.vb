' Looks up vehicle details for a registration and keeps the outcome in named records of one shared
' clsDmsData store, mainly "HpiCheck", with the ActiveHpiCheck flag marking whether the last
' lookup succeeded. The constructor loads the PARAMETERS item EXPERIAN.CDC into "HpiParam" and
' derives the enabled, mandatory, SolvaTix and provenance flags that steer later calls. HpiCheck
' and DescriptiveCheck choose between a provenance program, Experian, SolvaTix and host HPI
' programs. BuildCustomerRecord and RecheckVehicle then turn whatever "HpiCheck" (and, for
' SolvaTix, "DmsVehSvc") holds into a customer vehicle record, so a lookup must run first. The
' valuation functions call the QualaVel web service directly and split its delimited reply.
Imports System.ComponentModel
Imports System.Threading
Imports DmsObjects
Imports DorleVo.clsDmsData
Imports System.IO
Imports PrideRel
Imports MinoZa.vrm2

Public Class Hpi : Implements IDisposable

    Private Enum HpiType
        Hpi = 1
        HpiCap = 2
        HpiCapMileage = 3
        HpiCapMileageCert = 4
        HpiMileage = 5
        Descriptive = 6

    End Enum

    ''' <summary>
    ''' Every method reads and writes named records here ("HpiParam", "HpiCheck", "DmsVehSvc",
    ''' "Result"), so these record names are the state passed between methods and between calls.
    ''' </summary>
    Private ReadOnly _dms As DorleVo.clsDmsData
    ''' <summary>
    ''' Its BranchNo picks per-branch parameter values, and its licences decide whether HpiCheck
    ''' takes the provenance route.
    ''' </summary>
    Private dmsuser As User = New DmsObjects.User(False)
    Private _vrm2 As Boolean = False
    Private _nvcCodes As Boolean = False
    Private _nvcSys As String = String.Empty
    ''' <summary>
    ''' Holds the last VehicleIdentity whose Identify succeeded; it is exposed by QualaVelData and
    ''' disposed with this object.
    ''' </summary>
    Private _vrm2Data As VehicleIdentity
    Private _vrm2settings As QualaVelWebServiceSettings
    Private _isExperian As Boolean = False
    ''' <summary>
    ''' Created at the end of the constructor's Try, so it stays Nothing if reading parameters
    ''' throws first.
    ''' </summary>
    Private ReadOnly _experian As Experian
    ''' <summary>
    ''' Set when "HpiParam" attribute 2 is non-empty; it makes tDisplayHpi open the Experian display
    ''' instead of the HPI record.
    ''' </summary>
    Private allowProvenance As Boolean = False
    ''' <summary>
    ''' Outcome of the last lookup, read by HpiSuccessful, BuildCustomerRecord and tDisplayHpi; any
    ''' path that exits or throws before setting it leaves it unchanged.
    ''' </summary>
    Private ActiveHpiCheck As Boolean = False
    Private _disposed As Boolean = False
    ''' <summary>
    ''' Guards Dispose(Boolean) so the owned objects are released at most once.
    ''' </summary>
    Private disposedValue As Boolean

    ' Implement IDisposable.
    Protected Overridable Sub Dispose(disposing As Boolean)
        ' Errors while releasing are swallowed and disposedValue is still set afterwards, so a
        ' second Dispose call does not retry a failed release.
        Try
            If Not Me.disposedValue Then
                If disposing Then

                    ' Null-conditional calls skip any object that was never created; the settings
                    ' object is whichever one VrmSettings created or was given.
                    _experian?.Dispose()
                    _vrm2settings?.Dispose()
                    _vrm2Data?.Dispose()

                End If
            End If
        Catch ex As Exception

        End Try
        Me.disposedValue = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
    End Sub

    ''' <summary>
    ''' Appends a timestamped line only when the log file already exists and never creates the file;
    ''' any failure is swallowed, so logging cannot throw into the caller.
    ''' </summary>
    Private Sub WriteDiagnostics(err As String)

        Try

            Dim diag As String = Date.Now.ToShortDateString & " - " & Date.Now.ToShortTimeString & " [MinoZa.vb Functions] : " & err

            If File.Exists(LogFile()) Then

                Using sw As StreamWriter = File.AppendText(LogFile())
                    sw.WriteLine(diag)
                End Using

            End If

        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Any exception is logged and leaves the flags at their False defaults, so a missing or
    ''' unreadable parameter record disables HPI rather than failing construction.
    ''' </summary>
    Public Sub New()

        ' The cross-thread setting is shared, so it switches off the check for every control in
        ' the process; DisplayHpi opens forms on a separate thread.
        Try

            ' Prevents cross thread access error
            Control.CheckForIllegalCrossThreadCalls = False

            ' Create data object for the HPI Module
            _dms = New DorleVo.clsDmsData

            ' Create a record for the HPI codes, directly from the system
            _dms.createrecord("HpiParam", "PARAMETERS", "EXPERIAN.CDC", DorleVo.clsDmsData.ReadAction.FILE_READ_NO_FORMATTING)

            ' "none" in any letter case, or an empty value, disables HPI; both comparisons run
            ' because Or does not short-circuit.
            If _dms.get_data("HpiParam", 1, 0, 0).ToUpper = "NONE" Or _dms.get_data("HpiParam", 1, 0, 0) = "" Then
                _HpiEnabled = False
            Else
                _HpiEnabled = True
            End If

            ' The mandatory flag is per branch, with the user's BranchNo as the value position
            ' within attribute 6; branch 3 reads attribute 6, value 3, and only "1" counts.
            If _dms.get_data("HpiParam", dmsuser.BranchNo, 6, 0) = "1" Then
                _HpiMandatory = True
            Else
                _HpiMandatory = False
            End If

            ' This compare is case-sensitive, so only the lower-case "solvatix" selects the
            ' SolvaTix route.
            If _dms.get_data("HpiParam", 1, 1, 0) = "solvatix" Then
                _Solvatix = True
            Else
                _Solvatix = False
            End If

            ' Attribute 2 is the same field that sends HpiCheck down the Experian route, and any
            ' non-empty content turns on the Experian display in tDisplayHpi.
            allowProvenance = _dms.get_data("HpiParam", 2, 0, 0) <> ""

            ' Create Experian object
            _experian = New Experian

        Catch ex As Exception

            WriteDiagnostics("MinoZa.Hpi.New - Error: " & ex.Message)

        End Try

    End Sub

    Public ReadOnly Property HpiMandatory As Boolean
        Get
            Return _HpiMandatory
        End Get
    End Property


    Public ReadOnly Property HpiEnabled As Boolean
        Get
            Return _HpiEnabled
        End Get
    End Property

    Public ReadOnly Property AllowGlassesValuation As Boolean
        Get

            ' Re-read on every access rather than cached, so it follows the "HpiParam" record at
            ' call time; only exactly "1" in attribute 3 gives True.
            If _dms.get_data("HpiParam", 3, 0, 0) = "1" Then

                Return (True)

            End If

            Return (False)

        End Get

    End Property

    Public ReadOnly Property AllowCAPValuation As Boolean
        Get

            ' Same rule as AllowGlassesValuation, using attribute 4.
            If _dms.get_data("HpiParam", 4, 0, 0) = "1" Then

                Return (True)

            End If

            Return (False)

        End Get

    End Property

    Private _HpiMandatory As Boolean = False

    Private _HpiEnabled As Boolean = False

    Private _Solvatix As Boolean = False

    Public ReadOnly Property Solvatix As Boolean
        Get
            Return _Solvatix
        End Get
    End Property


    ''' <summary>
    ''' The routes are tried in a fixed order: a provenance licence, then Experian (HpiParam
    ''' attribute 2 set), then SolvaTix, then HPI. The first that applies decides the result.
    ''' </summary>
    Public Function HpiCheck(RegNo As String, VinNo As String, Optional miles As String = "0") As Boolean

        ' Provenance route: attribute 1 carries the registration and attribute 2 the mileage to
        ' the host program, whose reply replaces "Result"; True is returned whatever the reply
        ' holds.
        If dmsuser.HasLicence("PROVENANCE") Then

            _dms.CreateRecordOnly("Result")
            _dms.set_data("Result", 1, 0, 0, RegNo)
            _dms.set_data("Result", 2, 0, 0, miles)

            _dms.set_record("Result", _dms.CallProg("WIN.PROVENANCE.LOOKUP", _dms.get_record("Result")))
            Return (True)

        Else

            ' Parameters are reloaded into a separate "Hpi" record on each call, so this route
            ' choice follows the current parameter file, unlike the flags cached by the
            ' constructor.
            _dms.createrecord("Hpi", "PARAMETERS", "EXPERIAN.CDC", DorleVo.clsDmsData.ReadAction.FILE_READ_NO_FORMATTING)

            If _dms.get_data("Hpi", 2, 0, 0) <> "" Then

                _dms.PleaseWait("Processing Experian AutoCheck")

                Try

                    ' Attribute 2 values 1 and 2 are passed to AutoCheck; exceptions are swallowed
                    ' so the wait message is still cleared.
                    HpiCheck = _experian.AutoCheck(RegNo, _dms.get_data("Hpi", 2, 1, 0), _dms.get_data("Hpi", 2, 2, 0))

                Catch

                End Try

                _dms.PleaseWaitClear()

                ' The Experian route reports True even when AutoCheck returned False or threw,
                ' because this Return overrides the value assigned above.
                Return (True)

            Else

                ' The SolvaTix route returns the flag that DescriptiveCheck leaves behind; if HPI
                ' is disabled, DescriptiveCheck exits at once and the previous flag value is
                ' returned.
                If Solvatix = True Then

                    DescriptiveCheck(RegNo)

                    Return ActiveHpiCheck

                Else

                    ' HPi Initiated
                    RetrieveHPI(RegNo) ' Results regardless Returned in 'HpiCheck'

                    ' A stored check for this registration can be reused, and its date comes from
                    ' attribute 17, value 12; answering No falls through to a fresh check in the
                    ' form.
                    If _dms.get_data("HpiCheck", 1, 0, 0) <> "" Then

                        If DmsMsgbox("Use HPI Check carried out on " & _dms.get_data("HpiCheck", 17, 12, 0) & "?", MsgBoxStyle.YesNo, "H.P.I. Check") = MsgBoxResult.Yes Then
                            ActiveHpiCheck = True
                            Return (True)
                        End If

                    End If

                    Dim hpiForm As New frmHpiCheck

                    hpiForm.ShowDialog()

                    ' Only on OK does the form's HpiResult replace "HpiCheck"; any other result
                    ' returns False and leaves whatever RetrieveHPI loaded.
                    If hpiForm.DialogResult = DialogResult.OK Then

                        _dms.createrecord("HpiCheck", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.NEW_RECORD)
                        _dms.set_record("HpiCheck", hpiForm.HpiResult)

                        ' Events are suppressed while trimming so bound controls are not refreshed
                        ' 49 times, then they are refreshed once.
                        _dms.NoEvents = True

                        ' Attribute 1 is deleted 49 times over, the same trimming DescriptiveCheck
                        ' and RetrieveHPI apply; DescriptiveCheck only does it when attribute 50
                        ' holds data, and success is then read from attribute 1.
                        For n As Integer = 1 To 49
                            _dms.Delete("HpiCheck", 1, 0, 0)
                        Next

                        _dms.NoEvents = False
                        _dms.RefreshControls()
                        ActiveHpiCheck = True

                        hpiForm.Dispose()
                        hpiForm = Nothing

                        Return True

                    Else

                        Return False

                    End If

                End If

            End If

        End If

    End Function

    Public Sub HpiTest()

        ' Using disposes the modal test form once it closes.
        Using testForm As New frmHpiTestInterface

            testForm.ShowDialog()

        End Using

    End Sub

    Public Sub setupProvenance()

        Dim setup As New frmSetupProvenance

        setup.ShowDialog()

    End Sub

    Public Sub DescriptiveCheck(RegNo As String, Optional GetNvc As Boolean = False, Optional PleaseWait As Boolean = True)
        ' The purpose of this routine is to take a VRM and extract basic veh
        ' white data.
        ' If the lookup fails, a pseudo record is built

        Try

            ' Exits without touching ActiveHpiCheck or showing the wait message, so callers see
            ' the previous lookup's result.
            If HpiEnabled = False Then Exit Sub
            If PleaseWait Then _dms.PleaseWait("Retrieving VRM Details")

            If _isExperian Then

                ActiveHpiCheck = _experian.DescriptiveCheck(RegNo)

            Else

                ' SolvaTix has two sub-routes: the extended identity lookup when _vrm2 is set, and
                ' otherwise the host program through RetrieveSolvaTix.
                If Solvatix Then
                    ' SolvaTix
                    ' Only returns codes if asked for AFTER the descriptive check
                    If _vrm2 = True Then

                        ' *** VRM2 Call ***
                        If _nvcCodes And GetNvc Then
                            ' Code lookups need both _nvcCodes and GetNvc; the version is Cap
                            ' unless _nvcSys is exactly "GLASS", which selects ETG, and without
                            ' both flags the Standard version is used.
                            Dim carwebver As VehicleIdentity.SolvaTixVer = VehicleIdentity.SolvaTixVer.Cap
                            If _nvcSys = "GLASS" Then
                                carwebver = VehicleIdentity.SolvaTixVer.ETG
                            End If

                            If RetrieveExtendedSolvaTix(RegNo, carwebver) Then
                                ActiveHpiCheck = True
                            Else
                                ActiveHpiCheck = False
                            End If
                        Else
                            If RetrieveExtendedSolvaTix(RegNo, VehicleIdentity.SolvaTixVer.Standard) Then
                                ActiveHpiCheck = True
                            Else
                                ActiveHpiCheck = False
                            End If
                        End If

                    Else
                        ' *** Solvatix Call ***
                        If RetrieveSolvaTix(RegNo) Then
                            ActiveHpiCheck = True
                        Else
                            ActiveHpiCheck = False
                        End If

                    End If

                Else

                    ' HPI route: a stored check is tried first, and if the user accepts it the
                    ' method returns with that record in place and makes no new request.
                    RetrieveHPI(RegNo)
                    If ActiveHpiCheck Then
                        ' Ask the user if this data is valid
                        If DmsMsgbox("VRM Details available on file, use these details?", MsgBoxStyle.YesNo, "VRM Check") = vbYes Then
                            ' Update startup Registration Details
                            _dms.NoEvents = False
                            _dms.RefreshControls()
                            _dms.PleaseWaitClear()
                            Exit Sub
                        End If
                    End If

                    ' Create a 'pseudo' record of all data.
                    _dms.createrecord("HpiCheck", "PARAMETERS", "JUNK", DorleVo.clsDmsData.ReadAction.NEW_RECORD)
                    ' The pseudo record carries the registration in attribute 1 and 6 in attribute
                    ' 5, the same number as HpiType.Descriptive, and it is the input for the host
                    ' program.
                    _dms.set_data("HpiCheck", 1, 0, 0, RegNo)
                    _dms.set_data("HpiCheck", 5, 0, 0, 6)

                    ' "NEW.HPI" holds a per-branch switch in attribute 1 at the user's BranchNo;
                    ' only "1" tries the client-side MinoZaV2 request, and anything else uses
                    ' WIN.HPI.CHECK.
                    _dms.createrecord("newhpi", "PARAMETERS", "NEW.HPI", DorleVo.clsDmsData.ReadAction.FILE_READ)

                    If _dms.get_data("newhpi", 1, dmsuser.BranchNo, 0) = "1" Then

                        LogError("MinoZa.Hpi - Attempting to use client based HPI functions...")

                        ' Replacing the OLD DMS call.
                        Dim hpiV2 As New MinoZaV2

                        If hpiV2.Parameters.Active Then

                            ' We have a new client side call!!
                            LogError("MinoZa.Hpi - PARAMS are Active!")
                            ' Uses the first product code of the descriptive-only list and a fresh
                            ' reference number from MinoZaV2.
                            Dim prod As String = hpiV2.HpiCodeList(MinoZaV2.HpiType.DescriptiveOnly)(0)
                            Dim ref As String = hpiV2.GetNextHpiNumber

                            LogError("MinoZa.Hpi - HPI reference number: " & ref)

                            Dim request As New MinoZaV2.HpiQueueItem

                            request.RegNumber = RegNo
                            request.HPINumber = ref
                            request.Product = prod
                            request.Xml = hpiV2.Parameters.AsXML
                            request.Mode = hpiV2.Mode

                            ' The returned XML is only tested for length here: a non-empty reply
                            ' makes WIN.HPI.V2.DATA build "HpiCheck" from the reference number and
                            ' registration, while an empty one falls back to WIN.HPI.CHECK.
                            Dim xml As String = DirectCast(hpiV2.HpiQuery(request, MinoZaV2.ReturnType.String), String)

                            LogError("MinoZa.Hpi - XML returned: " & xml)

                            If xml.Length > 0 Then

                                _dms.CreateRecordOnly("hpitemp")
                                _dms.set_data("hpitemp", 1, 0, 0, request.HPINumber)
                                _dms.set_data("hpitemp", 2, 0, 0, request.RegNumber)
                                _dms.set_record("HpiCheck", _dms.CallProg("WIN.HPI.V2.DATA", _dms.get_record("hpitemp")))

                            Else

                                ' Use the old method
                                _dms.set_record("HpiCheck", _dms.CallProg("WIN.HPI.CHECK", _dms.get_record("HpiCheck")))

                            End If

                        Else

                            ' Use the old method
                            _dms.set_record("HpiCheck", _dms.CallProg("WIN.HPI.CHECK", _dms.get_record("HpiCheck")))

                        End If

                    Else

                        _dms.set_record("HpiCheck", _dms.CallProg("WIN.HPI.CHECK", _dms.get_record("HpiCheck")))

                    End If

                    ' Success is judged by attribute 50 being filled before trimming; when
                    ' attribute 50 is empty the lookup is marked failed and the untrimmed record
                    ' stays in "HpiCheck".
                    If _dms.get_data("HpiCheck", 50, 0, 0) <> "" Then

                        ActiveHpiCheck = True
                        _dms.NoEvents = True

                        For n As Integer = 1 To 49
                            _dms.Delete("HpiCheck", 1, 0, 0)
                        Next

                        _dms.NoEvents = False
                        _dms.RefreshControls()
                    Else

                        ActiveHpiCheck = False

                    End If

                End If

            End If
        Catch ex As Exception
            ' Don't care!
        End Try

    End Sub

    Public Property VrmSettings As QualaVelWebServiceSettings
        Get
            ' Created on first read, so callers always get an object; setting a new one does not
            ' dispose the previous one, and Dispose releases only the current one.
            If _vrm2settings Is Nothing Then
                _vrm2settings = New QualaVelWebServiceSettings()
            End If
            Return _vrm2settings
        End Get
        Set(value As QualaVelWebServiceSettings)
            _vrm2settings = value
        End Set
    End Property

    Public Sub UpdateVrmSettings()
        ' Does nothing when settings were never read or set, so it never forces their creation.
        If _vrm2settings IsNot Nothing Then _vrm2settings.UpdateDatabaseCounts()
    End Sub

    ''' <summary>
    ''' Parses text in day/month/year order into a midnight DateTime and returns Date.MinValue for
    ''' anything it cannot use.
    ''' </summary>
    Private Function MakeDateFromString(DateIn As String) As DateTime

        Try

            ' Only input starting with "/" is skipped here; text with no "/" splits into one part
            ' and ends at Date.MinValue below.
            If DateIn.IndexOf("/") <> 0 Then

                Dim DateArray As String() = DateIn.Split("/")

                Try

                    ' Exactly three parts are needed; non-numeric parts, or an impossible day such
                    ' as 31 in month 2, throw inside the inner Try and give Date.MinValue.
                    If DateArray.Length = 3 Then

                        Dim iDay As Integer = CType(DateArray(0), Integer)
                        Dim iMonth As Integer = CType(DateArray(1), Integer)
                        Dim iYear As Integer = CType(DateArray(2), Integer)

                        Return New DateTime(iYear, iMonth, iDay, 0, 0, 0)

                    End If

                Catch

                End Try

            End If

            Return Date.MinValue

        Catch ex As Exception
            ' Reached for Nothing input, which fails before any check.
            WriteDiagnostics("MinoZa.Hpi.MakeDateFromString - Error: " & ex.Message)
            Return Date.MinValue
        End Try

    End Function

    Public Function VehicleValuation(CodeNo As String, RegDate As String, DateFrom As String, Mileage As String, Sys As QualaVelWebService.SolvaTixVersions, Optional LowMiles As Boolean = False) As String()

        ' codeno should be an array of codes - One for each system
        ' that we wish to cater for, glasses, kerbstone, metroquip
        ' we go round these calling up cap till we get a response
        ' restructure the response into a delimited array which we can return 
        ' Only do so for the required R.Value, tradein, private sale and retail

        ' Sys will tell us which variation we are expecting

        Try

            ' Experian valuations are not handled here, so an empty array is returned.
            If _isExperian Then

                Return (New String() {})

            Else

                Dim service As New QualaVelWebService.QualaVelService
                ' Unparseable dates arrive as Date.MinValue and are passed to the service
                ' unchanged.
                Dim iReg As DateTime = MakeDateFromString(RegDate)
                Dim idate As DateTime = MakeDateFromString(DateFrom)

                Dim imile As Integer = 0
                Dim Results As String = String.Empty

                ' Disabled HPI gives an empty array here, whereas LcvValuation returns Nothing in
                ' the same case.
                If HpiEnabled = False Then

                    Return (New String() {})

                End If

                Try

                    ' A non-numeric mileage throws here and skips both service calls and the
                    ' wait-clear; Results stays String.Empty, so the caller gets one empty element
                    ' after the split.
                    imile = Integer.Parse(Mileage)

                    _dms.PleaseWait("Retrieving Vehicle Valuation Details")

                    ' An empty CodeNo, or a Sys other than CapNetwork and EuroTaxGlass, also
                    ' leaves Results empty and produces a single empty element rather than an
                    ' error array.
                    If CodeNo.Length > 0 And Sys = QualaVelWebService.SolvaTixVersions.CapNetwork Then

                        ' The last argument False marks a car valuation; LcvValuation passes True
                        ' to the same call.
                        Results = service.CapNetworkValuation(CodeNo, 0, iReg, idate, imile, False)

                    End If

                    If CodeNo.Length > 0 And Sys = QualaVelWebService.SolvaTixVersions.EuroTaxGlass Then

                        Results = service.EtgVehicleValuation(CodeNo, iReg, idate, LowMiles)

                    End If

                    _dms.PleaseWaitClear()

                Catch

                End Try

                ' Only a Nothing reply from the service reaches the error branch; for EuroTaxGlass
                ' the raw response XML follows "Error" so callers can show it.
                If Results IsNot Nothing Then

                    Return (Results.Split(AM))

                Else

                    If Sys = QualaVelWebService.SolvaTixVersions.EuroTaxGlass Then

                        Return New String() {"Error", service.EtgResponseXml.ToString}

                    End If

                    Return (New String() {"Error retrieving CAP Valuation"})

                End If

            End If

        Catch ex As Exception
            WriteDiagnostics("MinoZa.Hpi.VehicleValuation - Error: " & ex.Message)
            ' Returns Nothing, unlike the empty and error arrays above, so callers must test for
            ' it.
            Return (Nothing)
        End Try

    End Function

    ''' <summary>
    ''' Mirrors VehicleValuation for LCVs, except that it has no Experian check, returns Nothing
    ''' when HPI is disabled, and asks CapNetworkValuation for the LCV variant.
    ''' </summary>
    Public Function LcvValuation(CodeNo As String, RegDate As String, DateFrom As String, Mileage As String, Sys As QualaVelWebService.SolvaTixVersions, Optional LowMiles As Boolean = False) As String()

        ' codeno should be an array of codes - One for each system
        ' that we wish to cater for, glasses, kerbstone, metroquip
        ' we go round these calling up cap till we get a response
        ' restructure the response into a delimited array which we can return 
        ' Only do so for the required R.Value, tradein, private sale and retail

        ' Sys will tell us which variation we are expecting

        Try
            Dim service As New QualaVelWebService.QualaVelService
            Dim iReg As DateTime = MakeDateFromString(RegDate)
            Dim idate As DateTime = MakeDateFromString(DateFrom)

            Dim imile As Integer = 0
            Dim Results As String = String.Empty

            If HpiEnabled = False Then

                Return (Nothing)

            End If

            Try

                ' A non-numeric mileage skips the service calls and the wait-clear and leaves
                ' Results empty, which splits into one empty element.
                imile = Integer.Parse(Mileage)

                _dms.PleaseWait("Retrieving LCV Valuation Details")

                If CodeNo.Length > 0 And Sys = QualaVelWebService.SolvaTixVersions.CapNetwork Then

                    ' True here selects the LCV valuation from CapNetworkValuation.
                    Results = service.CapNetworkValuation(CodeNo, 0, iReg, idate, imile, True)

                End If

                If CodeNo.Length > 0 And Sys = QualaVelWebService.SolvaTixVersions.EuroTaxGlass Then

                    Results = service.EtgVehicleValuation(CodeNo, iReg, idate, LowMiles)

                End If

                _dms.PleaseWaitClear()

            Catch

            End Try

            If Results IsNot Nothing Then

                Return (Results.Split(AM))

            Else

                If Sys = QualaVelWebService.SolvaTixVersions.EuroTaxGlass Then

                    Return New String() {"Error", service.EtgResponseXml.ToString}

                End If

                Return (New String() {"Error retrieving CAP Valuation"})

            End If

        Catch ex As Exception
            WriteDiagnostics("MinoZa.Hpi.LcvValuation - Error: " & ex.Message)
            ' Returned for unexpected errors, so callers must handle Nothing as well as the error
            ' arrays.
            Return (Nothing)
        End Try

    End Function

    ''' <summary>
    ''' Runs on the thread that DisplayHpi starts, not on the caller's thread.
    ''' </summary>
    Private Sub tDisplayHpi(RegNo As String)

        Try

            ' With provenance and HPI enabled, the Experian display is shown for the registration;
            ' otherwise the stored "HpiCheck" record is shown only after a successful lookup, and
            ' nothing appears when there was none.
            If allowProvenance And HpiEnabled Then

                Using display As New frmDisplayExperian(RegNo)
                    display.ShowDialog()
                End Using

            Else

                If ActiveHpiCheck Then

                    Using HPICheckForm As New frmHpiDisplay(_dms.get_record("HpiCheck"))
                        HPICheckForm.ShowDialog()
                    End Using

                End If

            End If

        Catch ex As Exception
            WriteDiagnostics("MinoZa.Hpi.DisplayHpi - Error: " & ex.Message)
        End Try

    End Sub

    Public Sub DisplayHpi(RegNo As String)

        Try

            ' The Object passed to Start is converted to the String parameter of tDisplayHpi.
            Dim t As New Thread(AddressOf tDisplayHpi)

            ' Windows Forms dialogs need a single-threaded apartment, and the state must be set
            ' before Start; the call returns at once without waiting for the dialog.
            t.SetApartmentState(ApartmentState.STA)
            t.Start(RegNo)

        Catch ex As Exception
            WriteDiagnostics("MinoZa.Hpi.DisplayHpi - Error: " & ex.Message)
        End Try

    End Sub

    Public Sub RetrieveHPI(RegNo As String)

        ' Reads a previously stored check for the VRM

        Try

            ' The stored check is keyed by "CHECK." plus the registration, so registration "XYZ"
            ' reads item CHECK.XYZ.
            _dms.createrecord("HpiCheck", "VEHICLES.SALESMEN.DEALS,CDC.SEND.DATA", "CHECK." & RegNo, DorleVo.clsDmsData.ReadAction.FILE_READ)
            _dms.NoEvents = True

            ' The inner Try lets a short record survive failed deletions, so the success test
            ' below still runs.
            Try
                For n As Integer = 1 To 49
                    _dms.Delete("HpiCheck", 1, 0, 0)
                Next

            Catch
            End Try

            _dms.NoEvents = False
            _dms.RefreshControls()

            ' A non-empty attribute 1 after trimming counts as a stored check, and the flag is
            ' overwritten either way.
            If _dms.get_data("HpiCheck", 1, 0, 0) <> "" Then
                ActiveHpiCheck = True
            Else
                ActiveHpiCheck = False
            End If

        Catch ex As Exception
            WriteDiagnostics("MinoZa.Hpi.RetrieveHPI - Error: " & ex.Message)
        End Try

    End Sub

    Public Function RetrieveExtendedSolvaTix(RegNo As String, Version As VehicleIdentity.SolvaTixVer) As Boolean

        Try

            ' The SolvaTix account value is read from HpiParam attribute 1, value 2.
            Dim veh As New VehicleIdentity(RegNo, _dms.get_data("HpiParam", 1, 2, 0), dmsuser.StaffName, _dms)

            ' On failure nothing is written, so "HpiCheck", "DmsVehSvc" and QualaVelData keep
            ' their previous contents.
            If veh.Identify(Version) Then

                ' The identity object is kept only on success, so QualaVelData keeps the
                ' last successful lookup.
                _vrm2Data = veh
                _dms.CreateRecordOnly("HpiCheck")
                _dms.CreateRecordOnly("DmsVehSvc")

                With veh.Vehicle

                    ' Setting StringVal replaces the whole "HpiCheck" record with the standard
                    ' data; "DmsVehSvc" attributes 2 to 4 take the extended, Glass and Cap code
                    ' strings, which BuildCustomerRecord copies into attributes 75 to 77.
                    _dms.get_record("HpiCheck").StringVal = .SolvaTixStandardStringVal
                    _dms.set_data("DmsVehSvc", 2, 0, 0, .SolvaTixExtendedStringVal)
                    _dms.set_data("DmsVehSvc", 3, 0, 0, .GlassCodesStringVal)
                    _dms.set_data("DmsVehSvc", 4, 0, 0, .CapCodesStringVal)

                End With

                Return True

            Else
                Return False
            End If

        Catch ex As Exception
            WriteDiagnostics("MinoZa.Hpi.RetrieveExtendedSolvaTix - Error: " & ex.Message)
            Return False
        End Try

    End Function

    Public ReadOnly Property QualaVelData As VehicleIdentity
        Get
            ' Nothing until a RetrieveExtendedSolvaTix call succeeds.
            Return _vrm2Data
        End Get
    End Property

    Public Function RetrieveSolvaTix(RegNo As String) As Boolean

        Try

            _dms.CreateRecordOnly("tmp")
            _dms.set_data("tmp", 1, 0, 0, RegNo)
            _dms.CreateRecordOnly("HpiCheck")
            ' "HpiCheck" is created empty and then replaced by the host program's reply to a
            ' record holding only the registration.
            _dms.set_record("HpiCheck", _dms.CallProg("WIN.SOLVATIX.RETRIEVE", _dms.get_record("tmp")))

            ' Only the exact text "ERROR" in attribute 1 counts as failure, so an empty reply is
            ' reported as success.
            If _dms.get_data("HpiCheck", 1, 0, 0) <> "ERROR" Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            WriteDiagnostics("MinoZa.Hpi.RetrieveSolvaTix - Error: " & ex.Message)
            Return False
        End Try

    End Function


    Public Function BuildCustomerRecord(CustomerId As String) As DynamicArray

        '       This treats the last HPI or raw CarData request, using 
        '       these details to build a vehicle record, 
        '       to be stored against the customer.

        '       WIN.HPI.CREATE.CUSTOMER

        Try

            ' An empty record is returned when no lookup succeeded and Nothing after an exception,
            ' so callers must handle both.
            If ActiveHpiCheck = False Then

                'Something has gone a little wrong
                Return New DynamicArray

            End If

            ' Experian route: the descriptive record, tagged with the customer id in attribute
            ' 100, is converted by the same host program as SolvaTix, and the Experian extended
            ' info goes into attribute 75.
            If _isExperian Then ' Experian

                _dms.CreateRecordOnly("HpiCheck")
                _dms.get_record("HpiCheck").StringVal = _experian.DescriptiveRecord
                _dms.set_data("HpiCheck", 100, 0, 0, CustomerId)

                ' Uses Experian data (HpiCheck) to build Vehicle Registration Record
                _dms.CreateRecordOnly("tmpVehicle")
                _dms.set_record("tmpVehicle", _dms.CallProg("WIN.SOLVATIX.CREATE.VEHICLE.RECORD", _dms.get_record("HpiCheck")))
                _dms.set_data("tmpVehicle", 75, 0, 0, _experian.ExtendedInfo)

                Return _dms.get_record("tmpVehicle")

            Else

                If Solvatix Then

                    ' SolvaTix route: the customer id is written into "HpiCheck" itself, and the
                    ' record named CustomersVehiclesItem is reused if it already exists.
                    _dms.set_data("HpiCheck", 100, 0, 0, CustomerId)

                    ' Use the solvatix interface call
                    Dim id As String = "CustomersVehiclesItem"
                    If _dms.RecordExists(id) = False Then _dms.CreateRecordOnly(id)
                    _dms.set_record(id, _dms.CallProg("WIN.SOLVATIX.CREATE.VEHICLE.RECORD", _dms.get_record("HpiCheck")))
                    ' Attributes 75 to 77 come from "DmsVehSvc", which only
                    ' RetrieveExtendedSolvaTix fills.
                    _dms.set_data(id, 75, 0, 0, _dms.get_data("DmsVehSvc", 2, 0, 0))
                    _dms.set_data(id, 76, 0, 0, _dms.get_data("DmsVehSvc", 3, 0, 0))
                    _dms.set_data(id, 77, 0, 0, _dms.get_data("DmsVehSvc", 4, 0, 0))

                    Return _dms.get_record(id)

                Else

                    Dim dNewRec As New DynamicArray
                    ' HPI
                    dNewRec = _dms.get_record("HpiCheck")
                    ' HPI route: the customer id goes into attribute 100, and the host program
                    ' WIN.HPI.CREATE.CUSTOMER returns the record.
                    dNewRec.Replace(100, CustomerId)

                    ' Update local database
                    Return _dms.CallProg("WIN.HPI.CREATE.CUSTOMER", dNewRec)

                End If

            End If

        Catch ex As Exception
            WriteDiagnostics("MinoZa.Hpi.BuildCustomerRecord - Error: " & ex.Message)
            Return Nothing
        End Try

    End Function

    Public ReadOnly Property GetHpiData As DynamicArray
        Get
            ' Returns the local record, as last read by the HpiCheck routine above
            ' Useful as a template, when creating a record in the main PLM
            Return _dms.get_record("HpiCheck")
        End Get
    End Property


    Public ReadOnly Property HpiSuccessful As Boolean
        Get
            ' Returns the last activity of the DescriptiveCheck as a simple true/false
            Return ActiveHpiCheck
        End Get
    End Property

    Public Function RecheckVehicle(CustomerId As String, RegNo As String) As Boolean

        ' The customer's vehicle record is opened with a locking read, which WriteRecord later
        ' writes back; the descriptive check may reuse a stored check after asking the user.
        Try

            ' Get vehicle record
            _dms.createrecord("Vehicle", "CUSTOMERS.VEHICLES", CustomerId, DorleVo.clsDmsData.ReadAction.LOCKING_WRITE)

            ' Request here will check the local database first
            DescriptiveCheck(RegNo)

            If HpiSuccessful Then

                ' The whole vehicle record is replaced by the one built from the fresh lookup.
                _dms.set_record("Vehicle", BuildCustomerRecord(CustomerId))

            Else

                ' On failure the user is told and False is returned before anything is written.
                DmsMsgbox("VRM Check Unsuccessful!", vbExclamation, "VRM Lookup")
                Return (False)

            End If

            ' Set 'last checked' data/time, and user
            Dim thisUser As User = New DmsObjects.User(False)
            ' Attribute 33 gets the current date as text, and attribute 32 gets the staff number
            ' of the user running the check.
            _dms.set_data("Vehicle", 33, 0, 0, CStr([Date]()))
            _dms.set_data("Vehicle", 32, 0, 0, thisUser.StaffNo)

            ' Write and unlock the record!
            _dms.WriteRecord("Vehicle")

            ' True only once the rebuilt record has been written.
            Return True

        Catch ex As Exception
            WriteDiagnostics("MinoZa.Hpi.RecheckVehicle - Error: " & ex.Message)
            Return (False)
        End Try

    End Function

End Class
