' Drives a warranty claim form whose values all live in the dms record "FordWarrData", with
' repair-type parameters looked up in "ParamRec". The repair type's code prefix decides which
' inputs are shown or enabled. Labour, parts and misc lines are summed into raw totals, each
' scaled by its own percentage field, and then added into the claim total. Submission first checks
' the whole record and collects every problem into one message, then marks the claim for
' submission and saves. The recurring NoEvents False, RefreshControls, NoEvents True sequence
' pushes record changes to the controls and always leaves NoEvents set to True.
Partial Public Class frmViewFordWarrantyClaim
    Inherits TalvoTia.frmDmsBase


    ''' <summary>
    ''' Field 1 of FordWarrData holds a row index into ParamRec field 1, and the leading two
    ''' characters of that row's text select a layout. If the index is not numeric, nothing changes
    ''' and no refresh happens. If the prefix matches no branch, the controls keep their current
    ''' state but are still refreshed. Types 11, 13, 14 and 31 disable the original-repair, fleet
    ''' and service-part inputs. Types 21 and 22 enable them. Type 31 alone disables the CCC lookup
    ''' and shows CDCheckBox.
    ''' </summary>
    Private Sub CheckRepairType()
        If IsNumeric(dms.data("FordWarrData", 1, 0, 0)) Then
            If dms.data("ParamRec", 1, CInt(dms.data("FordWarrData", 1, 0, 0)), 0).StartsWith("11") Then
                MRCheckBox.enabled = True
                CDCheckBox.Visible = False
                ManualSubCodeTextBox.Visible = True
                ManualSubCodeTextBox.Enabled = True
                ManualSubCodeLabel.Visible = True
                CCCLabel.Enabled = True
                CCCLookup.Enabled = True
                RefInvoiceNoLabel.Enabled = False
                RefInvoiceNoTextBox.Enabled = False
                ServicePartDateLabel.Enabled = False
                ServicePartDateTextBox.Enabled = False
                ServicePartDistanceLabel.Enabled = False
                ServicePartDistanceTextBox.Enabled = False
                FleetCompanyTextBox.Enabled = False
                FleetCompanyLabel.Enabled = False
                DmsTextBox54.Enabled = False
                OrigAccruedTextBox.Enabled = False
                OrigAccruedLabel.Enabled = False
                OrigInstallTextBox.Enabled = False
                OrigInstallLabel.Enabled = False
                OrigInvTextBox.Enabled = False
                OrigInvLabel.Enabled = False
            ElseIf dms.data("ParamRec", 1, CInt(dms.data("FordWarrData", 1, 0, 0)), 0).StartsWith("31") Then
                ManualSubCodeTextBox.Visible = True
                ManualSubCodeLabel.Visible = True
                ManualSubCodeTextBox.Enabled = True
                ManualSubCodeLabel.Enabled = True
                CCCLabel.Enabled = False
                CCCLookup.Enabled = False
                MRCheckBox.enabled = True
                CDCheckBox.Visible = True
                RefInvoiceNoLabel.Enabled = False
                RefInvoiceNoTextBox.Enabled = False
                ServicePartDateLabel.Enabled = False
                ServicePartDateTextBox.Enabled = False
                ServicePartDistanceLabel.Enabled = False
                ServicePartDistanceTextBox.Enabled = False
                FleetCompanyTextBox.Enabled = False
                FleetCompanyLabel.Enabled = False
                DmsTextBox54.Enabled = False
                OrigAccruedTextBox.Enabled = False
                OrigAccruedLabel.Enabled = False
                OrigInstallTextBox.Enabled = False
                OrigInstallLabel.Enabled = False
                OrigInvTextBox.Enabled = False
                OrigInvLabel.Enabled = False
            ElseIf dms.data("ParamRec", 1, CInt(dms.data("FordWarrData", 1, 0, 0)), 0).StartsWith("13") Then
                ManualSubCodeTextBox.Visible = False
                ManualSubCodeLabel.Visible = False
                CCCLabel.Enabled = True
                CCCLookup.Enabled = True
                MRCheckBox.enabled = True
                CDCheckBox.Visible = False
                RefInvoiceNoLabel.Enabled = False
                RefInvoiceNoTextBox.Enabled = False
                ServicePartDateLabel.Enabled = False
                ServicePartDateTextBox.Enabled = False
                ServicePartDistanceLabel.Enabled = False
                ServicePartDistanceTextBox.Enabled = False
                FleetCompanyTextBox.Enabled = False
                FleetCompanyLabel.Enabled = False
                DmsTextBox54.Enabled = False
                OrigAccruedTextBox.Enabled = False
                OrigAccruedLabel.Enabled = False
                OrigInstallTextBox.Enabled = False
                OrigInstallLabel.Enabled = False
                OrigInvTextBox.Enabled = False
                OrigInvLabel.Enabled = False
            ElseIf dms.data("ParamRec", 1, CInt(dms.data("FordWarrData", 1, 0, 0)), 0).StartsWith("14") Then
                ManualSubCodeTextBox.Visible = False
                ManualSubCodeLabel.Visible = False
                CCCLabel.Enabled = True
                CCCLookup.Enabled = True
                MRCheckBox.enabled = True
                CDCheckBox.Visible = False
                RefInvoiceNoLabel.Enabled = False
                RefInvoiceNoTextBox.Enabled = False
                ServicePartDateLabel.Enabled = False
                ServicePartDateTextBox.Enabled = False
                ServicePartDistanceLabel.Enabled = False
                ServicePartDistanceTextBox.Enabled = False
                FleetCompanyTextBox.Enabled = False
                FleetCompanyLabel.Enabled = False
                DmsTextBox54.Enabled = False
                OrigAccruedTextBox.Enabled = False
                OrigAccruedLabel.Enabled = False
                OrigInstallTextBox.Enabled = False
                OrigInstallLabel.Enabled = False
                OrigInvTextBox.Enabled = False
                OrigInvLabel.Enabled = False

            ElseIf dms.data("ParamRec", 1, CInt(dms.data("FordWarrData", 1, 0, 0)), 0).StartsWith("21") Then
                MRCheckBox.enabled = True
                CDCheckBox.Visible = False
                ManualSubCodeTextBox.Visible = False
                ManualSubCodeLabel.Visible = False
                CCCLabel.Enabled = True
                CCCLookup.Enabled = True
                RefInvoiceNoLabel.Enabled = True
                RefInvoiceNoTextBox.Enabled = True
                ServicePartDateLabel.Enabled = True
                ServicePartDateTextBox.Enabled = True
                ServicePartDistanceLabel.Enabled = True
                ServicePartDistanceTextBox.Enabled = True
                FleetCompanyTextBox.Enabled = True
                FleetCompanyLabel.Enabled = True
                DmsTextBox54.Enabled = True
                OrigAccruedTextBox.Enabled = True
                OrigAccruedLabel.Enabled = True
                OrigInstallLabel.Enabled = True
                OrigInstallTextBox.Enabled = True
                OrigInvTextBox.Enabled = True
                OrigInvLabel.Enabled = True
            ElseIf dms.data("ParamRec", 1, CInt(dms.data("FordWarrData", 1, 0, 0)), 0).StartsWith("22") Then
                MRCheckBox.enabled = True
                CDCheckBox.Visible = False
                ManualSubCodeTextBox.Visible = True
                ManualSubCodeLabel.Visible = True
                ManualSubCodeTextBox.Enabled = True
                ManualSubCodeLabel.Enabled = True
                CCCLabel.Enabled = True
                CCCLookup.Enabled = True
                RefInvoiceNoLabel.Enabled = True
                RefInvoiceNoTextBox.Enabled = True
                ServicePartDateLabel.Enabled = True
                ServicePartDateTextBox.Enabled = True
                ServicePartDistanceLabel.Enabled = True
                ServicePartDistanceTextBox.Enabled = True
                FleetCompanyTextBox.Enabled = True
                FleetCompanyLabel.Enabled = True
                DmsTextBox54.Enabled = True
                OrigAccruedTextBox.Enabled = True
                OrigAccruedLabel.Enabled = True
                OrigInstallLabel.Enabled = True
                OrigInstallTextBox.Enabled = True
                OrigInvTextBox.Enabled = True
                OrigInvLabel.Enabled = True
            End If

            ' Runs after any branch so the form reflects the record. It is skipped entirely when
            ' the repair type index is not numeric.
            dms.NoEvents = False
            dms.RefreshControls()
            dms.NoEvents = True
        End If

    End Sub


    ''' <summary>
    ''' Re-runs the layout rules every time the repair type lookup changes.
    ''' </summary>
    Private Sub RepairTypeLookup_Changed() Handles RepairTypeLookup.Changed
        CheckRepairType()

    End Sub
    ''' <summary>
    ''' Rebuilds the three raw totals from the line lists, applies each percentage through the
    ''' UpdateTotal methods, and finishes with CalcTotalClaim. Each list sits in its own Try, so a
    ''' failure in one is logged and the later lists are still processed. Rows run from 1 to the
    ''' Dcount of a key field. Rows with a blank or non-numeric value are skipped silently instead
    ''' of failing the total.
    ''' </summary>
    Private Sub RecalculateCosts()
        Try
            TotalLabourCost = 0

            Dim COUNT As Integer = 0
            Try
                ' If Dcount throws, COUNT stays 0, so the loop is skipped and the labour total is
                ' written as 0.
                COUNT = dms.Dcount("FordWarrData", 11, 0)
            Catch
            End Try
            For I = 1 To COUNT

                ' Labour line cost is hours times rate. Hours are read from field 13 through
                ' datamr2, while the rate in field 14 is read through data. Example: 2.5 hours at
                ' 40 per hour adds 100.
                If dms.data("FordWarrData", 13, I, 0) <> "" And dms.data("FordWarrData", 14, I, 0) <> "" Then
                    If IsNumeric(dms.datamr2("FordWarrData", 13, I, 0)) And IsNumeric(dms.data("FordWarrData", 14, I, 0)) Then
                        Dim NoHrs = CDec(dms.datamr2("FordWarrData", 13, I, 0))
                        Dim CostPerHr = CDec(dms.data("FordWarrData", 14, I, 0))
                        TotalLabourCost += NoHrs * CostPerHr
                    End If

                End If
            Next
            ' Field 40 holds the raw labour total that UpdateTotalLabour reads, so it must be
            ' written before that call.
            dms.data("FordWarrData", 40, 0, 0) = TotalLabourCost
            UpdateTotalLabour()
        Catch ex As Exception
            WriteDiagnostics("Error loading labour-List items: " & ex.Message, Nothing)
        End Try


        Try
            TotalPartsCost = 0
            Dim PartCost As Decimal = 0
            Dim COUNT As Integer = 0
            Try
                COUNT = dms.Dcount("FordWarrData", 17, 0)
            Catch
            End Try
            For I = 1 To COUNT

                If dms.data("FordWarrData", 19, I, 0) <> "" And dms.data("FordWarrData", 20, I, 0) <> "" Then
                    If IsNumeric(dms.data("FordWarrData", 19, I, 0)) And IsNumeric(dms.data("FordWarrData", 20, I, 0)) Then
                        Dim UnitCost = CDec(dms.data("FordWarrData", 19, I, 0))
                        Dim NoParts = CDec(dms.data("FordWarrData", 20, I, 0))
                        ' Example: unit cost 10 times quantity 3 gives PartCost 30 before any tax.
                        PartCost = UnitCost * NoParts


                        ' Tax is added only when the line's field 23 flag is "1", a repair type is
                        ' set, and that type's ParamRec field 14 holds a rate. Example: 30 at rate
                        ' 20 adds 6, giving 36. PartCost is reassigned for each row, so one row's
                        ' tax never carries into the next.
                        If dms.data("FordWarrData", 23, I, 0) = "1" And dms.data("FordWarrData", 1, 0, 0) <> "" Then
                            If dms.data("ParamRec", 14, CInt(dms.data("FordWarrData", 1, 0, 0)), 0) <> "" Then
                                Dim TaxRate = CDec(dms.data("ParamRec", 14, CInt(dms.data("FordWarrData", 1, 0, 0)), 0))


                                Dim Tax As Decimal = PartCost * (TaxRate / 100)
                                PartCost += Tax
                            End If
                        End If
                        TotalPartsCost += PartCost
                    End If

                End If

            Next
            ' Field 41 is the raw parts total read by UpdateTotalParts.
            dms.data("FordWarrData", 41, 0, 0) = TotalPartsCost
            UpdateTotalParts()
        Catch ex As Exception
            WriteDiagnostics("Error loading Parts-List items: " & ex.Message, Nothing)
        End Try

        Try
            TotalMiscCost = 0
            Dim COUNT As Integer = 0
            Try
                ' The misc list is counted and valued on the same field 38, one amount per row.
                ' For example, rows 15 and 7.5 sum to 22.5.
                COUNT = dms.Dcount("FordWarrData", 38, 0)
            Catch
            End Try

            For I = 1 To COUNT
                If dms.data("FordWarrData", 38, I, 0) <> "" Then
                    If IsNumeric(dms.data("FordWarrData", 38, I, 0)) Then
                        Dim MiscCost As Decimal = CDec(dms.data("FordWarrData", 38, I, 0))

                        TotalMiscCost += MiscCost
                    End If

                End If
            Next
            ' Field 42 is the raw misc total read by UpdateTotalMisc.
            dms.data("FordWarrData", 42, 0, 0) = TotalMiscCost
            UpdateTotalMisc()
        Catch ex As Exception
            WriteDiagnostics("Error loading misc-List items: " & ex.Message, Nothing)
        End Try
        ' Runs even when any of the three sections failed. It then uses whatever values fields 62,
        ' 64 and 66 already hold.
        CalcTotalClaim()

    End Sub
    ''' <summary>
    ''' Adds the three percentage-adjusted totals (fields 62, 64 and 66) into the claim total in
    ''' field 67. It does not use the raw totals in fields 40 to 42. Example: 80 plus 36 plus 22
    ''' gives 138.
    ''' </summary>
    Private Sub CalcTotalClaim()

        Dim Labour As Decimal = dms.data("FordWarrData", 62, 0, 0)
        Dim Parts As Decimal = dms.data("FordWarrData", 64, 0, 0)
        Dim Misc As Decimal = dms.data("FordWarrData", 66, 0, 0)

        If IsNumeric(Labour) And IsNumeric(Parts) And IsNumeric(Misc) Then
            dms.data("FordWarrData", 67, 0, 0) = (Labour + Parts + Misc)
            dms.NoEvents = False
            dms.RefreshControls()
            dms.NoEvents = True
        End If
    End Sub

    ''' <summary>
    ''' Checks every rule in turn and appends each failure to WarningMsg instead of stopping at the
    ''' first. The user therefore sees all problems in one message box. Only when every check passes
    ''' is the re-submission prompt shown, and then the claim is saved.
    ''' </summary>
    Private Sub SubmitClaimButton_Click(sender As Object, e As EventArgs) Handles SubmitClaimButton.Click
        Dim CanSubmit As Boolean = True
        Dim WarningMsg As String = ""
        Dim RepairType As String = ""

        ' A value of "1" in field 99, value 1, blocks any further submission.
        If dms.data("FordWarrData", 99, 1, 0) = "1" Then
            WarningMsg &= "Claim has been reconciled, cannot resubmit. "
            CanSubmit = False
        End If

        ' Values 1 and 2 of field 60 are the open and closed repair dates. Both must be present
        ' before their order is compared.
        If dms.data("FordWarrData", 60, 1, 0) = "" Or dms.data("FordWarrData", 60, 2, 0) = "" Then
            WarningMsg &= "Repair date open/closed is empty. "
            CanSubmit = False
        ElseIf dms.data("FordWarrData", 60, 1, 0) > dms.data("FordWarrData", 60, 2, 0) Then
            WarningMsg &= "Repair closed date should be after opened date. "
            CanSubmit = False
        End If
        ' Values 1 and 2 of field 7 are mileage in and out. Val reads leading digits and gives 0
        ' for text without them, so such text passes the order check.
        If dms.data("FordWarrData", 7, 1, 0) = "" Or dms.data("FordWarrData", 7, 2, 0) = "" Then
            WarningMsg &= "Mileage in/out is mandatory. "
            CanSubmit = False
        ElseIf Val(dms.data("FordWarrData", 7, 1, 0)) > Val(dms.data("FordWarrData", 7, 2, 0)) Then
            WarningMsg &= "Mileage in cannot be greater than out. "
            CanSubmit = False
        End If
        ' Field 1 must hold a numeric ParamRec index. Otherwise every repair-type rule is skipped
        ' and "Repair type not set" is reported instead.
        If IsNumeric(dms.data("FordWarrData", 1, 0, 0)) Then
            RepairType = dms.data("ParamRec", 1, CInt(dms.data("FordWarrData", 1, 0, 0)), 0)
            ' Customer comments (field 45) and technician comments (field 46) each need at least
            ' 10 characters for types 11, 13, 14, 21 and 22. Types 31 and 61 are exempt.
            If (RepairType.StartsWith("11") Or RepairType.StartsWith("13") Or RepairType.StartsWith("14") Or RepairType.StartsWith("21") Or RepairType.StartsWith("22")) AndAlso (dms.data("FordWarrData", 45, 0, 0).Length < 10 Or dms.data("FordWarrData", 46, 0, 0).Length < 10) Then
                WarningMsg &= "Customer/Technician comments must be 10 characters minimum. "
                CanSubmit = False

            End If
            ' Type 61 requires the fleet company, stored in field 22, value 4.
            If RepairType.StartsWith("61") Then
                If dms.data("FordWarrData", 22, 4, 0) = "" Then
                    WarningMsg &= "Fleet company must be specified for this claim type. "
                    CanSubmit = False
                End If
            End If

            ' Types 21 and 22 require values 1 to 3 of field 22, which hold the original-repair
            ' details named in the message.
            If RepairType.StartsWith("21") Or RepairType.StartsWith("22") Then
                If dms.data("FordWarrData", 22, 1, 0) = "" Or dms.data("FordWarrData", 22, 2, 0) = "" Or dms.data("FordWarrData", 22, 3, 0) = "" Then
                    WarningMsg &= "Install date, original repair ref and mileage accrued mandatory for this claim type. "
                    CanSubmit = False
                End If

            End If
            ' Recall type 31 needs a sub code in field 29, value 1, and is exempt from the line
            ' requirement. Every other type needs at least one labour (11), parts (17) or misc
            ' (38) row.
            If RepairType.StartsWith("31") Then
                If dms.data("FordWarrData", 29, 1, 0) = "" Then
                    WarningMsg &= "Recall claims require FSA sub code entering. "
                    CanSubmit = False
                End If

            Else
                If dms.Dcount("FordWarrData", 11, 0) = 0 And dms.Dcount("FordWarrData", 17, 0) = 0 And dms.Dcount("FordWarrData", 38, 0) = 0 Then
                    WarningMsg &= "Must at least one Part/Labour/Misc line. "
                    CanSubmit = False
                End If
            End If
        Else
            WarningMsg &= "Repair type not set. "
            CanSubmit = False
        End If

        If dms.data("FordWarrData", 4, 0, 0) = "" Then
            WarningMsg &= "Service advisor not set. "
            CanSubmit = False
        End If
        If dms.data("FordWarrData", 2, 0, 0) = "" Then
            WarningMsg &= "Dealer code not set. "
            CanSubmit = False
        End If

        ' Counts parts rows whose field 25 flag is "1". Zero or one causal part passes, and two or
        ' more fail.
        Dim Count As Integer = dms.Dcount("FordWarrData", 17, 0)
        If Count > 0 Then
            Dim CausalCount As Integer = 0
            For I = 1 To Count
                If dms.data("FordWarrData", 25, I, 0) = "1" Then
                    CausalCount += 1
                End If
            Next
            If CausalCount > 1 Then
                WarningMsg &= "Only one parts line can be flagged as causal. "
                CanSubmit = False
            End If


        End If

        ' Field 32 equal to "2" marks a claim that was submitted before. The user must confirm,
        ' and answering No cancels without showing any warning.
        If CanSubmit And dms.data("FordWarrData", 32, 0, 0) = "2" Then
            If DorleVo.clsDmsData.DmsMsgbox("Re-submit claim?", MsgBoxStyle.YesNo, "Claim has been submitted previously") = MsgBoxResult.No Then
                CanSubmit = False
            End If
        End If

        If CanSubmit Then
            ' Sets field 32 to "1" and writes the status text into field 5 before SaveClaim, so
            ' both are saved with the claim.
            dms.data("FordWarrData", 32, 0, 0) = "1"
            dms.data("FordWarrData", 5, 0, 0) = "Submission requested"
            ' Stamps the claim date in WarrClaim field 10 only on the first submission. An
            ' existing date is kept on re-submission. The date is converted through Iconv with the
            ' "D2/" conversion code.
            If dms.data("WarrClaim", 10, 0, 0) = "" Then
                Dim WarrClaimDate As String = dms.Iconv(DateTime.Now.ToShortDateString(), "D2/")
                dms.data("WarrClaim", 10, 0, 0) = WarrClaimDate
            End If
            SaveClaim()
        Else
            ' CanSubmit can be False with an empty message only after a No answer to the
            ' re-submission prompt. In that case nothing is shown.
            If WarningMsg <> "" Then
                DorleVo.clsDmsData.DmsMsgbox(WarningMsg, MsgBoxStyle.Exclamation, "Can't submit claim as some details are incorrect or missing")
            End If

        End If
    End Sub

    ''' <summary>
    ''' Refreshes the controls after the open date changes, so values that depend on it are
    ''' redisplayed.
    ''' </summary>
    Private Sub RepairDateTextBox_DmsUpdated() Handles RepairDateOpenTextBox.DmsUpdated
        dms.NoEvents = False
        dms.RefreshControls()
        dms.NoEvents = True

    End Sub
    Private Sub RepairDateClosedTextBox_DmsUpdated() Handles RepairDateClosedTextBox.DmsUpdated
        dms.NoEvents = False
        dms.RefreshControls()
        dms.NoEvents = True

    End Sub
    Private Sub DeliveryDateTextBox_DmsUpdated()
        dms.NoEvents = False
        dms.RefreshControls()
        dms.NoEvents = True

    End Sub
    Private Sub ServicePartDateTextBox_DmsUpdated()
        dms.NoEvents = False
        dms.RefreshControls()
        dms.NoEvents = True

    End Sub


    ''' <summary>
    ''' Recomputes the labour share and then the claim total whenever the labour percentage changes.
    ''' </summary>
    Private Sub LabourDAWATextBox_DmsUpdated() Handles LabourDAWATextBox.DmsUpdated
        UpdateTotalLabour()
        CalcTotalClaim()
    End Sub
    ''' <summary>
    ''' Applies the labour percentage in field 61 to the raw labour total in field 40 and writes the
    ''' result, rounded to a whole number, into field 62. A blank or non-numeric percentage writes
    ''' 0. Field 40 must hold a value CDec accepts, which RecalculateCosts provides. Example: 80
    ''' percent of 100.5 is 80.4, which is stored as 80.
    ''' </summary>
    Private Sub UpdateTotalLabour()


        If dms.data("FordWarrData", 61, 0, 0) <> "" Then
            If IsNumeric(dms.data("FordWarrData", 61, 0, 0)) Then
                Dim PercentageDAWA As Decimal = CDec(dms.data("FordWarrData", 61, 0, 0))
                PercentageDAWA = PercentageDAWA / 100

                Dim ClaimTotalLabourValue As Decimal
                Dim LabourTotal As Decimal = CDec(dms.data("FordWarrData", 40, 0, 0))
                If IsNumeric(LabourTotal) Then
                    ClaimTotalLabourValue = PercentageDAWA * LabourTotal
                    ' MidpointRounding.AwayFromZero turns an exact .5 upward in size. For example,
                    ' 2.5 becomes 3 rather than the banker's 2.
                    dms.data("FordWarrData", 62, 0, 0) = Math.Round(ClaimTotalLabourValue, MidpointRounding.AwayFromZero)
                    dms.NoEvents = False
                    dms.RefreshControls()
                    dms.NoEvents = True

                Else
                    dms.data("FordWarrData", 62, 0, 0) = CInt(0)
                End If

            Else
                dms.data("FordWarrData", 62, 0, 0) = CInt(0)
            End If

        Else
            dms.data("FordWarrData", 62, 0, 0) = CInt(0)
        End If
    End Sub
    ''' <summary>
    ''' Recomputes the parts share and then the claim total whenever the parts percentage changes.
    ''' </summary>
    Private Sub PartsDAWATextBox_DmsUpdated() Handles PartsDAWATextBox.DmsUpdated
        UpdateTotalParts()
        CalcTotalClaim()
    End Sub
    ''' <summary>
    ''' Mirrors UpdateTotalLabour for parts: field 63 as a percentage of raw total 41, stored whole
    ''' in field 64. Example: 100 percent of 36 stores 36. A blank or non-numeric percentage stores
    ''' 0.
    ''' </summary>
    Private Sub UpdateTotalParts()

        If dms.data("FordWarrData", 63, 0, 0) <> "" Then
            If IsNumeric(dms.data("FordWarrData", 63, 0, 0)) Then
                Dim PercentageDAWA As Decimal = CDec(dms.data("FordWarrData", 63, 0, 0))
                PercentageDAWA = PercentageDAWA / 100

                Dim ClaimTotalPartsValue As Decimal
                Dim PartsTotal As Decimal = CDec(dms.data("FordWarrData", 41, 0, 0))
                If IsNumeric(PartsTotal) Then
                    ClaimTotalPartsValue = PercentageDAWA * PartsTotal
                    dms.data("FordWarrData", 64, 0, 0) = Math.Round(ClaimTotalPartsValue, MidpointRounding.AwayFromZero)
                    dms.NoEvents = False
                    dms.RefreshControls()
                    dms.NoEvents = True
                Else
                    dms.data("FordWarrData", 64, 0, 0) = CInt(0)
                End If

            Else
                dms.data("FordWarrData", 64, 0, 0) = CInt(0)
            End If

        Else
            dms.data("FordWarrData", 64, 0, 0) = CInt(0)
        End If
    End Sub
    ''' <summary>
    ''' Recomputes the misc share and then the claim total whenever the misc percentage changes.
    ''' </summary>
    Private Sub MiscDAWATextBox_DmsUpdated() Handles MiscDAWATextBox.DmsUpdated
        UpdateTotalMisc()
        CalcTotalClaim()
    End Sub
    ''' <summary>
    ''' Mirrors UpdateTotalLabour for misc: field 65 as a percentage of raw total 42, stored whole
    ''' in field 66. Example: 100 percent of 22.5 is exactly 22.5, which rounds away from zero to
    ''' 23.
    ''' </summary>
    Private Sub UpdateTotalMisc()

        If dms.data("FordWarrData", 65, 0, 0) <> "" Then
            If IsNumeric(dms.data("FordWarrData", 65, 0, 0)) Then
                Dim PercentageDAWA As Decimal = CDec(dms.data("FordWarrData", 65, 0, 0))
                PercentageDAWA = PercentageDAWA / 100

                Dim ClaimTotalMiscValue As Decimal
                Dim MiscTotal As Decimal = CDec(dms.data("FordWarrData", 42, 0, 0))
                If IsNumeric(PercentageDAWA) And IsNumeric(MiscTotal) Then
                    ClaimTotalMiscValue = PercentageDAWA * MiscTotal
                    dms.data("FordWarrData", 66, 0, 0) = Math.Round(ClaimTotalMiscValue, MidpointRounding.AwayFromZero)
                    dms.NoEvents = False
                    dms.RefreshControls()
                    dms.NoEvents = True
                Else
                    dms.data("FordWarrData", 66, 0, 0) = CInt(0)
                End If
            Else
                dms.data("FordWarrData", 66, 0, 0) = CInt(0)
            End If
        Else
            dms.data("FordWarrData", 66, 0, 0) = CInt(0)
        End If
    End Sub

    ''' <summary>
    ''' Condition code and description are editable only for a causal part. Unchecking also clears
    ''' both, so a part that is no longer causal keeps no condition data.
    ''' </summary>
    Private Sub CausalPartCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles CausalPartCheckBox.CheckedChanged
        If CausalPartCheckBox.Checked Then
            PartsCondCodeLookup.Enabled = True
            PartsCondDescTextBox.Enabled = True
        Else
            PartsCondCodeLookup.Enabled = False
            PartsCondCodeLookup.ResetText()
            PartsCondDescTextBox.Enabled = False
            PartsCondDescTextBox.Text = ""
        End If
    End Sub
    Private Sub AppealCheckBox_CheckedChanged(sender As Object, e As EventArgs) Handles AppealCheckBox.CheckedChanged

    End Sub

    ''' <summary>
    ''' Records the claim as completed by setting the status text in field 5 and storing 1 in field
    ''' 99, value 0, then refreshes the form.
    ''' </summary>
    Private Sub DmsButton1_Click(sender As Object, e As EventArgs) Handles DmsButton1.Click
        dms.data("FordWarrData", 5, 0, 0) = "Marked as completed"
        dms.data("FordWarrData", 99, 0, 0) = 1
        dms.NoEvents = False
        dms.RefreshControls()
        dms.NoEvents = True
    End Sub
End Class
