' Loads a vehicle's valuation and specification data from the dms record into the appraisal form's
' labels, fills and ticks the options list, and can disable the form's input controls. Values come
' from dms.get_data on the "ownedVehicle" and "Appraisal" records and are split on VM into arrays.
' LoadVehicleDetailFromFile writes the CAP and glass figures back into Appraisal fields 114 and
' 113, then passes the extended array to PopulateExtended for the specification labels.
' PopulateFeatures must run before LoadFromDataSet, because LoadFromDataSet only ticks items
' already in lvwOpts. Most methods collect trace text joined with AM and pass it to
' LogMemberEvents in their Finally block; exceptions are logged there rather than rethrown.
Imports System.Web
Imports DevExpress.Utils
Imports DorleVo
Imports DorleVo.clsDmsData
Partial Public Class frmAppraisal
    Inherits TalvoTia.frmDmsBase


#Region "Enumerations"

#End Region

    ''' <summary>
    ''' The offset is passed to PopulateExtended, which uses it to skip that many leading entries of
    ''' the extended array before mapping them to labels.
    ''' </summary>
    Private Sub LoadVehicleDetailFromFile(Optional ByVal offset As Integer = 0)
        Dim enterText As String = "Enter LoadVehicleDetailFromFile"
        Try
            ' Each field may hold several values separated by VM, so each is split into an array
            ' for the loops below.
            Dim tArrCap() As String = dms.get_data("ownedVehicle", 76, 0, 0).Split(VM)
            Dim tArrGlass() As String = dms.get_data("ownedVehicle", 77, 0, 0).Split(VM)
            Dim tArrExt() As String = dms.get_data("ownedVehicle", 75, 0, 0).Split(VM)
            ' The raw field values are added to the trace so the log shows exactly what was read,
            ' even when the method exits early.
            enterText &= AM & "CAP=" & dms.get_data("ownedVehicle", 76, 0, 0)
            enterText &= AM & "GLASS=" & dms.get_data("ownedVehicle", 77, 0, 0)
            enterText &= AM & "EXT=" & dms.get_data("ownedVehicle", 75, 0, 0)
            ' All three arrays have length 1 when none of the fields contains a VM separator,
            ' including when the fields are empty. In that case the saved HPI data is reloaded
            ' only if Appraisal field 112 has content, and the method always returns without
            ' touching the labels.
            If tArrExt.Length = 1 And tArrGlass.Length = 1 And tArrCap.Length = 1 Then
                If dms.get_data("Appraisal", 112, 0, 0).Length > 0 Then
                    LoadSavedHpi()
                End If
                Exit Sub
            End If

            Dim tCnt As Integer = 0
            ' Every non-empty entry overwrites the label and Appraisal field 114 in turn, so the
            ' last non-empty value wins. For example, "" VM "1200" VM "1150" leaves 1150.
            For tCnt = 0 To tArrCap.Length - 1
                If tArrCap(tCnt) <> "" Then lblCap.Text = tArrCap(tCnt) : dms.set_data("Appraisal", 114, 0, 0, tArrCap(tCnt))
            Next tCnt
            For tCnt = 0 To tArrGlass.Length - 1
                If tArrGlass(tCnt) <> "" Then lblGlass.Text = tArrGlass(tCnt) : dms.set_data("Appraisal", 113, 0, 0, tArrGlass(tCnt))
            Next tCnt
            ' A stored value of "0" is shown as "n/a", but field 114 or 113 still receives "0".
            If lblCap.Text = "0" Then lblCap.Text = "n/a"
            If lblGlass.Text = "0" Then lblGlass.Text = "n/a"

            ' Only a genuinely multi-valued extended field is mapped; otherwise every
            ' specification label is reset below.
            If tArrExt.Length > 1 Then
                PopulateExtended(tArrExt, offset)
            Else
                ' ReDim to 30 + offset gives 31 + offset empty entries, which is enough for
                ' PopulateExtended to read indices 0 to 29 without going out of range. Every label
                ' therefore shows "n/a".
                ReDim tArrExt(30 + offset)
                Dim tCtr As Integer
                For tCtr = 0 To tArrExt.Length - 1
                    tArrExt(tCtr) = String.Empty
                Next
                ' The offset is not passed here, so the empty array is read from index 0.
                PopulateExtended(tArrExt)
            End If
        Catch ex As Exception
            LogException(New DorleVo.DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod().Name))
            enterText &= AM & "Error: " & ex.Message
        Finally
            ' The trace is split on the AM separator so that each step is logged as its own entry.
            LogMemberEvents(_CLSID, "loadVehicleDetailFromFile", enterText.Split(CType(AM, Char)))
        End Try
    End Sub
    ''' <summary>
    ''' Disables input and display controls on every tab page, going at most three levels deep:
    ''' direct children, children of a GroupBox or Panel, and children of a Panel inside those.
    ''' Anything nested deeper stays enabled.
    ''' </summary>
    Private Sub LockDown()
        Dim enterText As String = "Enter LockDown"
        For Each tb As DevExpress.XtraTab.XtraTabPage In tabAppraisal.TabPages
            ' Each level has its own Try, so one failing control is logged and the loop moves on
            ' to the next sibling instead of stopping the whole lockdown.
            Try
                For Each ctl As Control In tb.Controls
                    Try
                        If TypeOf (ctl) Is DorleVo.DmsTextBox Then CType(ctl, DorleVo.DmsTextBox).Enabled = False
                        If TypeOf (ctl) Is DorleVo.DmsComboBox Then CType(ctl, DorleVo.DmsComboBox).Enabled = False
                        If TypeOf (ctl) Is DorleVo.DmsModel Then CType(ctl, DorleVo.DmsModel).Enabled = False
                        If TypeOf (ctl) Is DorleVo.DmsCheckBox Then CType(ctl, DorleVo.DmsCheckBox).Enabled = False
                        If TypeOf (ctl) Is PictureBox Then CType(ctl, PictureBox).Enabled = False
                        If TypeOf (ctl) Is RadioButton Then CType(ctl, RadioButton).Enabled = False
                        If TypeOf (ctl) Is System.Windows.Forms.ListView Then CType(ctl, System.Windows.Forms.ListView).Enabled = False
                        If TypeOf (ctl) Is System.Windows.Forms.ComboBox Then CType(ctl, System.Windows.Forms.ComboBox).Enabled = False
                        If TypeOf (ctl) Is DorleVo.DmsLookup Then CType(ctl, DorleVo.DmsLookup).Enabled = False
                        If TypeOf (ctl) Is DorleVo.DmsButton Then CType(ctl, DorleVo.DmsButton).Enabled = False
                        ' Only GroupBox and Panel containers are searched; other container types
                        ' keep their children enabled.
                        If TypeOf (ctl) Is System.Windows.Forms.GroupBox Or TypeOf (ctl) Is System.Windows.Forms.Panel Then
                            For Each x As Control In ctl.Controls
                                Try
                                    If TypeOf (x) Is DorleVo.DmsTextBox Then CType(x, DorleVo.DmsTextBox).Enabled = False
                                    If TypeOf (x) Is DorleVo.DmsComboBox Then CType(x, DorleVo.DmsComboBox).Enabled = False
                                    If TypeOf (x) Is DorleVo.DmsModel Then CType(x, DorleVo.DmsModel).Enabled = False
                                    If TypeOf (x) Is DorleVo.DmsCheckBox Then CType(x, DorleVo.DmsCheckBox).Enabled = False
                                    If TypeOf (x) Is PictureBox Then CType(x, PictureBox).Enabled = False
                                    If TypeOf (x) Is RadioButton Then CType(x, RadioButton).Enabled = False
                                    If TypeOf (x) Is System.Windows.Forms.ListView Then CType(x, System.Windows.Forms.ListView).Enabled = False
                                    If TypeOf (x) Is System.Windows.Forms.ComboBox Then CType(x, System.Windows.Forms.ComboBox).Enabled = False
                                    If TypeOf (x) Is DorleVo.DmsLookup Then CType(x, DorleVo.DmsLookup).Enabled = False
                                    If TypeOf (x) Is DorleVo.DmsButton Then CType(x, DorleVo.DmsButton).Enabled = False
                                    ' The innermost loop has no Try of its own. An error there is
                                    ' caught by the middle handler, so the remaining children of
                                    ' that Panel are skipped, while the next control in the group
                                    ' is still processed.
                                    If TypeOf (x) Is System.Windows.Forms.Panel Then
                                        For Each y As Control In x.Controls
                                            If TypeOf (y) Is DorleVo.DmsTextBox Then CType(y, DorleVo.DmsTextBox).Enabled = False
                                            If TypeOf (y) Is DorleVo.DmsComboBox Then CType(y, DorleVo.DmsComboBox).Enabled = False
                                            If TypeOf (y) Is DorleVo.DmsModel Then CType(y, DorleVo.DmsModel).Enabled = False
                                            If TypeOf (y) Is DorleVo.DmsCheckBox Then CType(y, DorleVo.DmsCheckBox).Enabled = False
                                            If TypeOf (y) Is PictureBox Then CType(y, PictureBox).Enabled = False
                                            If TypeOf (y) Is RadioButton Then CType(y, RadioButton).Enabled = False
                                            If TypeOf (y) Is System.Windows.Forms.ListView Then CType(y, System.Windows.Forms.ListView).Enabled = False
                                            If TypeOf (y) Is System.Windows.Forms.ComboBox Then CType(y, System.Windows.Forms.ComboBox).Enabled = False
                                            If TypeOf (y) Is DorleVo.DmsLookup Then CType(y, DorleVo.DmsLookup).Enabled = False
                                            If TypeOf (y) Is DorleVo.DmsButton Then CType(y, DorleVo.DmsButton).Enabled = False
                                        Next
                                    End If
                                Catch ex As Exception
                                    enterText &= AM & "Error [GroupBox Loop]: " & ex.Message
                                    LogException(New DorleVo.DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod().Name))
                                End Try
                            Next
                        End If
                    Catch ex As Exception
                        enterText &= AM & "Error [TabPage Loop]: " & ex.Message
                        LogException(New DorleVo.DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod().Name))
                    End Try
                Next
            Catch ex As Exception
                enterText &= AM & "Error [Tab Loop]: " & ex.Message
                LogException(New DorleVo.DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod().Name))
            End Try
        Next
    End Sub
    ''' <summary>
    ''' Returns element Number of Arr. An index outside the array, or a missing array, is logged and
    ''' gives an empty string; for example, Number 5 on a 3-element array returns "".
    ''' </summary>
    Private Function FieldValue(ByVal Arr() As String, ByVal Number As Integer)
        FieldValue = String.Empty
        Dim tField As String = String.Empty
        Try
            tField = Arr(Number)
            FieldValue = tField
        Catch ex As Exception
            LogException(New DorleVo.DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod().Name))
        End Try
        Return FieldValue
    End Function
    ''' <summary>
    ''' If Appraisal field 89 is empty at indices 0,0, the method returns and every CAP label keeps
    ''' its current text.
    ''' </summary>
    Public Sub populateCapVal()
        If dms.get_data("Appraisal", 89, 0, 0) = "" Then
            Exit Sub
        End If
        ' Sub-values 1 to 3 of field 89 hold the current clean, average and below-average figures,
        ' shown with a pound sign in front.
        lblCapClean.Text = "£" & dms.get_data("Appraisal", 89, 1, 0)
        lblCapAvg.Text = "£" & dms.get_data("Appraisal", 89, 2, 0)
        lblCapBelowAvg.Text = "£" & dms.get_data("Appraisal", 89, 3, 0)

        ' The previous valuation comes from field 221: sub-value 1 is the date, read through
        ' get_dataDate, and sub-values 2 to 4 are shown as stored, without a pound sign.
        lblCapDatePrevious.Text = dms.get_dataDate("Appraisal", 221, 1, 0)
        lblCapPreviousClean.Text = dms.get_data("Appraisal", 221, 2, 0)
        lblCapPreviousAve.Text = dms.get_data("Appraisal", 221, 3, 0)
        lblCapPreviousBelowAve.Text = dms.get_data("Appraisal", 221, 4, 0)
    End Sub
    ''' <summary>
    ''' Maps fixed positions of the extended array to labels, and "n/a" replaces any empty value.
    ''' Positions 8 to 10 are never read.
    ''' </summary>
    Private Sub PopulateExtended(ByVal extendedData() As String, Optional ByVal offset As Integer = 0)
        Dim tStr As String = "n/a"
        Dim enterText As String = "Enter PopulateExtended"
        Dim tArr2(30) As String
        Dim ctr As Integer
        ' With a positive offset, entries from offset up to index 112 are copied into a fixed
        ' 31-slot array. Reads past the source's end, and writes past slot 30, throw and are
        ' silently ignored; ctr only advances after a successful copy. For example, offset 5 on a
        ' 60-entry array keeps entries 5 to 35.
        If offset > 0 Then
            ctr = 0
            For cnt As Integer = offset To 112
                Try
                    tArr2(ctr) = extendedData(cnt)
                    ctr += 1
                Catch
                    ' Do nothing.
                End Try
            Next
            ' From here on the repacked array replaces the caller's, and its contents are logged.
            extendedData = tArr2
            enterText &= AM & "EXT=" & String.Join(AM, extendedData)
        End If

        Try
            ' If the array has fewer than 30 entries, the first missing index throws. Labels after
            ' that point keep their previous text, and the error is logged.
            lblCherishedDate.Text = extendedData(0).ToString
            If lblCherishedDate.Text = "" Then lblCherishedDate.Text = tStr

            lblCKDate.Text = extendedData(1).ToString
            If lblCKDate.Text = "" Then lblCKDate.Text = tStr


            ' A value of "0" shows "No"; any other non-empty value shows "Yes".
            If extendedData(2) = String.Empty Then lblScrapMarker.Text = tStr Else lblScrapMarker.Text = IIf(extendedData(2).ToString().ToUpper = "0", "No", "Yes")

            lblScrapDate.Text = extendedData(3).ToString
            If lblScrapDate.Text = "" Then lblScrapDate.Text = tStr

            ' Only the exact text "FALSE" shows "No"; any other non-empty text, including
            ' lower-case "false", shows "Yes".
            If extendedData(4) = String.Empty Then lblScrapRemovedMarker.Text = tStr Else lblScrapRemovedMarker.Text = IIf(extendedData(4).ToString() = "FALSE", "No", "Yes")

            ' The economy figures are stored in reverse order: index 7 is urban, 6 is combined and
            ' 5 is extra-urban.
            lblEconUrban.Text = extendedData(7).ToString
            If lblEconUrban.Text = "" Then lblEconUrban.Text = tStr

            lblEconCombined.Text = extendedData(6).ToString
            If lblEconCombined.Text = "" Then lblEconCombined.Text = tStr

            lblEconExtraUrban.Text = extendedData(5).ToString
            If lblEconExtraUrban.Text = "" Then lblEconExtraUrban.Text = tStr

            lblMaxSpeed.Text = extendedData(11).ToString
            If lblMaxSpeed.Text = "" Then lblMaxSpeed.Text = tStr

            lblAcceleration.Text = extendedData(12).ToString
            If lblAcceleration.Text = "" Then lblAcceleration.Text = tStr

            lblPaticulates.Text = extendedData(13).ToString
            If lblPaticulates.Text = "" Then lblPaticulates.Text = tStr

            lblCO2.Text = extendedData(14).ToString
            If lblCO2.Text = "" Then lblCO2.Text = tStr

            lblGrWeight.Text = extendedData(15).ToString
            If lblGrWeight.Text = "" Then lblGrWeight.Text = tStr

            lblUnladenWtVan.Text = extendedData(16).ToString
            If lblUnladenWtVan.Text = "" Then lblUnladenWtVan.Text = tStr

            lblPayloadVan.Text = extendedData(17).ToString
            If lblPayloadVan.Text = "" Then lblPayloadVan.Text = tStr

            lblLoadLenVan.Text = extendedData(18).ToString
            If lblLoadLenVan.Text = "" Then lblLoadLenVan.Text = tStr

            lblWheelBaseVan.Text = extendedData(19).ToString
            If lblWheelBaseVan.Text = "" Then lblWheelBaseVan.Text = tStr

            lblSeats.Text = extendedData(20).ToString
            If lblSeats.Text = "" Then lblSeats.Text = tStr

            lblTechPermMass.Text = extendedData(21).ToString
            If lblTechPermMass.Text = "" Then lblTechPermMass.Text = tStr

            lblTechMassTrailerBrkd.Text = extendedData(22).ToString
            If lblTechMassTrailerBrkd.Text = "" Then lblTechMassTrailerBrkd.Text = tStr

            lblTechMassTrailerUbrkd.Text = extendedData(23).ToString
            If lblTechMassTrailerUbrkd.Text = "" Then lblTechMassTrailerUbrkd.Text = tStr

            lblMinKerbWt.Text = extendedData(24).ToString
            If lblMinKerbWt.Text = "" Then lblMinKerbWt.Text = tStr

            ' Indices 25 to 29 feed the five NCAP picture boxes.
            AssignNcap(pbNcapAdult, extendedData(25).ToString)
            AssignNcap(pbNcapChild, extendedData(26).ToString)
            AssignNcap(pbNcapPed, extendedData(27).ToString)
            AssignNcap(pbNcapSafety, extendedData(28).ToString)
            AssignNcap(pbNcapOverall, extendedData(29).ToString)

            ' These labels have no source in the extended array and are always set to "n/a".
            lblNoCylinders.Text = tStr
            lblEngineLayout.Text = tStr
            lblDisplacement.Text = tStr
            lblPower.Text = tStr
            lblValvesCylinders.Text = tStr
            lblTorque.Text = tStr
            lblNoGears.Text = tStr
            lblGBoxType.Text = tStr
            lblFuelTankCap.Text = tStr
            lblTaxHP.Text = tStr
            lblEffClass.Text = tStr
            lblWidth.Text = tStr
            lblLength.Text = tStr
            lblWheelBase.Text = tStr
            lblMaxTrunk.Text = tStr
            lblMinTrunk.Text = tStr
            lblRoofWeight.Text = tStr
            lblInsNormal.Text = tStr
            lblIns20.Text = tStr
            lblIns50.Text = tStr

        Catch ex As Exception
            enterText &= AM & "Error: " & ex.Message
            LogException(New DorleVo.DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod().Name))
        Finally
            ' Runs whether or not mapping failed, so the repacked data and any error always reach
            ' the member log.
            LogMemberEvents(_CLSID, "PopulateExtended", enterText.Split(CType(AM, Char)))
        End Try
    End Sub
    ''' <summary>
    ''' The picture box is made visible; if that throws, the error is logged and the box is hidden.
    ''' </summary>
    Private Sub AssignNcap(ByRef pb As PictureBox, ByVal Val As String)
        Try
            pb.Visible = True

        Catch ex As Exception
            LogException(New DorleVo.DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod().Name))
            pb.Visible = False
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds lvwOpts from Appraisal field 200, adding one unchecked item per VM-separated value.
    ''' LoadFromDataSet relies on these items existing.
    ''' </summary>
    Private Sub PopulateFeatures()
        Dim enterText As String = "Enter PopulateFeatures"
        Dim tOptionsarr() As String
        Dim tLs As ListViewItem

        Try
            ' Splitting an empty field gives one empty string, so an empty field still adds a
            ' single blank item.
            tOptionsarr = dms.get_data("Appraisal", 200, 0, 0).Split(VM)
            enterText &= AM & "FEATURES=" & dms.get_data("Appraisal", 200, 0, 0)
            Dim len As Integer = tOptionsarr.Length - 1
            Dim cnt As Integer
            ' The list is cleared first, so repeated calls do not duplicate items; any ticks from
            ' an earlier LoadFromDataSet are lost.
            lvwOpts.Items.Clear()
            For cnt = 0 To len
                Try
                    ' A failure on one item is swallowed, and the remaining options are still
                    ' added.
                    tLs = New ListViewItem(tOptionsarr(cnt))
                    lvwOpts.Items.Add(tLs)

                Catch
                End Try

            Next cnt
        Catch ex As Exception
            LogException(New DorleVo.DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod().Name))
            enterText &= AM & "Error: " & ex.Message
        Finally
            LogMemberEvents(_CLSID, "PopulateFeatures", enterText.Split(CType(AM, Char)))
        End Try
    End Sub
    Private Sub ObtainVisualCheckData()
        Try
            Dim strText() As String = New String(1) {}
            ' Without a visual-check control there is nothing to read, so the method returns
            ' quietly.
            If _ctlClass Is Nothing Then Exit Sub
            ' The items are requested only when at least one mark exists.
            If _ctlClass.MarkCount > 0 Then _ctlClass.ItemsStringArray()

        Catch ex As Exception
            LogException(New DorleVo.DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod().Name))
            ' Unlike the loaders above, a failure here is shown to the user as well as logged.
            ShowError(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Ticks each lvwOpts item whose text equals one of the VM-separated values in Appraisal field
    ''' 70. Values with no matching item are ignored, so PopulateFeatures must have filled the list
    ''' first.
    ''' </summary>
    Private Sub LoadFromDataSet()
        ' This read happens before the Try, so an error here reaches the caller and is not logged
        ' by this method.
        Dim tOptions() As String = dms.get_data("Appraisal", 70, 0, 0).Split(VM)
        Dim tTextOptions As String = String.Empty
        Dim enterText As String = "Enter LoadFromDataSet"
        enterText &= AM & "Vehicle Options=" & dms.get_data("Appraisal", 70, 0, 0)
        Try
            Dim len As Integer = tOptions.Length - 1
            Dim cnt As Integer
            Dim count As Integer
            For cnt = 0 To len
                tTextOptions = tOptions(cnt)
                ' Reusing len does not change the outer loop's count, because a VB For evaluates
                ' its upper bound once when the loop starts.
                len = lvwOpts.Items.Count - 1
                For count = 0 To len
                    ' Only the first item with matching text is ticked; a duplicate further down
                    ' the list stays unchecked.
                    If lvwOpts.Items(count).Text = tTextOptions Then
                        lvwOpts.Items(count).Checked = True
                        Exit For
                    End If
                Next count
            Next cnt
        Catch ex As Exception
            Dim tmpEx As String = ex.Message
            enterText &= AM & "Error: " & ex.Message
            LogException(New DorleVo.DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodBase.GetCurrentMethod().Name))
        Finally
            ' The logged trace includes the raw options string, which helps explain any item that
            ' was not ticked.
            LogMemberEvents(_CLSID, "LoadFromDataSet", enterText.Split(CType(AM, Char)))
        End Try
    End Sub


#Region "Private Sub, Function Library - none"

#End Region

End Class
