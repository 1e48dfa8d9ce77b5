' Moves appraisal data between the multivalue records held in dms and the form's controls, in both
' directions. Visual-check radio groups map to values of Appraisal attribute 83, and the damage
' graphic maps to attributes 79–81 through _ctlClass. Vehicle description fields are filled from
' the Enquiry, the Hpi record, multi-PX data, the extended values in attribute 112 and _vdat. Most
' methods build an AM-separated MethodText trace and log it from Finally, so a trace is written
' whether or not the work failed. SaveVisualCheck only saves when _ctlClass exists, and only
' SetUpGraphics creates it, so SetUpGraphics has to run first.
Imports System.Reflection
Imports DevExpress.XtraEditors
Imports DorleVo
Imports DorleVo.clsDmsData
Imports MinoZa
Imports PrideRel

Partial Public Class frmAppraisal
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Only the direct children of each tab page that are DmsGroupControl are disabled. Any other
    ''' control placed straight on a tab page stays enabled. Every tab page is visited, including
    ''' ones not currently shown.
    ''' </summary>
    Private Sub LockDownGroupBoxes()
        ' Used when the record is closed for editing.
        ' Quick way to set a whole tab's control to "disabled"
        Dim MethodText As String = "Enter LockDownGroupBoxes (setting UI mode to read only)"
        Dim iTab As Integer
        Dim i As Integer
        Try
            For iTab = 0 To tabAppraisal.TabPages.Count - 1
                For Each objCtl As Control In tabAppraisal.TabPages(iTab).Controls
                    If TypeOf objCtl Is DmsGroupControl Then
                        objCtl.Enabled = False
                    End If
                Next
            Next
        Catch ex As Exception
            ' The error is shown to the user as well as logged, and it is not rethrown, so the
            ' caller carries on with whatever groups were disabled before the failure.
            ShowError(ex.Message)
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, MethodBase.GetCurrentMethod.Name))
            MethodText &= AM & "Error: " & ex.Message
        Finally
            LogMemberEvents(_CLSID, "LocakDownGroupBoxes", MethodText.Split(AM))
        End Try
    End Sub

    ''' <summary>
    ''' Chooses a blueprint image and draws saved marks on it. When VehicleType is "Car" and the
    ''' secondary type is off, ImageFile stays empty and is passed to QualaVelGraphics as such.
    ''' </summary>
    Private Sub SetUpGraphics()
        Dim VehicleCo(2) As String
        Dim MethodText As String = "Enter SetUpGraphics"
        Dim ImageFile As String = ""
        Try
            VehicleCo.Initialize()
            ' Options come from attribute 202 split on VM, and they reach the graphics object
            ' through SetOptions before any marks are drawn.
            Dim Options() As String = dms.Data("Appraisal", 202).Split(VM)
            If VehicleType <> "Car" Then
                If VehicleType = "Van" Then
                    ImageFile = "vanBlueprint.png"
                Else
                    ImageFile = "vanBlueprint.png"
                End If
            End If
            ' The secondary type code in attribute 227 overrides the file picked from VehicleType.
            ' A code outside 1–14, or an empty one, leaves the earlier choice in place.
            If _showSecondayVehicleType Then
                Select Case dms.Data("Appraisal", 227)
                    Case "1"
                        ImageFile = "lwbBlueprint.png"
                    Case "2"
                        ImageFile = "carBlueprint.png"
                    Case "3"
                        ImageFile = "carBlueprint.png"
                    Case "4"
                        ImageFile = "picBlueprint.png"
                    Case "5"
                        ImageFile = "picBlueprint.png"
                    Case "6"
                        ImageFile = "smvBlueprint.png"
                    Case "7"
                        ImageFile = "swbBlueprint.png"
                    Case "8"
                        ImageFile = "ltvBlueprint.png"
                    Case "9"
                        ImageFile = "hsctBlueprint.png"
                    Case "10"
                        ImageFile = "boxBlueprint.png"
                    Case "11"
                        ImageFile = "boxBlueprint.png"
                    Case "12"
                        ImageFile = "sctBlueprint.png"
                    Case "13"
                        ImageFile = "lwbBlueprint.png"
                    Case "14"
                        ImageFile = "lwbBlueprint.png"
                End Select
            End If
            ' The graphics object is bound to pbCar and this form. _img is read right after
            ' construction and SetOptions, before DrawFromMemory runs.
            _ctlClass = New QualaVelGraphics(pbCar, Me, ImageFile)
            _ctlClass.SetOptions(Options)
            _img = pbCar.Image
            ' SaveVisualCheck writes these same three attributes in the same order, so marks saved
            ' there are redrawn here on the next load.
            VehicleCo(0) = dms.Data("Appraisal", 79)   'Vehicle Image Coordinates
            VehicleCo(1) = dms.Data("Appraisal", 80)   'Vehicle Image Coordinates
            VehicleCo(2) = dms.Data("Appraisal", 81)   'Vehicle Image Coordinates
            _ctlClass.DrawFromMemory(VehicleCo)
            MethodText &= AM & "Graphics Data: " & String.Join(AM, VehicleCo)
        Catch ex As Exception
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, MethodBase.GetCurrentMethod.Name))
            MethodText &= AM & "Error: " & ex.Message
        Finally
            LogMemberEvents(_CLSID, "SetUpGraphics", MethodText.Split(AM))
        End Try
    End Sub

    ''' <summary>
    ''' Stored values are 1-based and SelectedIndex is 0-based. A stored "1" selects index 0, and an
    ''' empty value selects index 2. A stored "3" also selects index 2, so an empty value and "3"
    ''' load the same way. There is no Try block, so a failure here reaches the caller.
    ''' </summary>
    Private Sub LoadVisualChecks()
        ' Takes the stored values of the visual checks performed and
        ' updates the radiogroup.
        If dms.Data("Appraisal", 83, 1) <> "" Then
            rdgEngine.SelectedIndex = dms.DataNumeric("Appraisal", 83, 1) - 1
        Else
            rdgEngine.SelectedIndex = 2 ' Unchecked.
        End If

        If dms.Data("Appraisal", 83, 2) <> "" Then
            rdgTransmission.SelectedIndex = dms.DataNumeric("Appraisal", 83, 2) - 1
        Else
            rdgTransmission.SelectedIndex = 2 ' Unchecked.
        End If

        If dms.Data("Appraisal", 83, 3) <> "" Then
            rdgExhaust.SelectedIndex = dms.DataNumeric("Appraisal", 83, 3) - 1
        Else
            rdgExhaust.SelectedIndex = 2 ' Unchecked.
        End If

        If dms.Data("Appraisal", 83, 4) <> "" Then
            rdgBrakes.SelectedIndex = dms.DataNumeric("Appraisal", 83, 4) - 1
        Else
            rdgBrakes.SelectedIndex = 2 ' Unchecked.
        End If

        If dms.Data("Appraisal", 83, 5) <> "" Then
            rdgTyres.SelectedIndex = dms.DataNumeric("Appraisal", 83, 5) - 1
        Else
            rdgTyres.SelectedIndex = 2 ' Unchecked.
        End If

        If dms.Data("Appraisal", 83, 6) <> "" Then
            rdgSuspension.SelectedIndex = dms.DataNumeric("Appraisal", 83, 6) - 1
        Else
            rdgSuspension.SelectedIndex = 2 ' Unchecked.
        End If

        If dms.Data("Appraisal", 83, 7) <> "" Then
            rdgElectrics.SelectedIndex = dms.DataNumeric("Appraisal", 83, 7) - 1
        Else
            rdgElectrics.SelectedIndex = 2 ' Unchecked.
        End If

        If dms.Data("Appraisal", 83, 8) <> "" Then
            rdgInterior.SelectedIndex = dms.DataNumeric("Appraisal", 83, 8) - 1
        Else
            rdgInterior.SelectedIndex = 2 ' Unchecked.
        End If
    End Sub

    ''' <summary>
    ''' Fills the ownedVehicle record from one of three sources. The Hpi record is used if it is in
    ''' memory, then the extended data in Appraisal 112, and failing both a server call.
    ''' </summary>
    Private Sub PopulateVehicleData()
        Dim iCount As Integer
        Dim MethodText As String = "Enter PopulateVehicleData"
        Try
            ' The flag is set before any work, so a later failure still stops this method from
            ' running again.
            If _vehDataPop = False Then
                _vehDataPop = True

                If dms.Record("Hpi").StringVal = String.Empty Then
                    MethodText &= AM & "No HPI data in memory"
                    ' Uses attribute 112 only when it holds data. Values 114 and 113 of it feed
                    ' ownedVehicle 76 and 77, and then the detail is loaded with argument 82.
                    If dms.Data("Appraisal", 112).Length > 0 Then
                        iCount = dms.Dcount("Appraisal", 112)
                        dms.Data("ownedVehicle", 75) = dms.Data("Appraisal", 112)
                        dms.Data("ownedVehicle", 76) = dms.Data("Appraisal", 112, 114)
                        dms.Data("ownedVehicle", 77) = dms.Data("Appraisal", 112, 113)
                        LoadVehicleDetailFromFile(82)
                    Else
                        ' Both records are created first if missing, so the assignments below and
                        ' the CallProg argument have records to act on.
                        If dms.RecordExists("tmp") = False Then dms.CreateRecordOnly("tmp")
                        If dms.RecordExists("ownedVehicle") = False Then dms.CreateRecordOnly("ownedVehicle")
                        dms.Data("tmp", 1) = CustomerNumber
                        ' The registration is sent without spaces and in upper case; "ab12 cde"
                        ' becomes "AB12CDE".
                        dms.Data("tmp", 2) = dmsTxtReg.Text.Replace(" ", "").ToUpper
                        MethodText &= AM & "Calling RPC " & "WIN.CUSTOMER.APPRAISAL.OWNEDVEHICLE"
                        ' The program's result replaces the whole ownedVehicle record, and the
                        ' detail is then loaded with argument 0 rather than 82.
                        dms.Record("ownedVehicle") = dms.CallProg("WIN.CUSTOMER.APPRAISAL.OWNEDVEHICLE", dms.Record("tmp"))
                        LoadVehicleDetailFromFile(0)
                    End If
                Else
                    MethodText &= AM & "HPI Data already in memory"
                    ' The whole Hpi record is flattened into one attribute by turning its
                    ' attribute marks into value marks. LoadSavedHpi and HpiFieldCheck later read
                    ' individual values of it as Appraisal 112.
                    dms.Data("Appraisal", 112) = dms.Record("Hpi").StringVal.Replace(AM, VM)
                    dms.Data("ownedVehicle", 75) = dms.Record("Hpi").StringVal.Replace(AM, VM)
                    iCount = dms.Dcount("Hpi", 0)
                    dms.Data("ownedVehicle", 77) = dms.Data("Hpi", 76)
                    dms.Data("ownedVehicle", 76) = dms.Data("Hpi", 77)
                    LoadVehicleDetailFromFile(82)
                End If
            End If
        Catch ex As Exception
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, MethodBase.GetCurrentMethod.Name))
            MethodText &= AM & "Error: " & ex.Message
        Finally
            LogMemberEvents(_CLSID, "PopulateVehicleData", MethodText.Split(AM))
        End Try
    End Sub


    ''' <summary>
    ''' Reads coordinates, text and additional data from the graphics object into attributes 79–81.
    ''' If fewer than three items come back, indexing throws, the error is shown and logged, and
    ''' nothing from that point on is stored.
    ''' </summary>
    Private Sub SaveVisualCheck()
        Dim MethodText As String = "Enter SaveVisualCheck"
        Try
            ' When SetUpGraphics has not run, or failed before creating the object, nothing is
            ' saved and no error is raised.
            If Not _ctlClass Is Nothing Then
                Dim DataArray() As String = _ctlClass.ItemsStringArray
                Dim Coordinates As String = DataArray(0)
                Dim Text As String = DataArray(1)
                Dim Additional As String = DataArray(2)
                dms.Data("Appraisal", 79) = Coordinates
                dms.Data("Appraisal", 80) = Text
                dms.Data("Appraisal", 81) = Additional
                MethodText &= AM & "Coordinates=" & Coordinates
                MethodText &= AM & "Text=" & Text
                MethodText &= AM & "Additional=" & Additional
            End If
        Catch ex As Exception
            MethodText &= AM & "Error: " & ex.Message
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, MethodBase.GetCurrentMethod.Name))
            ShowError(ex.Message)
        Finally
            LogMemberEvents(_CLSID, "SaveVisualCheck", MethodText.Split(AM))
        End Try
    End Sub

    ''' <summary>
    ''' Stores SelectedIndex plus one, the inverse of LoadVisualChecks: index 2 saves as "3", and no
    ''' selection (index -1) saves as "0". Any exception is swallowed with no log or message, and
    ''' writes done before it stay in place.
    ''' </summary>
    Private Sub SaveRadioButtons()
        Try
            dms.Data("Appraisal", 83, 1, 0) = CStr(rdgEngine.SelectedIndex + 1)
            dms.Data("Appraisal", 83, 2, 0) = CStr(rdgTransmission.SelectedIndex + 1)
            dms.Data("Appraisal", 83, 3, 0) = CStr(rdgExhaust.SelectedIndex + 1)
            dms.Data("Appraisal", 83, 4, 0) = CStr(rdgBrakes.SelectedIndex + 1)
            dms.Data("Appraisal", 83, 5, 0) = CStr(rdgTyres.SelectedIndex + 1)
            dms.Data("Appraisal", 83, 6, 0) = CStr(rdgSuspension.SelectedIndex + 1)
            dms.Data("Appraisal", 83, 7, 0) = CStr(rdgElectrics.SelectedIndex + 1)
            dms.Data("Appraisal", 83, 8, 0) = CStr(rdgInterior.SelectedIndex + 1)
        Catch
        End Try
    End Sub    'SaveRadioButtons

    ''' <summary>
    ''' A failure to set Checked is logged but neither shown nor rethrown.
    ''' </summary>
    Private Sub AssignRadioButton(ByRef Ctl As RadioButton, ByVal Val As Boolean)
        Try
            Ctl.Checked = Val
        Catch ex As Exception
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, MethodBase.GetCurrentMethod.Name))
        End Try
    End Sub

    ''' <summary>
    ''' Appraisal data is never overwritten here. The Enquiry value is copied only when the
    ''' Appraisal attribute is empty and the Enquiry value is not. MethodText gains only an error
    ''' line, so a normal run logs just the opening text.
    ''' </summary>
    Private Sub BackFillIfRequired(ByVal AppraisalAtt As Integer, ByVal EnquiryAtt As Integer)
        ' Copies the Enquiry value into the Appraisal when the Appraisal has none
        Dim MethodText As String = ("Saving form data for back-fill of Vehicle Display...")
        Try
            Dim EnquiryData As String = dms.Data("Enquiry", EnquiryAtt)
            If dms.Data("Appraisal", AppraisalAtt).Length = 0 Then   'No data in the appraisal
                If EnquiryData <> String.Empty Then     ' and there is data in the enquiry
                    dms.Data("Appraisal", AppraisalAtt) = EnquiryData
                End If
            End If
        Catch ex As Exception
            MethodText &= AM & "Error: " & ex.Message
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, MethodBase.GetCurrentMethod.Name))
        Finally
            LogMemberEvents(_CLSID, "BackFillIfRequired", MethodText.Split(AM))
        End Try
    End Sub

    ''' <summary>
    ''' PxData is the multi-PX string split on SVM. Elements 6, 11, 12 and 14–16 are not used.
    ''' </summary>
    Private Sub PopulateMultiPxData(ByVal PxData As String())
        ' Only used for the Multi Px appraisal function.
        Dim rName As String = "Appraisal"

        ' UpdateControl swallows a missing element, so a short array leaves those attributes as
        ' they were instead of failing.
        UpdateControl(rName, 10, PxData, 0)     ' Vehicle Make
        UpdateControl(rName, 11, PxData, 1)     ' Vehicle Model
        UpdateControl(rName, 18, PxData, 2)     ' Body Style
        UpdateControl(rName, 24, PxData, 3)     ' Gearbox Type
        UpdateControl(rName, 21, PxData, 4)     ' Doors
        UpdateControl(rName, 13, PxData, 5)     ' Trim Level
        UpdateControl(rName, 205, PxData, 7)    ' ENGINE CAPACITY.
        UpdateControl(rName, 92, PxData, 8)     ' SRN

        UpdateControl(rName, 94, PxData, 9)     ' Colour.
        UpdateControl(rName, 87, PxData, 10)     ' COMMENTS

        UpdateControl(rName, 12, PxData, 13)    ' Reg No.
        UpdateControl(rName, 17, PxData, 17)    ' Year.

        ' Element 13 is read directly here with no guard. An array with fewer than 14 elements
        ' throws at this line, and the error reaches PopulateMainScreen's handler.
        Me.Text = "Full Vehicle Appraisal [MultiPX-" & PxData(13).Trim & "]"

        ' The refresh comes after all the assignments so that the bound controls show the new
        ' values together.
        dms.RefreshControls()

    End Sub

    ''' <summary>
    ''' Any failure, such as an index past the end of Arr, is ignored and leaves the attribute
    ''' unchanged.
    ''' </summary>
    Private Sub UpdateControl(ByVal RecordName As String, ByVal AttNo As Integer, ByVal Arr As String(), ByVal ElemNo As Integer)
        Try
            dms.Data(RecordName, AttNo) = Arr(ElemNo)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Enquiry attribute 65 decides the approach. When it is empty, the vehicle fields are
    ''' overwritten, from multi-PX data or from the Enquiry. Otherwise only empty Appraisal fields
    ''' are back-filled. LoadSavedHpi then fills any remaining gaps.
    ''' </summary>
    Private Sub PopulateMainScreen()
        Dim Methodtext = "Enter PopulateMainScreen"
        Dim EmptyVehicle         ' Are there details recorded in the Appraisal?
        Try
            With dms
                If dms.Data("Enquiry", 65) = "" Then
                    If _isMultiPxAppraisal Then
                        If IsNothing(MultiPxData) = False Then
                            PopulateMultiPxData(MultiPxData.Split(SVM))
                        End If
                        ' Hpi 7 replaces the year that PopulateMultiPxData took from element 17,
                        ' even when Hpi 7 is empty.
                        .Data("Appraisal", 17) = .Data("Hpi", 7)
                        ' SIV is written only when it is non-empty. In the multi-PX case an empty
                        ' SIV therefore leaves element 8 in attribute 92.
                        If SIV.Length > 0 Then
                            .Data("Appraisal", 92) = SIV
                        End If
                    Else
                        Methodtext &= AM & "No appraisal data passed, extracting from Enquiry..."
                        ' Unlike the back-fill branch, these assignments overwrite existing
                        ' Appraisal values, even with empty Enquiry values.
                        .Data("Appraisal", 10) = .Data("Enquiry", 50)   'Make
                        .Data("Appraisal", 12) = .Data("Enquiry", 63) 'Model
                        .Data("Appraisal", 11) = .Data("Enquiry", 51) 'Trim
                        .Data("Appraisal", 18) = .Data("Enquiry", 52)   'Body Style
                        .Data("Appraisal", 13) = .Data("Enquiry", 55)   'Trim Level
                        .Data("Appraisal", 24) = .Data("Enquiry", 53)   'Gearbox
                        .Data("Appraisal", 17) = .Data("Enquiry", 67)   'Year
                        .Data("Appraisal", 21) = .Data("Enquiry", 54)   'Doors
                        .Data("Appraisal", 23) = .Data("Enquiry", 100)   'CO2
                        If SIV.Length > 0 Then
                            .Data("Appraisal", 92) = SIV
                        End If
                    End If
                Else
                    BackFillIfRequired(10, 50)   '                                "Make"
                    BackFillIfRequired(12, 63)   '                                Model
                    BackFillIfRequired(11, 51)   '                                "Trim"
                    BackFillIfRequired(18, 52)   '                                Body Style
                    BackFillIfRequired(13, 55)   '                                Trim Level
                    BackFillIfRequired(24, 53)   '                                Gearbox
                    BackFillIfRequired(21, 54)   '                                Doors

                End If
            End With
            LoadSavedHpi()
            Dim AppraisalData As String() = dms.Record("Appraisal").StringVal.Split(AM)
            ' Only when 205 is empty, it is built by joining 84, 85 and 86 with no separator.
            ' Values "A", "B" and "C" give "ABC".
            If dms.Data("Appraisal", 205) = "" Then
                dms.Data("Appraisal", 205) = dms.Data("Appraisal", 84) & dms.Data("Appraisal", 85) & dms.Data("Appraisal", 86)
            End If
        Catch ex As Exception
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, MethodBase.GetCurrentMethod.Name))
            Methodtext &= AM & "Error: " & ex.Message
        Finally
            LogMemberEvents(_CLSID, "PopulateMainScreen", Methodtext.Split(AM))
        End Try
    End Sub

    ''' <summary>
    ''' Fills the vehicle description only where the Appraisal is still empty, so values set earlier
    ''' in PopulateMainScreen win.
    ''' </summary>
    Private Sub LoadSavedHpi()
        Dim MethodText As String = "Enter LoadSavedHpi"
        Dim ModelArtFull As String = String.Empty
        Try
            ' -------------------------------- 
            ' Populate the HPI information.
            ' Firstly check the HPI record, then the extended data held in the appraisal.
            ' -------------------------------- 
            If dms.Data("Appraisal", 11) = "" Then    ' Model/Artwork

                ' The Hpi field is used whole if present. Otherwise values 1–8 of attribute 112
                ' are joined with VM, but only when value 1 is non-empty. Empty values 2–8 still
                ' keep their positions, so "X" followed by seven empties gives "X" plus seven VMs.
                ModelArtFull = dms.Data("Hpi", 1)
                If ModelArtFull = "" Then
                    ModelArtFull = dms.Data("Appraisal", 112, 1)
                    If ModelArtFull <> "" Then
                        For i = 2 To 8
                            ModelArtFull &= VM & dms.Data("Appraisal", 112, i)
                        Next
                        dms.Data("Appraisal", 11) = ModelArtFull
                    End If
                Else
                    dms.Data("Appraisal", 11) = ModelArtFull
                End If
            End If

            MethodText &= AM & "Checking HPI fields..."

            HpiFieldCheck(12, 2, 9) '  Model
            HpiFieldCheck(13, 3, 10) ' Trim Level
            HpiFieldCheck(17, 7, 14) ' Year

            ' Each of 56–58 is filled from _vdat only if it is empty. When _vdat is Nothing, these
            ' attributes are left as they are.
            If _vdat IsNot Nothing Then
                If dms.Data("Appraisal", 56) = String.Empty Then dms.Data("Appraisal", 56) = _vdat.Vehicle.EngineCapacity.ToString
                If dms.Data("Appraisal", 57) = String.Empty Then dms.Data("Appraisal", 57) = _vdat.Vehicle.FuelType.ToString
                If dms.Data("Appraisal", 58) = String.Empty Then dms.Data("Appraisal", 58) = _vdat.Vehicle.FuelConsumptionCombinedMPG.ToString
            End If

        Catch ex As Exception
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, MethodBase.GetCurrentMethod.Name))
            MethodText &= AM & "Error: " & ex.Message
        Finally
            LogMemberEvents(_CLSID, "LoadSavedHpi", MethodText.Split(AM))
        End Try
    End Sub

    ''' <summary>
    ''' Precedence is the existing appraisal value, then the HPI field, then extended value ExtField
    ''' of appraisal 112. In every call ExtField is SolvaTixField plus 7, so HPI 2 pairs with 112.9.
    ''' </summary>
    Private Sub HpiFieldCheck(ByVal AppraisalField As Integer, ByVal SolvaTixField As Integer, ByVal ExtField As Integer)
        ' All three candidate values are logged before the choice is made, so the trace shows why
        ' a field was or was not set. For example, with Appraisal 13 and Hpi 3 empty and 112 value
        ' 10 holding "X", attribute 13 becomes "X".
        Dim MethodText As String = "Enter HpiFieldCheck"
        Try
            Dim SolvaTixData As String = dms.Data("Hpi", SolvaTixField)
            Dim ExtendedData As String = dms.Data("Appraisal", 112, ExtField)
            Dim AppraisalData As String = dms.Data("Appraisal", AppraisalField)
            MethodText &= AM & "SolvaTix=" & SolvaTixData
            MethodText &= AM & "Extended=" & ExtendedData
            MethodText &= AM & "Appraisal=" & AppraisalData
            If AppraisalData = "" Then  ' Checks to see if we have already set from SolvaTix
                If SolvaTixData = "" Then
                    If ExtendedData <> "" Then
                        dms.Data("Appraisal", AppraisalField) = ExtendedData
                    End If
                Else
                    dms.Data("Appraisal", AppraisalField) = SolvaTixData
                End If
            End If

        Catch ex As Exception
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, MethodBase.GetCurrentMethod.Name))
            MethodText &= AM & "Error: " & ex.Message
        Finally
            LogMemberEvents(_CLSID, "HpiFieldCheck", MethodText.Split(AM))
        End Try
    End Sub

End Class
