' Part of a read-only appraisal form that fills labels and an option list from the "Appraisal"
' record, keeps the annotation list in step with the graphical inspection control _ctlClass, looks
' up a customer's owned vehicle and saves the appraisal. Option rows come from field 200 and are
' then ticked from field 70, so PopulateFeatures must run before LoadFromDataSet. Each annotation
' row stores its mark number in the first column, and the delete, comment and redraw paths all
' rely on that number. Most methods catch their own errors, pass them to LogException, and either
' show them with ShowError or record a trace through LogMemberEvents.
Imports System.Collections.Generic
Imports DorleVo
Imports DorleVo.clsDmsData

Partial Public Class frmViewReadOnlyAppraisal
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' Fills the Main and Vehicle Detail labels from a positional array, showing "n/a" for any
    ''' empty entry. With an offset, the entries from that index onward are first copied into a
    ''' fresh array, so that every later index counts from the offset.
    ''' </summary>
    Private Sub PopulateExtended(ByVal extendedData() As String, Optional ByVal offset As Integer = 0)
        Dim NA As String = "n/a"
        Dim msg As String
        Dim DataArray() As String
        Dim DataCount As Integer

        msg = "Enter PopulateExtended"
        ' DataArray has 31 slots. Reads past the end of extendedData and writes past slot 30 both
        ' throw and are skipped, so at most 31 values are kept. For example, with offset 80 the
        ' slots hold source entries 80 to 110.
        If offset > 0 Then
            ReDim DataArray(30)
            DataCount = 0
            For i As Integer = offset To 112
                Try
                    DataArray(DataCount) = extendedData(i)
                    DataCount += 1
                Catch
                End Try
            Next
            extendedData = DataArray
            msg &= AM & "EXT=" & String.Join(AM, extendedData)
        End If

        ' Slots that received no value stay Nothing, and calling ToString on one throws. The catch
        ' then skips every assignment after it, so those labels keep whatever they showed before.
        Try
            '-- MAIN Tab

            lblCherishedDate.Text = extendedData(0).ToString()
            If lblCherishedDate.Text = "" Then lblCherishedDate.Text = NA
            lblCKDate.Text = extendedData(1).ToString()
            If lblCKDate.Text = "" Then lblCKDate.Text = NA

            ' In Visual Basic, comparing to String.Empty is also true for Nothing, so a missing
            ' scrap marker shows "n/a". Only "0" maps to "No"; any other value, such as "1" or
            ' "Y", maps to "Yes".
            If extendedData(2) = String.Empty Then
                lblScrapMarker.Text = NA
            Else
                lblScrapMarker.Text = IIf(extendedData(2).ToString().ToUpper() = "0", "No", "Yes")
            End If
            lblScrapDate.Text = extendedData(3).ToString()
            If lblScrapDate.Text = "" Then lblScrapDate.Text = NA
            If extendedData(4) = String.Empty Then
                lblScrapRemovedMarker.Text = NA
            Else
                ' This comparison is case-sensitive: only the exact text "FALSE" gives "No", and
                ' "false" gives "Yes".
                lblScrapRemovedMarker.Text = IIf(extendedData(4).ToString() = "FALSE", "No", "Yes")
            End If

            ' Fuel economy is read in reverse order: urban is index 7, combined is 6 and
            ' extra-urban is 5. Indices 8 to 10 are not read.
            lblEconUrban.Text = extendedData(7).ToString()
            If lblEconUrban.Text = "" Then lblEconUrban.Text = NA
            lblEconCombined.Text = extendedData(6).ToString()
            If lblEconCombined.Text = "" Then lblEconCombined.Text = NA
            lblEconExtraUrban.Text = extendedData(5).ToString()
            If lblEconExtraUrban.Text = "" Then lblEconExtraUrban.Text = NA
            lblMaxSpeed.Text = extendedData(11).ToString()
            If lblMaxSpeed.Text = "" Then lblMaxSpeed.Text = NA
            lblAcceleration.Text = extendedData(12).ToString()
            If lblAcceleration.Text = "" Then lblAcceleration.Text = NA
            lblPaticulates.Text = extendedData(13).ToString()
            If lblPaticulates.Text = "" Then lblPaticulates.Text = NA
            lblCO2.Text = extendedData(14).ToString()
            If lblCO2.Text = "" Then lblCO2.Text = NA
            '-- Vehicle Detail tab
            lblGrWeight.Text = extendedData(15).ToString()
            If lblGrWeight.Text = "" Then lblGrWeight.Text = NA
            lblUnladenWtVan.Text = extendedData(16).ToString()
            If lblUnladenWtVan.Text = "" Then lblUnladenWtVan.Text = NA
            lblPayloadVan.Text = extendedData(17).ToString()
            If lblPayloadVan.Text = "" Then lblPayloadVan.Text = NA
            lblLoadLenVan.Text = extendedData(18).ToString()
            If lblLoadLenVan.Text = "" Then lblLoadLenVan.Text = NA
            lblWheelBaseVan.Text = extendedData(19).ToString()
            If lblWheelBaseVan.Text = "" Then lblWheelBaseVan.Text = NA
            lblSeats.Text = extendedData(20).ToString()
            If lblSeats.Text = "" Then lblSeats.Text = NA
            lblTechPermMass.Text = extendedData(21).ToString()
            If lblTechPermMass.Text = "" Then lblTechPermMass.Text = NA
            lblTechMassTrailerBrkd.Text = extendedData(22).ToString()
            If lblTechMassTrailerBrkd.Text = "" Then lblTechMassTrailerBrkd.Text = NA
            lblTechMassTrailerUbrkd.Text = extendedData(23).ToString()
            If lblTechMassTrailerUbrkd.Text = "" Then lblTechMassTrailerUbrkd.Text = NA
            lblMinKerbWt.Text = extendedData(24).ToString()
            If lblMinKerbWt.Text = "" Then lblMinKerbWt.Text = NA
            ' Indices 25 to 29 are star ratings. AssignNcap turns each one into an image or hides
            ' the picture box.
            AssignNcap(pbNcapAdult, extendedData(25).ToString())
            AssignNcap(pbNcapChild, extendedData(26).ToString())
            AssignNcap(pbNcapPed, extendedData(27).ToString())
            AssignNcap(pbNcapSafety, extendedData(28).ToString())
            AssignNcap(pbNcapOverall, extendedData(29).ToString())

            ' These labels have no source in the extended data, so they are always set to "n/a".
            lblNoCylinders.Text = NA
            lblEngineLayout.Text = NA
            lblDisplacement.Text = NA
            lblPower.Text = NA
            lblValvesCylinders.Text = NA
            lblTorque.Text = NA
            lblNoGears.Text = NA
            lblGBoxType.Text = NA
            lblFuelTankCap.Text = NA
            lblTaxHP.Text = NA
            lblEffClass.Text = NA
            lblWidth.Text = NA
            lblLength.Text = NA
            lblWheelBase.Text = NA
            lblMaxTrunk.Text = NA
            lblMinTrunk.Text = NA
            lblRoofWeight.Text = NA
            lblInsNormal.Text = NA
            lblIns20.Text = NA
            lblIns50.Text = NA

        Catch ex As Exception
            msg &= AM & "Error: " & ex.Message
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodInfo.GetCurrentMethod().Name))
        Finally
            ' msg has its entries joined with AM and is split on AM again here, so each logged
            ' entry is one step of the trace, including any error text.
            LogMemberEvents(_CLSID, "PopulateExtended", msg.Split(AM))
        End Try
    End Sub

    ''' <summary>
    ''' Copies one of the reference images pbA1 to pbA5 into pb for a rating from "1" to "5". Any
    ''' other text, including "" or " 3", hides the box, so a rating of "3" shows pbA3's image and
    ''' anything unexpected shows nothing.
    ''' </summary>
    Private Sub AssignNcap(ByRef pb As PictureBox, ByVal Val As String)
        Try
            pb.Visible = True
            Select Case Val
                Case ""
                    pb.Visible = False
                Case "1"
                    pb.Image = pbA1.Image
                Case "2"
                    pb.Image = pbA2.Image
                Case "3"
                    pb.Image = pbA3.Image
                Case "4"
                    pb.Image = pbA4.Image
                Case "5"
                    pb.Image = pbA5.Image
                Case Else
                    pb.Visible = False
            End Select
        Catch ex As Exception
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodInfo.GetCurrentMethod().Name))
            pb.Visible = False
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds lvwOpts with one unchecked row per entry of Appraisal field 200, split on VM. An
    ''' empty field still gives one blank row, because splitting "" returns a single empty string.
    ''' </summary>
    Private Sub PopulateFeatures()
        Dim FeaturesArrayV() As String
        Dim ListCount As Integer
        Dim ncount As Integer
        Dim NewLVW As ListViewItem
        Dim msg As String

        msg = "Enter PopulateFeatures"
        Try
            FeaturesArrayV = dms.get_data("Appraisal", 200, 0, 0).Split(VM)
            ncount = FeaturesArrayV.Length - 1
            msg &= AM & "FEATURES=" & dms.get_data("Appraisal", 200, 0, 0)
            lvwOpts.Items.Clear()
            ' Each row is added in its own Try, so a failing entry is skipped and the remaining
            ' rows are still added.
            For ListCount = 0 To ncount
                Try
                    NewLVW = New ListViewItem(FeaturesArrayV(ListCount))
                    lvwOpts.Items.Add(NewLVW)
                Catch
                End Try
            Next

            ' The panel colours are set here as part of the same populate step and run only when
            ' the list was built without an exception.
            pCustEmail.BackColor = Color.WhiteSmoke
            pnlcust2.BackColor = Color.WhiteSmoke
            pnlcust3.BackColor = Color.WhiteSmoke
            pCustName.BackColor = Color.WhiteSmoke
            pnlSplit.BackColor = Color.DarkBlue

        Catch ex As Exception
            '+++Log Error+++
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodInfo.GetCurrentMethod().Name))
            msg &= AM & "Error: " & ex.Message
        Finally
            LogMemberEvents(_CLSID, "PopulateFeatures", msg.Split(AM))
        End Try
    End Sub

    ''' <summary>
    ''' _ctlClass may be Nothing, and ItemsStringArray is only read when the control exists and
    ''' holds at least one mark.
    ''' </summary>
    Private Sub ObtainVisualCheckData()
        Dim ItemArray(1) As String

        Try
            If Not _ctlClass Is Nothing Then
                If _ctlClass.MarkCount > 0 Then
                    ItemArray = _ctlClass.ItemsStringArray
                End If
            End If
        Catch ex As Exception
            '+++Log Error+++
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodInfo.GetCurrentMethod().Name))
            ShowError(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Ticks the rows of lvwOpts whose text exactly matches an entry of Appraisal field 70. Entries
    ''' with no matching row are ignored, and when rows repeat only the first match is ticked,
    ''' because of the Exit For.
    ''' </summary>
    Private Sub LoadFromDataSet()
        Dim FeaturesArrayV() As String
        Dim strArray As String
        Dim msg As String

        msg = "Enter LoadFromDataSet"

        Try
            FeaturesArrayV = dms.get_data("Appraisal", 70, 0, 0).Split(VM)  'load the array with the data
            msg &= AM & "Vehicle Options=" & dms.get_data("Appraisal", 70, 0, 0)

            For ncount = 0 To FeaturesArrayV.Length - 1
                strArray = FeaturesArrayV(ncount)
                ' Only rows that already exist can be ticked, which is why PopulateFeatures has to
                ' fill the list first.
                For lvwcount = 0 To lvwOpts.Items.Count - 1
                    If lvwOpts.Items.Item(lvwcount).Text = strArray Then
                        lvwOpts.Items.Item(lvwcount).Checked = True
                        Exit For
                    End If
                Next
            Next
        Catch ex As Exception
            Dim errMessage As String = ex.Message
            msg &= AM & "Error: " & ex.Message
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodInfo.GetCurrentMethod().Name))
        Finally
            LogMemberEvents(_CLSID, "LoadFromDataSet", msg.Split(AM))
        End Try

    End Sub

    ''' <summary>
    ''' Adds a row for the newest mark, taking its number from MarkCount, so it assumes marks are
    ''' numbered from 1 and that the newest mark's number equals the count. For example, after a
    ''' third mark the row reads "3", the annotation, and then the extra text or the placeholder.
    ''' </summary>
    Private Sub ShowAnnotation()
        Try
            Dim lvi As ListViewItem
            Dim txt As String

            lvi = New ListViewItem
            lvi.Text = _ctlClass.MarkCount.ToString
            lvi.SubItems.Add(_ctlClass.GetAnnotation(_ctlClass.MarkCount))
            txt = _ctlClass.GetAdditionalText(_ctlClass.MarkCount)
            ' GetAdditionalText may return Nothing. Turning that into an empty string lets the
            ' next check show the "Click to Add..." placeholder.
            If txt Is Nothing = True Then txt = String.Empty
            If txt.Length = 0 Then
                txt = "Click to Add..."
            End If
            lvi.SubItems.Add(txt)
            lvwAnnotation.Items.Add(lvi)
        Catch ex As Exception
            '+++Log Error+++
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodInfo.GetCurrentMethod().Name))
            ShowError(ex.Message)
        End Try
    End Sub


    Private Sub dmsBtnStartOver_Click(sender As Object, e As EventArgs)
        Try
            Dim s As String
            s = ""
            ' Val returns 0 for empty or non-numeric text, so only a non-zero Appraisal field 10
            ' resets the control onto the van blueprint. Otherwise Reset gets an empty name.
            If Val(dms.get_data("Appraisal", 10, 0, 0)) <> 0 Then s = "vanBlueprint.png"
            If Not _ctlClass Is Nothing Then
                _ctlClass.Reset(s)
                ' The annotation rows are cleared together with the marks, so that no row points
                ' at a mark that no longer exists.
                lvwAnnotation.Items.Clear()
                LogMemberEvents(_CLSID, "dmsBtnStartOver_Click", {"Resetting Graphical Inspection"})
            End If
        Catch ex As Exception
            '+++Log Error+++
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodInfo.GetCurrentMethod().Name))
        End Try
    End Sub

    ''' <summary>
    ''' Raised by the control when a new mark is annotated; a row is added for it.
    ''' </summary>
    Private Sub _ctlClass_Annotated(Text As String) Handles _ctlClass.Annotated
        ShowAnnotation()
    End Sub

    ''' <summary>
    ''' Leaving a selection empties the annotation list without touching the marks.
    ''' </summary>
    Private Sub _ctlClass_SelectionEscaped() Handles _ctlClass.SelectionEscaped
        lvwAnnotation.Items.Clear()
    End Sub

    ''' <summary>
    ''' Unlike ShowAnnotation, this handler gets the mark number from the event, so it can add a row
    ''' for any existing mark rather than only the newest one.
    ''' </summary>
    Private Sub _ctlClass_Reannotated(Text As String, ItemNumber As Integer) Handles _ctlClass.Reannotated
        Dim lvi As ListViewItem
        Dim txt As String

        lvi = New ListViewItem
        Try
            lvi.Text = ItemNumber
            lvi.SubItems.Add(Text)
            txt = _ctlClass.GetAdditionalText(ItemNumber)
            If txt Is Nothing = True Then txt = String.Empty
            If txt.Length = 0 Then
                txt = "Click to Add..."
            End If
            lvi.SubItems.Add(txt)
            lvwAnnotation.Items.Add(lvi)
        Catch ex As Exception
            '+++Log Error+++
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodInfo.GetCurrentMethod().Name))
            ShowError(ex.Message)
        End Try
    End Sub

    Private Sub dmsBtnDelSelected_Click(sender As Object, e As EventArgs)

        Try
            Dim Idx As Integer

            lvwAnnotation.SuspendLayout()

            ' Marks are removed from the highest number down so that removing a mark does not
            ' shift the numbers of marks still to be removed. RemoveAt takes the 1-based mark
            ' number stored in the first column of each row.
            Dim marks As New List(Of Integer)
            For Idx = lvwAnnotation.Items.Count - 1 To 0 Step -1
                If lvwAnnotation.Items.Item(Idx).Checked = True Then
                    marks.Add(Integer.Parse(lvwAnnotation.Items.Item(Idx).Text))
                End If
            Next
            ' Sort followed by Reverse gives descending order. For example, ticked rows 3, 7 and 1
            ' become 7, 3, 1.
            marks.Sort()
            marks.Reverse()
            For Each m As Integer In marks
                _ctlClass.RemoveAt(m)
            Next
            ' The list is cleared instead of having individual rows removed, because the remaining
            ' marks may now carry different numbers.
            lvwAnnotation.Items.Clear()
            _ctlClass.Redraw()

            lvwAnnotation.ResumeLayout()
        Catch ex As Exception
            '+++Log Error+++
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodInfo.GetCurrentMethod().Name))
            ShowError(ex.Message)
        End Try
    End Sub

    Private Sub dmsBtnQuickUndo_Click(sender As Object, e As EventArgs)
        Try
            ' The rows are cleared before the undo so that none of them refers to the mark that is
            ' being removed.
            lvwAnnotation.Items.Clear()
            _ctlClass.UndoLast()
        Catch ex As Exception
            '+++Log Error+++
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodInfo.GetCurrentMethod().Name))
            ShowError(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Makes sure the "tmp" and "ownedVehicle" records exist, puts the customer id and the
    ''' registration into tmp, and then stores the server program's reply as the ownedVehicle
    ''' record.
    ''' </summary>
    Private Sub dmsBtnCheckCustomerVehicles_Click(sender As Object, e As EventArgs)
        Try
            dms.PleaseWait("Checking database...")
            If dms.RecordExists("tmp") = False Then dms.CreateRecordOnly("tmp")
            If dms.RecordExists("ownedVehicle") = False Then dms.CreateRecordOnly("ownedVehicle")
            dms.set_data("tmp", 1, 0, 0, _CustomerId)
            ' The registration is stored without spaces and in upper case, so "ab12 cde" is sent
            ' as "AB12CDE".
            dms.set_data("tmp", 2, 0, 0, dmsTxtReg.Text.Replace(" ", "").ToUpper)

            dms.set_record("ownedVehicle", dms.CallProg("WIN.CUSTOMER.APPRAISAL.OWNEDVEHICLE", dms.get_record("tmp")))

        Catch ex As Exception
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodInfo.GetCurrentMethod().Name))
            ShowError(ex.Message)
        Finally
            ' This runs in Finally, so the wait message is cleared even when the lookup fails.
            dms.PleaseWaitClear()
        End Try
    End Sub

    Private Sub txtCommentOnAnnotation_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCommentOnAnnotation.KeyDown
        Dim i As Integer
        Try
            ' Return commits the typed comment into the third column of the selected row and
            ' passes it to the control under the mark number held in that row's first column.
            If e.KeyCode = Keys.Return Then
                If Not lvwAnnotation.SelectedItems(0) Is Nothing Then
                    ' Line breaks are removed, so a comment is always stored as a single line.
                    lvwAnnotation.SelectedItems(0).SubItems(2).Text = txtCommentOnAnnotation.Text.Replace(ControlChars.NewLine, "")
                    txtCommentOnAnnotation.Visible = False
                    i = Integer.Parse(lvwAnnotation.SelectedItems(0).Text)
                    If IsNumeric(i) Then _ctlClass.SetAdditionalText(i, lvwAnnotation.SelectedItems(0).SubItems(2).Text)
                End If
            End If
        Catch ex As Exception
            ShowError(ex.Message)
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodInfo.GetCurrentMethod().Name))
        End Try
    End Sub

    ''' <summary>
    ''' Leaving the box hides it and throws away any text that was not committed with Return.
    ''' </summary>
    Private Sub txtCommentOnAnnotation_LostFocus(sender As Object, e As EventArgs) Handles txtCommentOnAnnotation.LostFocus
        txtCommentOnAnnotation.Visible = False
        txtCommentOnAnnotation.Text = ""
    End Sub


    Private Sub PopulateTables()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' Save catches, logs and shows its own errors; the form closes only when this save
        ' succeeded.
        Dim wasSaved As Boolean = _saved
        ' Clearing the flag first means only a successful save in this call can close the form. On
        ' failure the earlier value is restored, so a previous successful save is not forgotten.
        _saved = False
        Save()
        If _saved Then
            Close()
        Else
            _saved = wasSaved
        End If
    End Sub

    ''' <summary>
    ''' The section saves run first so that they can write into the Appraisal record. Fields 150,
    ''' 113 and 114 are set next, along with the vehicle data when it is present, and then the whole
    ''' record is sent to WIN.CUSTOMER.APPRAISAL.SAVE.
    ''' </summary>
    Private Sub Save()
        Try
            SaveMainComments()
            SaveVisualCheck()
            SaveRadioButtons()
            dms.set_data("Appraisal", 150, 0, 0, _enqNo)
            dms.set_data("Appraisal", 113, 0, 0, lblGlass.Text)
            dms.set_data("Appraisal", 114, 0, 0, lblCap.Text)

            If Not IsNothing(VehicleData) Then
                SaveVehicleData()
            End If
            dms.CallProg("WIN.CUSTOMER.APPRAISAL.SAVE", dms.get_record("Appraisal"))

            ' After the record is saved, the attached-file list is switched to appraisal files and
            ' refreshed for AppraisalNo.
            DmsNewFileLibrary1.FileContext = DorleVo.DmsNewFileLibrary.NavigatorFile.EntityAppraisals
            DmsNewFileLibrary1.refershList(AppraisalNo)

            ' This is set only after every step has succeeded, so an exception anywhere above
            ' leaves _saved False and btnSave_Click keeps the form open.
            _saved = True
        Catch ex As Exception
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodInfo.GetCurrentMethod().Name))
            ShowError(ex.Message)
        End Try
    End Sub


End Class
