' Loads a read-only appraisal screen and keeps the form and the Appraisal record in step while it
' does. Load runs Init on a worker thread and waits for it to finish. Init either reads an
' existing appraisal or creates one seeded from Enquiry fields. Load then starts four population
' threads without waiting for them, writes form values back into the Appraisal record and
' refreshes the bound controls. After layout resumes, DisplayProvence asks the server for a check
' on Appraisal attribute 12 and may embed a provenance view. Most methods collect diagnostic lines
' in a local strCFN, joined by AM, and log them in their Finally block.
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports DevExpress.XtraEditors
Imports TalvoTia
Imports DorleVo
Imports DorleVo.clsDmsData
Imports JalriTo
Imports MinoZa
Imports PrideRel
Imports Navigator.Core.Common.Helpers
Imports Calendar.Core
Imports Extensions
Imports Extensions.CultureInfoExtensions
Imports Extensions.DateExtensions
Imports Extensions.EnumExtensions
Imports Navigator.CustomerClassLibrary
Imports Navigator.Core.Security
Partial Public Class frmViewReadOnlyAppraisal
    Inherits TalvoTia.frmDmsBase

    Private Sub frmAppraisal_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        TextBox1.Text = DmsModel.Text

        SuspendLayout()
        dms.createrecord("HpiParam", "PARAMETERS", "EXPERIAN.CDC")
        tabAppraisal.TabPages(2).Text = "Condtn (Vis Inspection)   "

        Dim strCFN As String = "Formatting Full Appraisal UI..."
        WriteDiagnostics(strCFN)

        gbServInfo.BackColor = Color.WhiteSmoke
        gbFin.BackColor = Color.WhiteSmoke
        gbCondDates.BackColor = Color.WhiteSmoke
        gbOverallAssessment.BackColor = Color.WhiteSmoke
        gbReadings.BackColor = Color.WhiteSmoke
        gbChecklist.BackColor = Color.WhiteSmoke
        pnlCondEng.BackColor = Color.GhostWhite
        pnlCondExh.BackColor = Color.GhostWhite
        pnlCondElec.BackColor = Color.GhostWhite
        pnlCondTyres.BackColor = Color.GhostWhite
        pnlCondTrans.BackColor = Color.LightYellow
        pnlCondSusp.BackColor = Color.LightYellow
        pnlCondBrk.BackColor = Color.LightYellow
        pnlCondInt.BackColor = Color.LightYellow

        gbMainComments.BackColor = Color.WhiteSmoke
        GroupBox2.BackColor = Color.WhiteSmoke
        gbAttachments.BackColor = Color.WhiteSmoke

        gbCarDim.BackColor = Color.WhiteSmoke
        gbCondDates.BackColor = Color.WhiteSmoke
        gbEm.BackColor = Color.WhiteSmoke
        gbFuel.BackColor = Color.WhiteSmoke
        gbVanDim.BackColor = Color.WhiteSmoke
        gbMass.BackColor = Color.WhiteSmoke
        gbVehTech.BackColor = Color.WhiteSmoke
        gbMetrics.BackColor = Color.WhiteSmoke
        gbIns.BackColor = Color.WhiteSmoke
        gbNcap.BackColor = Color.WhiteSmoke
        gbCode.BackColor = Color.WhiteSmoke
        gbPerf.BackColor = Color.WhiteSmoke
        gbDate.BackColor = Color.WhiteSmoke
        gbScrap.BackColor = Color.WhiteSmoke

        GroupBox19.BackColor = Color.WhiteSmoke
        GroupBox17.BackColor = Color.WhiteSmoke
        GroupBox18.BackColor = Color.WhiteSmoke
        GroupBox11.BackColor = Color.WhiteSmoke
        GroupBox5.BackColor = Color.WhiteSmoke
        pnlVal.BackColor = Color.WhiteSmoke

        Try
            ColourCustFields()

            ' Diagnostic lines are joined with AM so the Finally block can split them back into
            ' separate log entries.
            strCFN += AM & "Initialising data objects..."

            ' Load waits for this thread, so everything below runs after Init has read or created
            ' the Appraisal record.
            Dim tInit As Thread = New Thread(AddressOf Init)
            ' As a background thread it cannot keep the process alive. Because Load joins it at
            ' once, Init's work is finished before any line below reads the Appraisal record.
            tInit.IsBackground = True
            tInit.Start()
            tInit.Join()

            ' Records a failure in the inner block so the end of Load can decide whether closing
            ' may save the record. The outer flow still makes the form visible and applies
            ' read-only mode.
            Dim loadFailed As Boolean = False
            Try
                ' The valuation and previous-valuation labels are blanked before populateCapVal
                ' and populateGlassesVal start, so stale text never shows. The previous-valuation
                ' labels are filled again near the end of Load.
                pnlVal.BackColor = Color.White
                lblGlassesAdjusted.Text = ""
                lblGlassesTrade.Text = ""
                lblCapClean.Text = ""
                lblCapAvg.Text = ""
                lblCapBelowAvg.Text = ""
                lblCapClean.Text = ""
                lblCapAvg.Text = ""
                lblCapBelowAvg.Text = ""
                lblCapDatePrevious.Text = ""
                lblCapPreviousClean.Text = ""
                lblCapPreviousAve.Text = ""
                lblCapPreviousBelowAve.Text = ""
                lblGlassPreviousAdj.Text = ""
                lblGlassPreviousTrade.Text = ""

                lvwAnnotation.Items.Clear()
                pnlCarCondition.BackColor = Color.DarkBlue
                ColourGroupBoxes()
                strCFN += AM & "Populating vehicle features..."
                ' None of these four threads is joined, so Load carries on while they run. The
                ' set_data and RefreshControls calls below therefore run at the same time as the
                ' population work.
                Dim tPopF As Thread = New Thread(AddressOf PopulateFeatures)
                tPopF.IsBackground = True
                tPopF.Start()
                strCFN += AM & "Populating main screen..."

                Dim tPopM As Thread = New Thread(AddressOf PopulateMainScreen)
                tPopM.IsBackground = True
                tPopM.Start()

                Dim tPopCap As Thread = New Thread(AddressOf populateCapVal)
                tPopCap.IsBackground = True
                tPopCap.Start()

                Dim tPopGlasses As Thread = New Thread(AddressOf populateGlassesVal)
                tPopGlasses.IsBackground = True
                tPopGlasses.Start()


                ' When Appraisal attribute 5 is "1", the group boxes on every tab are disabled,
                ' whatever IsReadOnly says.
                If dms.get_data("Appraisal", 5) = "1" Then
                    LockDownGroupBoxes()
                End If
                ' Only an appraisal read from the database, not a newly created one, is loaded
                ' from the data set.
                If Not _newAppraisal Then
                    LoadFromDataSet()
                    WriteDiagnostics($"Existing Appraisal loaded, ref: {AppraisalNo}")
                End If
                ' Copies the form's current property values back into fixed Appraisal attributes.
                ' In the notes, each "~" becomes a subvalue mark, so "a~b" is stored as two
                ' subvalues, a and b.
                dms.set_data("Appraisal", 94, 0, 0, CustPrice)
                dms.set_data("Appraisal", 92, 0, 0, SIV)
                dms.set_data("Appraisal", 24, 0, 0, Mileage)
                dms.set_data("Appraisal", 13, 0, 0, VehColour)
                dms.set_data("Appraisal", 21, 0, 0, MotExp)
                dms.set_data("Appraisal", 18, 0, 0, RegDate)
                dms.set_data("Appraisal", 111, 0, 0, uwNotes.Replace("~", SVM))
                dms.set_data("Appraisal", 10, 0, 0, vtype)
                ' Enquiry attribute 95 values 1 to 3 are copied to Appraisal attributes 84 to 86
                ' only when they are non-empty, so a blank enquiry value never overwrites an
                ' existing appraisal value.
                If dms.get_data("Enquiry", 95, 1) <> "" Then dms.set_data("Appraisal", 84, 0, 0, dms.get_data("Enquiry", 95, 1))
                If dms.get_data("Enquiry", 95, 2) <> "" Then dms.set_data("Appraisal", 85, 0, 0, dms.get_data("Enquiry", 95, 2))
                If dms.get_data("Enquiry", 95, 3) <> "" Then dms.set_data("Appraisal", 86, 0, 0, dms.get_data("Enquiry", 95, 3))
                ' Called once, after all the writes above, so the bound controls show the updated
                ' record.
                dms.RefreshControls()
            Catch ex As Exception
                loadFailed = True
                strCFN += AM & "Error: " & ex.Message
                LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, MethodBase.GetCurrentMethod.Name))
            End Try
            Visible = True
            ' Read-only mode is applied even after a failed inner load, because this step sits
            ' outside the inner Try.
            If IsReadOnly Then
                strCFN += AM & "View Mode= Read Only"
                lockdown()
            Else
                strCFN += AM & "View Mode = Edit"
            End If
            lblEngineLayout.Text = "n/a"
            lblGBoxType.Text = "n/a"
            lblEffClass.Text = "n/a"

            ' Attribute 222 holds the previous glasses valuation as date, adjusted and trade in
            ' values 1 to 3. Attribute 221 holds the previous cap valuation as date, clean,
            ' average and below average in values 1 to 4.
            lblGlassDatePrevious.Text = dms.get_dataDate("Appraisal", 222, 1, 0)
            lblGlassPreviousAdj.Text = dms.get_data("Appraisal", 222, 2, 0)
            lblGlassPreviousTrade.Text = dms.get_data("Appraisal", 222, 3, 0)
            lblCapDatePrevious.Text = dms.get_dataDate("Appraisal", 221, 1, 0)
            lblCapPreviousClean.Text = dms.get_data("Appraisal", 221, 2, 0)
            lblCapPreviousAve.Text = dms.get_data("Appraisal", 221, 3, 0)
            lblCapPreviousBelowAve.Text = dms.get_data("Appraisal", 221, 4, 0)
            ' A failed load leaves _saved set, so closing does not write the partial record back.
            _saved = loadFailed
        Catch ex As Exception
            ' On this path the Finally block below calls ResumeLayout as well.
            ResumeLayout()
            strCFN += AM & "Error: " & ex.Message
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, MethodBase.GetCurrentMethod.Name))
        Finally
            ' Splitting on AM turns each appended step or error into its own logged line.
            LogMemberEvents(_CLSID, "_Load", strCFN.Split(AM))
            ResumeLayout()
        End Try
        ' Runs outside the main Try, after layout has resumed. Any failure here shows a message
        ' box and clears the please-wait indicator rather than being logged.
        Try
            DisplayProvence()
        Catch
            DmsMsgbox("Err: " & Err.Description)
            dms.PleaseWaitClear()
        End Try

    End Sub

    ''' <summary>
    ''' Does nothing when Appraisal attribute 12 is empty. Otherwise it puts that value into
    ''' attribute 1 of a fresh Reg record and sends the record to WIN.EXPERIAN.RETRIEVE.CHECK. Only
    ''' when the reply's attribute 1 is "1" does it write the reply's attribute 2 to a temp file
    ''' named after the value plus ".htm", then add a frmDisplayProvenance view that fills the
    ''' provenance tab.
    ''' </summary>
    Private Sub DisplayProvence()

        If Not dms.get_data("Appraisal", 12) = "" Then
            If dms.get_data("Appraisal", 12) <> "" Then
                dms.CreateRecordOnly("Experian")
                dms.CreateRecordOnly("Reg")
                dms.set_data("Reg", 1, 0, 0, dms.get_data("Appraisal", 12))
                dms.set_record("Experian", dms.CallProg("WIN.EXPERIAN.RETRIEVE.CHECK", dms.get_record("Reg")))
                If dms.get_data("Experian", 1) = "1" Then
                    Dim fullp As String = FolderHelper.CombinedPath(FolderHelper.TempDocsDirectory, $"{dms.get_data("Appraisal", 12)}.htm")
                    Try
                        ' Any older file of the same name is deleted first so the new content
                        ' replaces it. Write errors are swallowed, so the provenance view is still
                        ' added even if the file could not be written.
                        If File.Exists(fullp) Then File.Delete(fullp)
                        Dim sw As StreamWriter = File.CreateText(fullp)
                        sw.Write(dms.get_data("Experian", 2))
                        sw.Close()
                    Catch
                    End Try

                    frmProvenance = New frmDisplayProvenance(dms.get_data("Appraisal", 12))
                    frmProvenance.Dock = DockStyle.Fill
                    tabProvenance.Controls.Add(frmProvenance)
                End If
            End If
        End If
    End Sub


    ''' <summary>
    ''' Shows a modal error box. Worker threads reach it only through BeginInvoke, so it always runs
    ''' on the UI thread.
    ''' </summary>
    Private Sub ShowError(ByVal ErrTExt As String)
        MessageBox.Show("Error: " & ErrTExt, "Full Vehicle Appraisal", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub
    ''' <summary>
    ''' Errors here are only logged, never shown. ColourGroupBoxes later sets the same customer
    ''' panels and labels to other colours.
    ''' </summary>
    Private Sub ColourCustFields()
        Try
            pnlCarCondition.BackColor = Color.DarkBlue
            lblCustName.BackColor = Color.WhiteSmoke
            lblCustTel.BackColor = Color.WhiteSmoke
            lblCustMob.BackColor = Color.WhiteSmoke
            lblCustEmail.BackColor = Color.WhiteSmoke
            pCustName.BackColor = Color.WhiteSmoke
            pnlcust2.BackColor = Color.WhiteSmoke
            pnlcust3.BackColor = Color.WhiteSmoke
            pCustEmail.BackColor = Color.WhiteSmoke
        Catch ex As Exception
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, MethodBase.GetCurrentMethod.Name))
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the worker thread started by Load. When Enquiry attribute 65 is non-empty, it reads
    ''' that appraisal, passing the staff number. Otherwise it creates a new one from the customer,
    ''' staff and branch numbers, then copies Enquiry attributes 50 to 59, 63 and 100 into the
    ''' matching Appraisal fields.
    ''' </summary>
    Private Sub Init()
        Dim strCFN As String = "Enter frmAppraisal.Init"

        Try
            If dms.get_data("Enquiry", 65) <> "" Then
                dms.set_data("tmp", 1, 0, 0, dms.get_data("Enquiry", 65))
                dms.set_data("tmp", 2, 0, 0, dmsuser.StaffNo)
                dms.set_record("Appraisal", dms.CallProg("WIN.CUSTOMER.APPRAISAL.READ", dms.get_record("tmp")))
                ' Appends the appraisal ID that was read to the diagnostic log.
                strCFN += AM & "Read Appraisal from DB, ID=" & dms.get_data("Enquiry", 65)
            Else
                dms.set_data("tmp", 1, 0, 0, _CustomerId)
                dms.set_data("tmp", 2, 0, 0, dmsuser.StaffNo)
                dms.set_data("tmp", 3, 0, 0, dmsuser.BranchNo)
                strCFN += AM & "Creating new appraisal record..."
                dms.set_record("Appraisal", dms.CallProg("WIN.CUSTOMER.APPRAISAL.CREATE", dms.get_record("tmp")))
                dms.set_data("Appraisal", 10, 0, 0, dms.get_data("Enquiry", 50))
                dms.set_data("Appraisal", 11, 0, 0, dms.get_data("Enquiry", 51))
                dms.set_data("Appraisal", 18, 0, 0, dms.get_data("Enquiry", 52))
                dms.set_data("Appraisal", 24, 0, 0, dms.get_data("Enquiry", 53))
                dms.set_data("Appraisal", 21, 0, 0, dms.get_data("Enquiry", 54))
                dms.set_data("Appraisal", 13, 0, 0, dms.get_data("Enquiry", 55))
                dms.set_data("Appraisal", 31, 0, 0, dms.get_data("Enquiry", 57))
                dms.set_data("Appraisal", 4, 0, 0, dms.get_data("Enquiry", 58))
                dms.set_data("Appraisal", 9, 0, 0, dms.get_data("Enquiry", 59))
                dms.set_data("Appraisal", 12, 0, 0, dms.get_data("Enquiry", 63))
                dms.set_data("Appraisal", 23, 0, 0, dms.get_data("Enquiry", 100))
            End If
            ' A new Hpi object is created on both the read path and the create path.
            _hpi = New Hpi


            ' Enquiry attribute 50 equal to "6" shows the boat-name fields. BeginInvoke is used
            ' because the UI thread is blocked in Join: a synchronous Invoke would wait forever,
            ' while this posted delegate runs once the UI thread processes messages again.
            Dim isBoat As Boolean = dms.get_data("Enquiry", 50) = "6"
            BeginInvoke(New MethodInvoker(Sub()
                                              If isBoat Then
                                                  lblBoatName.Visible = True
                                                  dmsTxtBoatName.Visible = True
                                              Else
                                                  lblBoatName.Visible = False
                                                  dmsTxtBoatName.Visible = False
                                              End If
                                          End Sub))

        Catch ex As Exception
            strCFN += AM & "Error: " & ex.Message
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, MethodBase.GetCurrentMethod.Name))
            ' The message is copied to a local first, so the posted lambda captures only a string.
            Dim errText As String = ex.Message
            BeginInvoke(New MethodInvoker(Sub() ShowError(errText)))
        Finally
            LogMemberEvents(_CLSID, "Init", strCFN.Split(AM))
        End Try
    End Sub

    ''' <summary>
    ''' Looks only at the direct children of each tab page. A group box nested inside a panel or
    ''' another container stays enabled. Disabling a GroupBox also disables the controls inside it.
    ''' </summary>
    Private Sub LockDownGroupBoxes()
        Dim strCFN As String = "Enter LockDownGroupBoxes (setting UI mode to read only)"
        Try

            Dim max As Integer = tabAppraisal.TabPages.Count - 1
            For t = 0 To max
                ' The loop uses an index because it walks every page in tabAppraisal's TabPages.
                For Each ctl As Control In tabAppraisal.TabPages(t).Controls
                    If TypeOf ctl Is GroupBox Then

                        ctl.Enabled = False

                    End If
                Next
            Next
        Catch ex As Exception
            ShowError(ex.Message)
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, MethodBase.GetCurrentMethod.Name))
            strCFN += AM & "Error: " & ex.Message
        Finally
            LogMemberEvents(_CLSID, "LocakDownGroupBoxes", strCFN.Split(AM))
        End Try
    End Sub

    ''' <summary>
    ''' Runs after ColourCustFields in Load, so the customer panels end up GhostWhite and their
    ''' labels Transparent. On the tab named "tpVehData" only, direct child group boxes turn white
    ''' and direct child panels turn transparent. Other tabs keep the colours set earlier in Load.
    ''' </summary>
    Private Sub ColourGroupBoxes()
        Dim bg As Color = Color.White
        Dim oBg As Color = Color.Transparent
        Try
            pCustEmail.BackColor = Color.GhostWhite
            pnlcust2.BackColor = Color.GhostWhite
            pnlcust3.BackColor = Color.GhostWhite
            pCustName.BackColor = Color.GhostWhite
            pnlSplit.BackColor = Color.DarkBlue
            lblCustEmail.BackColor = Color.Transparent
            lblCustMob.BackColor = Color.Transparent
            lblCustName.BackColor = Color.Transparent
            lblCustTel.BackColor = Color.Transparent
            Dim max As Integer = tabAppraisal.TabPages.Count - 1
            For t = 0 To max
                If tabAppraisal.TabPages(t).Name = "tpVehData" Then
                    For Each ctl As Control In tabAppraisal.TabPages(t).Controls
                        If TypeOf ctl Is GroupBox Then
                            ctl.BackColor = bg
                        End If
                        If TypeOf ctl Is Panel Then
                            ctl.BackColor = oBg
                        End If

                    Next
                End If
            Next
        Catch ex As Exception
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, MethodBase.GetCurrentMethod.Name))
            ShowError(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Attribute 202 is split on VM into the marker positions passed to SetOptions. Any VehicleType
    ''' other than "Car" selects "vanBlueprint.png"; otherwise an empty type name is passed. The
    ''' three saved drawings in attributes 79 to 81 are then replayed into pbCar.
    ''' </summary>
    Private Sub SetUpGraphics()
        Dim sArr(2) As String, strCFN As String = "Enter SetUpGraphics"
        Dim sType As String = String.Empty
        Try
            sArr.Initialize()
            Dim arrPos = dms.get_data("Appraisal", 202).Split(VM)
            If VehicleType <> "Car" Then
                sType = "vanBlueprint.png"
            End If
            _ctlClass = New QualaVelGraphics(pbCar, Me, sType)
            _ctlClass.SetOptions(arrPos)
            ' The picture box image is captured after the graphics object is created and before
            ' the saved drawings are replayed onto it.
            _img = pbCar.Image
            sArr(0) = dms.get_data("Appraisal", 79)
            sArr(1) = dms.get_data("Appraisal", 80)
            sArr(2) = dms.get_data("Appraisal", 81)
            _ctlClass.DrawFromMemory(sArr)

            ' Joining with AM makes each of the three drawing strings its own log line when the
            ' Finally block splits them.
            strCFN += AM & "Graphics Data: " & String.Join(AM, sArr)
        Catch ex As Exception
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, MethodBase.GetCurrentMethod.Name))
            strCFN += AM & "Error: " & ex.Message
        Finally
            LogMemberEvents(_CLSID, "SetUpGraphics", strCFN.Split(AM))
        End Try
    End Sub

    ''' <summary>
    ''' Splits attribute 83 on VM. Positions 0 to 7 each feed one decider, in the order shown. Extra
    ''' positions are ignored, and missing ones leave their controls untouched. For example, three
    ''' values call only EngRadioButtonDecide, TransRadioButtonDecide and ExhRadioButtonDecide.
    ''' </summary>
    Private Sub LoadVisualChecks()
        Dim strCFN As String = "Enter LoadVisualChecks"
        Try
            Dim arr() = dms.get_data("Appraisal", 83).Split(VM)
            strCFN += AM & "Visual Checks Data=" & dms.get_data("Appraisal", 83)
            Dim max As Integer = arr.Length - 1
            For t = 0 To max
                ' Each position has its own Try, so one bad value is logged and the remaining
                ' positions are still applied. These errors are not shown to the user.
                Try
                    Select Case t
                        Case 0
                            EngRadioButtonDecide(arr(t))
                        Case 1
                            TransRadioButtonDecide(arr(t))

                        Case 2
                            ExhRadioButtonDecide(arr(t))

                        Case 3
                            BrakesRadioButtonDecide(arr(t))

                        Case 4
                            TyresRadioButtonDecide(arr(t))

                        Case 5
                            SuspRadioButtonDecide(arr(t))

                        Case 6
                            ElecRadioButtonDecide(arr(t))

                        Case 7
                            InternalRadioButtonDecide(arr(t))
                    End Select
                Catch ex As IndexOutOfRangeException
                    strCFN += AM & "Error: " & ex.Message
                Catch ex As Exception
                    strCFN += AM & "Error: " & ex.Message
                End Try
            Next
        Catch ex As Exception
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, MethodBase.GetCurrentMethod.Name))
            ShowError(ex.Message)
            strCFN += AM & "Error: " & ex.Message
        Finally
            LogMemberEvents(_CLSID, "LoadVisualChecks", strCFN.Split(AM))
        End Try
    End Sub

    ''' <summary>
    ''' Sets _vehDataPop before doing any work, so the method runs at most once even if it fails.
    ''' There are three sources. HPI data already in memory is used first, then HPI data saved in
    ''' Appraisal attribute 112, and finally a server lookup of the customer's owned vehicle.
    ''' </summary>
    Private Sub PopulateVehicleData()
        Dim strCFN As String = "Enter PopulateVehicleData"
        Try
            If _vehDataPop = False Then
                _vehDataPop = True
                If dms.get_record("Hpi").StringVal = String.Empty Then
                    strCFN += AM & "No HPI data in memory"

                    If dms.get_data("Appraisal", 112).Length > 0 Then
                        dms.get_Dcount("Appraisal", 112)
                        ' Fills ownedVehicle attributes 75 to 77 from attribute 112 before loading
                        ' details, the same attributes the in-memory HPI branch fills.
                        dms.set_data("ownedVehicle", 75, 0, 0, dms.get_data("Appraisal", 112))
                        dms.set_data("ownedVehicle", 76, 0, 0, dms.get_data("Appraisal", 112, 114))
                        dms.set_data("ownedVehicle", 77, 0, 0, dms.get_data("Appraisal", 112, 113))
                        LoadVehicleDetailFromFile(82)
                    Else
                        ' The tmp and ownedVehicle records are created only if missing, so
                        ' set_data and set_record have a record to write into.
                        If Not dms.RecordExists("tmp") Then dms.CreateRecordOnly("tmp")
                        If Not dms.RecordExists("ownedVehicle") Then dms.CreateRecordOnly("ownedVehicle")
                        dms.set_data("tmp", 1, 0, 0, _CustomerId)
                        ' Spaces are removed and the text upper-cased before the lookup, so "ab12
                        ' cde" is sent as "AB12CDE".
                        dms.set_data("tmp", 2, 0, 0, dmsTxtReg.Text.Replace(" ", "").ToUpper)

                        strCFN += AM & "Calling RPC WIN.CUSTOMER.APPRAISAL.OWNEDVEHICLE"

                        dms.set_record("ownedVehicle", dms.callprog("WIN.CUSTOMER.APPRAISAL.OWNEDVEHICLE", dms.get_record("tmp")))

                        LoadVehicleDetailFromFile(0)
                    End If
                Else
                    strCFN += AM & "HPI Data already in memory"

                    ' Turning attribute marks into value marks stores the whole HPI record inside
                    ' a single attribute, with each HPI attribute becoming one value of attribute
                    ' 112.
                    dms.set_data("Appraisal", 112, 0, 0, dms.get_record("Hpi").StringVal.Replace(AM, VM))
                    dms.set_data("ownedVehicle", 75, 0, 0, dms.get_record("Hpi").StringVal.Replace(AM, VM))
                    dms.get_Dcount("Hpi")
                    ' HPI attribute 76 goes to ownedVehicle attribute 77 and HPI attribute 77 to
                    ' attribute 76. The Appraisal 112 branch fills the same two attributes.
                    dms.set_data("ownedVehicle", 77, 0, 0, dms.get_data("Hpi", 76))
                    dms.set_data("ownedVehicle", 76, 0, 0, dms.get_data("Hpi", 77))
                    LoadVehicleDetailFromFile(82)
                End If
            End If
        Catch ex As Exception
            ' Errors are logged but not shown to the user.
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, MethodBase.GetCurrentMethod.Name))
            strCFN += AM & "Error: " & ex.Message
        Finally
            LogMemberEvents(_CLSID, "PopulateVehicleData", strCFN.Split(AM))
        End Try

    End Sub

End Class
