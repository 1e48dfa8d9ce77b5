' Moves appraisal data between this read-only appraisal form's controls and the dms record store,
' which is read with get_data and written with set_data by record name and attribute number. The
' decide methods check one of five radio buttons per assessment group from a stored value.
' SaveRadioButtons writes the checked buttons' Tag values back to Appraisal attribute 83, one
' value position per group. PopulateMainScreen fills the Appraisal record from the Enquiry record,
' the MultiPX data or the Hpi record, then loads saved Hpi data. Most methods build a log message
' joined with clsDmsData.AM, split it in Finally, and pass it to LogMemberEvents.
Imports DorleVo
Imports MinoZa
Imports JalriTo
Imports PrideRel

Partial Public Class frmViewReadOnlyAppraisal
	Inherits TalvoTia.frmDmsBase

#Region " RadioButton Decide Functions "

    ''' <summary>
    ''' Value is compared with the Integer cases, so "1" checks rbEngConExc and "5" checks
    ''' rbEngCondBad. Any other number leaves every button as it was. A string that cannot be read
    ''' as a number raises a conversion error, which is caught and logged.
    ''' </summary>
    Private Sub EngRadioButtonDecide(ByVal Value As String)
        Const cMETHOD_NAME As String = "EngRadioButtonDecide"
        Dim message As String = "Enter EndRadioButtonDecide"
        Try
            Select Case Value
                Case 1
                    rbEngConExc.Checked = True
                Case 2
                    rbEngConGood.Checked = True
                Case 3
                    rbEngCondAvg.Checked = True
                Case 4
                    rbEngCondPoor.Checked = True
                Case 5
                    rbEngCondBad.Checked = True
            End Select

        Catch ex As System.Exception
            ' Errors are only logged here, never shown to the user, and the Finally block still
            ' records the message.
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodInfo.GetCurrentMethod.Name))
            message += clsDmsData.AM & "Error: " & ex.Message
        Finally
            ' Splitting on AM turns each appended segment into its own log entry.
            LogMemberEvents(_CLSID, cMETHOD_NAME, message.Split(CChar(clsDmsData.AM)))
        End Try
    End Sub

    ''' <summary>
    ''' Same mapping as the engine group: 1 to 5 check rbTransEx through rbTransBad in order, and
    ''' other values change nothing.
    ''' </summary>
    Private Sub TransRadioButtonDecide(ByVal Value As String)
        Const cMETHOD_NAME As String = "TransRadioButtonDecide"
        Dim message As String = "Enter " & cMETHOD_NAME
        Try
            Select Case Value
                Case 1
                    rbTransEx.Checked = True
                Case 2
                    rbTransGood.Checked = True
                Case 3
                    rbTransAve.Checked = True
                Case 4
                    rbTransPoor.Checked = True
                Case 5
                    rbTransBad.Checked = True
            End Select

        Catch ex As System.Exception
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodInfo.GetCurrentMethod.Name))
            message += clsDmsData.AM & "Error: " & ex.Message
        Finally
            LogMemberEvents(_CLSID, cMETHOD_NAME, message.Split(CChar(clsDmsData.AM)))
        End Try
    End Sub

    ''' <summary>
    ''' Value 1 to 5 checks rbExhExcl through rbExhBad in order. Other numbers check nothing.
    ''' </summary>
    Private Sub ExhRadioButtonDecide(ByVal Value As String)
        Const cMETHOD_NAME As String = "ExhRadioButtonDecide"
        Dim message As String = "Enter " & cMETHOD_NAME
        Try
            Select Case Value
                Case 1
                    rbExhExcl.Checked = True
                Case 2
                    rbExhGood.Checked = True
                Case 3
                    rbExhAve.Checked = True
                Case 4
                    rbExhPoor.Checked = True
                Case 5
                    rbExhBad.Checked = True
            End Select

        Catch ex As System.Exception
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodInfo.GetCurrentMethod.Name))
            message += clsDmsData.AM & "Error: " & ex.Message
        Finally
            LogMemberEvents(_CLSID, cMETHOD_NAME, message.Split(CChar(clsDmsData.AM)))
        End Try
    End Sub

    ''' <summary>
    ''' This group and the four after it do not log member events. A conversion error is logged and
    ''' also shown to the user through ShowError.
    ''' </summary>
    Private Sub BrakesRadioButtonDecide(ByVal Value As String)
        Try
            Select Case Value
                Case 1
                    rbBrkEx.Checked = True
                Case 2
                    rbBrkGood.Checked = True
                Case 3
                    rbBrkAve.Checked = True
                Case 4
                    rbBrkPoor.Checked = True
                Case 5
                    rbBrkBad.Checked = True
            End Select

        Catch ex As System.Exception
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodInfo.GetCurrentMethod.Name))
            ShowError(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Value 1 to 5 checks rbTyreEx through rbTyreBad in order. Other numbers check nothing, and
    ''' errors are logged and shown.
    ''' </summary>
    Private Sub TyresRadioButtonDecide(ByVal Value As String)
        Try
            Select Case Value
                Case 1
                    rbTyreEx.Checked = True
                Case 2
                    rbTyreGood.Checked = True
                Case 3
                    rbTyreAve.Checked = True
                Case 4
                    rbTyrePoor.Checked = True
                Case 5
                    rbTyreBad.Checked = True
            End Select

        Catch ex As System.Exception
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodInfo.GetCurrentMethod.Name))
            ShowError(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Value 1 to 5 checks rbSuspEx through rbSuspBad in order. Other numbers check nothing.
    ''' </summary>
    Private Sub SuspRadioButtonDecide(ByVal Value As String)
        Try
            Select Case Value
                Case 1
                    rbSuspEx.Checked = True
                Case 2
                    rbSuspGood.Checked = True
                Case 3
                    rbSuspAve.Checked = True
                Case 4
                    rbSuspPoor.Checked = True
                Case 5
                    rbSuspBad.Checked = True
            End Select

        Catch ex As System.Exception
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodInfo.GetCurrentMethod.Name))
            ShowError(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Value 1 to 5 checks rbEleEx through rbEleBad in order. Other numbers check nothing.
    ''' </summary>
    Private Sub ElecRadioButtonDecide(ByVal Value As String)
        Try
            Select Case Value
                Case 1
                    rbEleEx.Checked = True
                Case 2
                    rbEleGood.Checked = True
                Case 3
                    rbEleAve.Checked = True
                Case 4
                    rbElePoor.Checked = True
                Case 5
                    rbEleBad.Checked = True
            End Select

        Catch ex As System.Exception
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodInfo.GetCurrentMethod.Name))
            ShowError(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Value 1 to 5 checks rbIntEx through rbIntBad in order. Other numbers check nothing.
    ''' </summary>
    Private Sub InternalRadioButtonDecide(ByVal Value As String)
        Try
            Select Case Value
                Case 1
                    rbIntEx.Checked = True
                Case 2
                    rbIntGood.Checked = True
                Case 3
                    rbIntAve.Checked = True
                Case 4
                    rbIntPoor.Checked = True
                Case 5
                    rbIntBad.Checked = True
            End Select

        Catch ex As System.Exception
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodInfo.GetCurrentMethod.Name))
            ShowError(ex.Message)
        End Try
    End Sub

#End Region

#Region " UserControl Code "

    ''' <summary>
    ''' Copies the visual-check control's three strings into Appraisal attributes 79, 80 and 81. It
    ''' does nothing when _ctlClass is Nothing.
    ''' </summary>
    Private Sub SaveVisualCheck()
        Const cMETHOD_NAME As String = "SaveVisualCheck"
        Dim message As String = "Enter " & cMETHOD_NAME
        Try
            If Not _ctlClass Is Nothing Then
                ' The array must hold at least three elements. A shorter one raises an index error
                ' before any set_data call, so nothing is written and the error is shown.
                Dim strArray() As String = _ctlClass.ItemsStringArray
                Dim strCoords As String = strArray(0)
                Dim strComment As String = strArray(1)
                Dim strPxAdditions As String = strArray(2)

                With dms
                    .set_data("Appraisal", 79, 0, 0, strCoords)
                    .set_data("Appraisal", 80, 0, 0, strComment)
                    .set_data("Appraisal", 81, 0, 0, strPxAdditions)

                    ' The saved values are appended to the log message so the Finally block
                    ' records what was written.
                    message += clsDmsData.AM & "Coordinates=" & strCoords
                    message += clsDmsData.AM & "Text=" & strComment
                    message += clsDmsData.AM & "Additional=" & strPxAdditions
                End With
            End If
        Catch ex As System.Exception
            message += clsDmsData.AM & "Error: " & ex.Message
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodInfo.GetCurrentMethod.Name))
            ShowError(ex.Message)
        Finally
            LogMemberEvents(_CLSID, cMETHOD_NAME, message.Split(CChar(DorleVo.clsDmsData.AM)))
        End Try
    End Sub

    Private Sub SaveMainComments()
    End Sub

    ''' <summary>
    ''' Saves the overall-assessment choices from the radio buttons into Appraisal attribute 83. The
    ''' value position (1 to 8) selects the group, in the same order as the decide methods above.
    ''' </summary>
    Private Sub SaveRadioButtons()
        Const cMETHOD_NAME As String = "SaveRadioButtons"
        Dim message As String = "Saving Overall Assesment data..."

        Try
            'Retrieve data from radio buttons on "Overall Assesment tab" page
            For Each parentControl As Control In gbOverallAssessment.Controls
                If TypeOf parentControl Is Panel Then
                    For Each subControl As Control In parentControl.Controls
                        If TypeOf subControl Is RadioButton Then
                            Dim rbControl As RadioButton = subControl
                            ' The group is found from the first five letters of the control name.
                            ' For example, rbTransGood gives "RBTRA", so a checked rbTransGood
                            ' writes its Tag at position 2. A name shorter than five characters
                            ' raises an error that ends the whole loop.
                            Select Case subControl.Name.Substring(0, 5).ToUpper
                                Case "RBENG"
                                    ' Unchecked buttons write nothing. A group with no checked
                                    ' button leaves whatever value its position already held.
                                    If rbControl.Checked Then
                                        dms.set_data("Appraisal", 83, 1, 0, rbControl.Tag)
                                    End If
                                Case "RBTRA"
                                    If rbControl.Checked Then
                                        dms.set_data("Appraisal", 83, 2, 0, rbControl.Tag)
                                    End If
                                Case "RBEXH"
                                    If rbControl.Checked Then
                                        dms.set_data("Appraisal", 83, 3, 0, rbControl.Tag)
                                    End If
                                Case "RBBRK"
                                    If rbControl.Checked Then
                                        dms.set_data("Appraisal", 83, 4, 0, rbControl.Tag)
                                    End If
                                Case "RBTYR"
                                    If rbControl.Checked Then
                                        dms.set_data("Appraisal", 83, 5, 0, rbControl.Tag)
                                    End If
                                Case "RBSUS"
                                    If rbControl.Checked Then
                                        dms.set_data("Appraisal", 83, 6, 0, rbControl.Tag)
                                    End If
                                Case "RBELE"
                                    If rbControl.Checked Then
                                        dms.set_data("Appraisal", 83, 7, 0, rbControl.Tag)
                                    End If
                                Case "RBINT"
                                    If rbControl.Checked Then
                                        dms.set_data("Appraisal", 83, 8, 0, rbControl.Tag)
                                    End If
                            End Select
                        End If
                    Next
                End If
            Next

        Catch ex As System.Exception
            message += clsDmsData.AM & "Error: " & ex.Message
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodInfo.GetCurrentMethod.Name))
        Finally
            LogMemberEvents(_CLSID, cMETHOD_NAME, message.Split(CChar(DorleVo.clsDmsData.AM)))
        End Try

    End Sub

    ''' <summary>
    ''' Sets Checked and only logs a failure. The caller is never told that the assignment failed.
    ''' </summary>
    Private Sub AssignRadioButton(ByRef Ctl As RadioButton, ByVal Val As Boolean)
        Try
            Ctl.Checked = Val
        Catch ex As System.Exception
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodInfo.GetCurrentMethod.Name))
        End Try
    End Sub

    ''' <summary>
    ''' Copies an Enquiry attribute into an Appraisal attribute only when the Appraisal value is
    ''' empty and the Enquiry value is not. Existing appraisal data is never overwritten. For
    ''' example, Appraisal 10 = "" and Enquiry 50 = "X" gives Appraisal 10 = "X". If Appraisal 10
    ''' already holds "Y", it stays "Y".
    ''' </summary>
    Private Sub BackFillIfRequired(ByVal AppraisalAtt As Integer, ByVal EnquiryAtt As Integer)
        Dim message As String = "Saving form data for back-fill of Vehicle Display..."
        Try
            Dim enqval As String = dms.get_data("Enquiry", EnquiryAtt, 0, 0)
            If dms.get_data("Appraisal", AppraisalAtt, 0, 0).Length = 0 AndAlso enqval <> String.Empty Then
                dms.set_data("Appraisal", AppraisalAtt, 0, 0, enqval)
            End If
        Catch ex As System.Exception
            message += clsDmsData.AM & "Error: " & ex.Message
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodInfo.GetCurrentMethod.Name))
        Finally
            ' The log entry is written on every call, whether or not a copy was made.
            LogMemberEvents(_CLSID, "BackFillIfRequired", message.Split(CChar(clsDmsData.AM)))
        End Try
    End Sub

    ''' <summary>
    ''' Maps fixed positions of the split MultiPX array onto Appraisal attributes. Positions 6, 11,
    ''' 12, 14, 15 and 16 are not used.
    ''' </summary>
    Private Sub PopulateMultiPxData(ByVal PxData() As String)
        Const cAPP As String = "Appraisal" 'Needs to map the data to the appraisal record
        ' Each write goes through UpdateControl, so a missing array element just leaves that
        ' attribute unset.
        UpdateControl(cAPP, 10, PxData, 0)   'M'FR'
        UpdateControl(cAPP, 11, PxData, 1)   'MODEL
        UpdateControl(cAPP, 18, PxData, 2)   'VARIANT
        UpdateControl(cAPP, 24, PxData, 3)   'COLOUR
        UpdateControl(cAPP, 21, PxData, 4)   'REGDATE
        UpdateControl(cAPP, 13, PxData, 5)   'REGNO
        UpdateControl(cAPP, 205, PxData, 7)  'TRANSMISSION
        UpdateControl(cAPP, 92, PxData, 8)   'SERIAL NO
        UpdateControl(cAPP, 94, PxData, 9)   'ENGINE NO
        UpdateControl(cAPP, 87, PxData, 10)  'MILEAGE
        UpdateControl(cAPP, 12, PxData, 13)   'MODEL CODE
        UpdateControl(cAPP, 17, PxData, 17)  'Meginf
        ' Unlike the writes above, this line reads PxData(13) directly. An array with fewer than
        ' 14 elements raises an error to the caller after the earlier attributes have already been
        ' written.
        Me.Text = "Full Vehicle Appraisal [MultiPX-" & PxData(13).Trim & "]"
        ' Refreshes the bound controls so they show the values just written.
        dms.RefreshControls()
    End Sub

    ''' <summary>
    ''' Writes one array element to one attribute. Any error, such as an index past the array end,
    ''' is swallowed without logging.
    ''' </summary>
    Private Sub UpdateControl(ByVal RecordName As String, ByVal AttNo As Integer, ByVal Arr() As String, ByVal ElemNo As Integer)
        Try
            dms.set_data(RecordName, AttNo, 0, 0, Arr(ElemNo))
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Chooses the source for the vehicle fields from Enquiry attribute 65. When it is empty, the
    ''' Appraisal fields are overwritten from MultiPX data or from the Enquiry record. Otherwise
    ''' only empty Appraisal fields are back-filled.
    ''' </summary>
    Private Sub PopulateMainScreen()
        Const cMETHOD_NAME As String = "PopulateMainScreen"
        Dim message As String = "Enter " & cMETHOD_NAME
        Try
            With dms
                If dms.get_data("Enquiry", 65, 0, 0) = "" Then
                    'To prepopulate the vehicle registration with vehicle attributes contained within the enquiry record.
                    'Use the Enquiry record for appraisals from scripted enquiries.  
                    If _isMultiPxAppraisal Then
                        ' MultiPxData fields are separated by clsDmsData.SVM. When it is Nothing,
                        ' only the Hpi and SIV writes below happen.
                        If Not IsNothing(MultiPxData) Then
                            PopulateMultiPxData(MultiPxData.Split(CChar(DorleVo.clsDmsData.SVM)))
                        End If
                        ' This runs after PopulateMultiPxData, so Hpi attribute 7 replaces the
                        ' value element 17 put in Appraisal 17, even when the Hpi value is empty.
                        .set_data("Appraisal", 17, 0, 0, .get_data("Hpi", 7, 0, 0)) 'MultiPx has new data set for MEG
                        ' A non-empty SIV replaces the value that MultiPX element 8 wrote to
                        ' attribute 92.
                        If SIV.Length > 0 Then
                            .set_data("Appraisal", 92, 0, 0, SIV)
                        End If
                    Else
                        message += DorleVo.clsDmsData.AM & "No appraisal data passed, extracting from Enquiry..."
                        ' In this branch every listed attribute is overwritten, including with
                        ' empty Enquiry values. The later back-fill branch never overwrites.
                        .set_data("Appraisal", 10, 0, 0, .get_data("Enquiry", 50, 0, 0))
                        .set_data("Appraisal", 12, 0, 0, .get_data("Enquiry", 63, 0, 0))
                        .set_data("Appraisal", 11, 0, 0, .get_data("Enquiry", 51, 0, 0))
                        .set_data("Appraisal", 18, 0, 0, .get_data("Enquiry", 52, 0, 0))
                        .set_data("Appraisal", 13, 0, 0, .get_data("Enquiry", 55, 0, 0))
                        .set_data("Appraisal", 24, 0, 0, .get_data("Enquiry", 53, 0, 0))
                        .set_data("Appraisal", 17, 0, 0, .get_data("Hpi", 7, 0, 0))
                        .set_data("Appraisal", 21, 0, 0, .get_data("Enquiry", 54, 0, 0))
                        .set_data("Appraisal", 23, 0, 0, .get_data("Enquiry", 100, 0, 0))
                        If SIV.Length > 0 Then
                            .set_data("Appraisal", 92, 0, 0, SIV)
                        End If
                    End If
                Else
                    ' The back-fill path covers the same Enquiry-to-Appraisal pairs as the branch
                    ' above, but it leaves attributes 17, 23 and 92 untouched.
                    BackFillIfRequired(10, 50)
                    BackFillIfRequired(12, 63)
                    BackFillIfRequired(11, 51)
                    BackFillIfRequired(18, 52)
                    BackFillIfRequired(13, 55)
                    BackFillIfRequired(24, 53)
                    BackFillIfRequired(21, 54)
                End If
            End With

            ' Saved Hpi data loads only after the vehicle fields have been filled by one of the
            ' branches above.
            LoadSavedHpi()
            If dms.get_data("Appraisal", 205, 0, 0) = "" Then
                ' An empty attribute 205 is filled with attributes 84, 85 and 86 joined with no
                ' separator. For example, "A", "" and "" give "A". If all three are empty, 205
                ' stays empty.
                dms.set_data("Appraisal", 205, 0, 0, dms.get_data("Appraisal", 84, 0, 0) & dms.get_data("Appraisal", 85, 0, 0) & dms.get_data("Appraisal", 86, 0, 0))
            End If

        Catch ex As System.Exception
            LogException(New DmsNavigatorException(ex.Message, ex, "JalriTo", dms.dbVersion, dms.navUser, System.Reflection.MethodInfo.GetCurrentMethod.Name))
            message += DorleVo.clsDmsData.AM & "Error: " & ex.Message
        Finally
            LogMemberEvents(_CLSID, cMETHOD_NAME, message.Split(CChar(DorleVo.clsDmsData.AM)))
        End Try

    End Sub

#End Region

End Class
