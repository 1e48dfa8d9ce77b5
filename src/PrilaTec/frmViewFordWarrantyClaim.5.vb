' Handles the parts, miscellaneous and labour lines of one repair on a Ford warranty claim, and
' switching between repairs. Each entry panel is backed by a single-value dms record (Parts, Misc,
' Labour). The add and save handlers copy its fields into multi-valued FordWarrData fields, using
' the line number as the value position, and store money amounts multiplied by 100. After each
' copy the entry record is cleared, costs are recalculated, the grid row is added or rewritten and
' the controls are refreshed. Adding or changing a repair saves the current one, rebuilds the
' working records, reloads FordWarrData through a host program call and reloads the three grids.
Imports DorleVo

Partial Public Class frmViewFordWarrantyClaim
    Inherits TalvoTia.frmDmsBase


#Region "Parts"

    ''' <summary>
    ''' Writes the entry panel back over the existing part line pNo and rewrites that grid row's
    ''' cells in place instead of adding a row; nothing here sets pNo. The field mapping and the
    ''' total calculation repeat AddPartLineButton_Click, so a change to one must be made in both.
    ''' </summary>
    Private Sub SavePartLine()

        dms.set_data("FordWarrData", 24, pNo, 0, dms.get_data("Parts", 1, 0, 0)) ' part Type

        dms.set_data("FordWarrData", 17, pNo, 0, dms.get_data("Parts", 2, 0, 0)) 'part code

        If IsNumeric(dms.get_data("Parts", 3, 0, 0)) Then
            ' The price is stored times 100 as text, so 12.345 becomes "1234.5". A non-numeric
            ' entry stores an empty string instead, which later leaves the line total at 0.
            Dim tPrice As Decimal = CDbl(dms.get_data("Parts", 3, 0, 0)) * 100
            dms.set_data("FordWarrData", 20, pNo, 0, tPrice.ToString)

        Else

            dms.set_data("FordWarrData", 20, pNo, 0, "")

        End If


        dms.set_data("FordWarrData", 19, pNo, 0, dms.get_data("Parts", 4, 0, 0))  'qty

        dms.set_data("FordWarrData", 21, pNo, 0, dms.get_data("Parts", 5, 0, 0)) 'yy
        dms.set_data("FordWarrData", 22, pNo, 0, dms.get_data("Parts", 6, 0, 0)) 'order no
        dms.set_data("FordWarrData", 23, pNo, 0, dms.get_data("Parts", 7, 0, 0)) 'include markup

        dms.set_data("FordWarrData", 25, pNo, 0, dms.get_data("Parts", 8, 0, 0))  'repair line
        dms.set_data("FordWarrData", 26, pNo, 0, dms.get_data("Parts", 9, 0, 0))  ' complaint code

        ' The cost without VAT in field 18 uses the same times-100 scaling and the same
        ' empty-string fallback.
        If IsNumeric(dms.get_data("Parts", 10, 0, 0)) Then
            Dim TcostnoVat As Decimal = CDbl(dms.get_data("Parts", 10, 0, 0)) * 100
            dms.set_data("FordWarrData", 18, pNo, 0, TcostnoVat.ToString)

        Else

            dms.set_data("FordWarrData", 18, pNo, 0, "")

        End If

        dms.set_data("FordWarrData", 151, pNo, 0, dms.get_data("Parts", 11, 0, 0)) 'debtor no



        ' The entry fields are cleared only after all of them have been copied. The grid below is
        ' filled from FordWarrData, not from Parts, so the reset does not affect it.
        ResetPartsDisplay()

        RecalculateCosts()

        ' Columns 2 to 5 are part code, cost without VAT, quantity and price, the same positions
        ' AddPartLineButton_Click gives them in a new row.
        tblParts.set_data(pNo, 2, 1, dms.get_data("FordWarrData", 17, pNo, 0))
        tblParts.set_data(pNo, 3, 1, dms.get_datamr2("FordWarrData", 18, pNo, 0))
        tblParts.set_data(pNo, 4, 1, dms.get_data("FordWarrData", 19, pNo, 0))
        tblParts.set_data(pNo, 5, 1, dms.get_datamr2("FordWarrData", 20, pNo, 0))

        Dim rLine As String = dms.get_data("FordWarrData", 25, pNo, 0)


        ' Only a stored "1" shows as Yes; an empty or any other value shows as No.
        If rLine = "1" Then
            rLine = "Yes"

        Else
            rLine = "No"

        End If

        tblParts.set_data(pNo, 6, 1, rLine)


        ' The total is quantity times the stored price, so it stays in the times-100 unit until
        ' the final division. Example: qty 2 and price "1234.5" give 2469. A 10 percent markup
        ' makes it 2715.9, which rounds away from zero to 2716 and is shown as 27.16. An empty or
        ' non-numeric quantity or price leaves 0.
        Dim partTotal As Decimal = 0
        If dms.get_data("FordWarrData", 19, pNo, 0) <> "" And dms.get_data("FordWarrData", 20, pNo, 0) <> "" Then

            If IsNumeric(dms.get_data("FordWarrData", 19, pNo, 0)) And IsNumeric(dms.get_data("FordWarrData", 20, pNo, 0)) Then
                Dim Tqty As Decimal = dms.get_data("FordWarrData", 19, pNo, 0)
                Dim Tcost As Decimal = dms.get_data("FordWarrData", 20, pNo, 0)

                partTotal = Tqty * Tcost

                ' Markup applies only when the line's flag is "1" and FordWarrData field 1 is
                ' filled. That value is the position in ParamRec field 14 where the percentage is
                ' read, and an empty percentage adds nothing.
                If dms.get_data("FordWarrData", 23, pNo, 0) = "1" And dms.get_data("FordWarrData", 1, 0, 0) <> "" Then

                    If dms.get_data("ParamRec", 14, CInt(dms.get_data("FordWarrData", 1, 0, 0)), 0) <> "" Then

                        Dim MarkupPerc As Decimal = dms.get_data("ParamRec", 14, CInt(dms.get_data("FordWarrData", 1, 0, 0)), 0)
                        Dim markupAmount As Decimal = partTotal * (MarkupPerc / 100)
                        partTotal = partTotal + markupAmount
                    End If

                End If

                ' Rounding a Decimal with no digit count gives a whole number, so the shown total
                ' is exact to hundredths.
                partTotal = System.Math.Round(partTotal, MidpointRounding.AwayFromZero)
                partTotal = partTotal / 100

            End If

        End If

        tblParts.set_data(pNo, 7, 1, partTotal)


        ' Save and delete are switched off once the line is written. RefreshControls runs with
        ' NoEvents cleared, and the flag is left True afterwards.
        SavePartLineButton.Enabled = False
        DeletePartLineButton.Enabled = False
        dms.NoEvents = False
        dms.RefreshControls()
        dms.NoEvents = True

    End Sub

#End Region

#Region "Misc"

    ''' <summary>
    ''' An edited misc line passes the same check as a new one: only Misc field 4, the cost without
    ''' VAT, must be filled.
    ''' </summary>
    Private Sub SaveMiscLineButton_Click(sender As Object, e As EventArgs) Handles SaveMiscLineButton.Click

        If ValidMiscEntries() Then

            SaveMiscLine()

        Else

            clsDmsData.DmsMsgbox("Some details are missing", MsgBoxStyle.Exclamation, "Missing details")

        End If

    End Sub

    ''' <summary>
    ''' Overwrites misc line mNo in FordWarrData fields 35 to 39 and 43, then rewrites grid columns
    ''' 2 to 5 of that row. The mapping repeats AddMiscLineBtn_Click.
    ''' </summary>
    Private Sub SaveMiscLine()

        dms.set_data("FordWarrData", 35, mNo, 0, dms.get_data("Misc", 1, 0, 0)) ' part Type

        dms.set_data("FordWarrData", 36, mNo, 0, dms.get_data("Misc", 2, 0, 0)) 'part code

        ' Both costs are stored times 100 as text, and a non-numeric entry stores an empty string.
        If IsNumeric(dms.get_data("Misc", 3, 0, 0)) Then
            Dim cost As Decimal = CDbl(dms.get_data("Misc", 3, 0, 0)) * 100
            dms.set_data("FordWarrData", 37, mNo, 0, cost.ToString)

        Else

            dms.set_data("FordWarrData", 37, mNo, 0, "")

        End If

        If IsNumeric(dms.get_data("Misc", 4, 0, 0)) Then
            Dim costNoVat As Decimal = CDbl(dms.get_data("Misc", 4, 0, 0)) * 100
            dms.set_data("FordWarrData", 38, mNo, 0, costNoVat.ToString)

        Else
            dms.set_data("FordWarrData", 38, mNo, 0, "")

        End If

        dms.set_data("FordWarrData", 39, mNo, 0, dms.get_data("Misc", 5, 0, 0))
        dms.set_data("FordWarrData", 43, mNo, 0, dms.get_data("Misc", 6, 0, 0))
        ResetMiscDisplay()
        RecalculateCosts()

        ' The type column shows ParamRec field 10 at the position given by the type code, so the
        ' code must be numeric. When the type is empty, column 2 is not rewritten and keeps its
        ' earlier text.
        If dms.get_data("FordWarrData", 35, mNo, 0) <> "" Then
            tblMisc.set_data(mNo, 2, 1, dms.get_data("ParamRec", 10, CInt(dms.get_data("FordWarrData", 35, mNo, 0)), 0))
        End If
        tblMisc.set_data(mNo, 3, 1, dms.get_data("FordWarrData", 36, mNo, 0))
        tblMisc.set_data(mNo, 4, 1, dms.get_datamr2("FordWarrData", 37, mNo, 0))
        tblMisc.set_data(mNo, 5, 1, dms.get_datamr2("FordWarrData", 38, mNo, 0))

        SaveMiscLineButton.Enabled = False
        DeleteMiscLineButton.Enabled = False
        dms.NoEvents = False
        dms.RefreshControls()
        dms.NoEvents = True

    End Sub

#End Region

#Region "Labour"

    ''' <summary>
    ''' Appends a labour line. Field 11 is filled from Labour field 2, which ValidLabourEntries
    ''' requires, so each line added here has a value in the field whose count sets the next number.
    ''' </summary>
    Private Sub AddLabourLineBtn_Click(sender As Object, e As EventArgs) Handles AddLabourLineBtn.Click

        If ValidLabourEntries() Then

            Dim count As Integer = 0
            ' If the count call throws, the count stays 0 and the new line is numbered 1.
            Try
                count = dms.get_Dcount("FordWarrData", 11, 0)
            Catch
            End Try
            lNo = count + 1

            dms.set_data("FordWarrData", 11, lNo, 0, dms.get_data("Labour", 2, 0, 0))
            dms.set_data("FordWarrData", 12, lNo, 0, dms.get_data("Labour", 2, 0, 0))

            ' Hours and amount are stored times 100, so 1.5 hours is stored as "150"; non-numeric
            ' input stores an empty string.
            If IsNumeric(dms.get_data("Labour", 3, 0, 0)) Then
                Dim tHOurs As Decimal = CDbl(dms.get_data("Labour", 3, 0, 0)) * 100
                dms.set_data("FordWarrData", 13, lNo, 0, tHOurs.ToString)
            Else
                dms.set_data("FordWarrData", 13, lNo, 0, "")
            End If

            If IsNumeric(dms.get_data("Labour", 4, 0, 0)) Then
                Dim TAmount As Decimal = CDbl(dms.get_data("Labour", 4, 0, 0)) * 100
                dms.set_data("FordWarrData", 14, lNo, 0, TAmount.ToString)
            Else
                dms.set_data("FordWarrData", 14, lNo, 0, "")
            End If

            dms.set_data("FordWarrData", 15, lNo, 0, dms.get_data("Labour", 5, 0, 0))
            dms.set_data("FordWarrData", 16, lNo, 0, dms.get_data("Labour", 1, 0, 0))
            dms.set_data("FordWarrData", 57, lNo, 0, dms.get_data("Labour", 6, 0, 0))
            dms.set_data("FordWarrData", 58, lNo, 0, dms.get_data("Labour", 7, 0, 0))
            ' Column 6 is ParamRec field 2 at the position held in field 15. That value comes from
            ' Labour field 5, which validation requires, so CInt never gets an empty string,
            ' though the value must still be numeric.
            tblLabourCodes.AddRow({lNo, dms.get_data("FordWarrData", 11, lNo, 0), dms.get_data("FordWarrData", 12, lNo, 0), dms.get_datamr2("FordWarrData", 13, lNo, 0), dms.get_datamr2("FordWarrData", 14, lNo, 0), dms.get_data("ParamRec", 2, CInt(dms.get_data("FordWarrData", 15, lNo, 0)), 0), dms.get_data("FordWarrData", 16, lNo, 0)})

            ResetLabourDisplay()
            RecalculateCosts()
            SaveLabourLineBtn.Enabled = False
            btnLabourCodeDelete.Enabled = False
            dms.NoEvents = False
            dms.RefreshControls()
            dms.NoEvents = True

        Else

            clsDmsData.DmsMsgbox("Some details are missing", MsgBoxStyle.Exclamation, "Missing details")

        End If

    End Sub

#End Region

#Region "Parts"

    ''' <summary>
    ''' Appends a part line numbered one past the count of part codes in field 17, which
    ''' ValidPartEntries requires. It repeats the mapping and total calculation of SavePartLine but
    ''' adds a new grid row.
    ''' </summary>
    Private Sub AddPartLineButton_Click(sender As Object, e As EventArgs) Handles AddPartLineButton.Click

        If ValidPartEntries() Then

            Dim count As Integer = 0
            Try
                ' A failed count leaves 0, so the line becomes number 1.
                count = dms.get_Dcount("FordWarrData", 17, 0)
            Catch

            End Try
            pNo = count + 1

            dms.set_data("FordWarrData", 24, pNo, 0, dms.get_data("Parts", 1, 0, 0)) ' part Type

            dms.set_data("FordWarrData", 17, pNo, 0, dms.get_data("Parts", 2, 0, 0)) 'part code

            If IsNumeric(dms.get_data("Parts", 3, 0, 0)) Then
                Dim tPrice As Decimal = CDbl(dms.get_data("Parts", 3, 0, 0)) * 100
                dms.set_data("FordWarrData", 20, pNo, 0, tPrice.ToString)

            Else

                dms.set_data("FordWarrData", 20, pNo, 0, "")

            End If


            dms.set_data("FordWarrData", 19, pNo, 0, dms.get_data("Parts", 4, 0, 0))  'qty

            dms.set_data("FordWarrData", 21, pNo, 0, dms.get_data("Parts", 5, 0, 0)) 'yy
            dms.set_data("FordWarrData", 22, pNo, 0, dms.get_data("Parts", 6, 0, 0)) 'order no
            dms.set_data("FordWarrData", 23, pNo, 0, dms.get_data("Parts", 7, 0, 0)) 'include markup

            dms.set_data("FordWarrData", 25, pNo, 0, dms.get_data("Parts", 8, 0, 0))  'repair line
            dms.set_data("FordWarrData", 26, pNo, 0, dms.get_data("Parts", 9, 0, 0))  ' repair code

            If IsNumeric(dms.get_data("Parts", 10, 0, 0)) Then
                Dim TcostnoVat As Decimal = CDbl(dms.get_data("Parts", 10, 0, 0)) * 100
                dms.set_data("FordWarrData", 18, pNo, 0, TcostnoVat.ToString)

            Else

                dms.set_data("FordWarrData", 18, pNo, 0, "")

            End If

            dms.set_data("FordWarrData", 151, pNo, 0, dms.get_data("Parts", 11, 0, 0)) 'debtor no

            Dim rLine As String = dms.get_data("FordWarrData", 25, pNo, 0)


            If rLine = "1" Then
                rLine = "Yes"

            Else
                rLine = "No"

            End If

            ' Same total as in SavePartLine: quantity times stored price, plus optional markup,
            ' rounded, then divided by 100. It is 0 when either input is empty or non-numeric.
            Dim partTotal As Decimal = 0
            If dms.get_data("FordWarrData", 19, pNo, 0) <> "" And dms.get_data("FordWarrData", 20, pNo, 0) <> "" Then

                If IsNumeric(dms.get_data("FordWarrData", 19, pNo, 0)) And IsNumeric(dms.get_data("FordWarrData", 20, pNo, 0)) Then
                    Dim Tqty As Decimal = dms.get_data("FordWarrData", 19, pNo, 0)
                    Dim Tcost As Decimal = dms.get_data("FordWarrData", 20, pNo, 0)

                    partTotal = Tqty * Tcost

                    If dms.get_data("FordWarrData", 23, pNo, 0) = "1" And dms.get_data("FordWarrData", 1, 0, 0) <> "" Then

                        If dms.get_data("ParamRec", 14, CInt(dms.get_data("FordWarrData", 1, 0, 0)), 0) <> "" Then

                            Dim MarkupPerc As Decimal = dms.get_data("ParamRec", 14, CInt(dms.get_data("FordWarrData", 1, 0, 0)), 0)
                            Dim markupAmount As Decimal = partTotal * (MarkupPerc / 100)
                            partTotal = partTotal + markupAmount
                        End If

                    End If


                    partTotal = System.Math.Round(partTotal, MidpointRounding.AwayFromZero)
                    partTotal = partTotal / 100

                End If

            End If

            ' Row order is line number, code, cost without VAT, quantity, price, repair line and
            ' total. SavePartLine rewrites columns 2 to 7 by these positions.
            tblParts.AddRow({pNo, dms.get_data("FordWarrData", 17, pNo, 0), dms.get_datamr2("FordWarrData", 18, pNo, 0), dms.get_data("FordWarrData", 19, pNo, 0), dms.get_datamr2("FordWarrData", 20, pNo, 0), rLine, partTotal})

            ResetPartsDisplay()

            RecalculateCosts()
            SavePartLineButton.Enabled = False
            DeletePartLineButton.Enabled = False

            dms.NoEvents = False
            dms.RefreshControls()
            dms.NoEvents = True

        Else

            clsDmsData.DmsMsgbox("Some details are missing", MsgBoxStyle.Exclamation, "Missing details")

        End If

    End Sub

#End Region

#Region "Misc"

    ''' <summary>
    ''' Appends a misc line at mNo and adds a grid row of line number, type text, description, cost
    ''' and cost without VAT. SaveMiscLine later rewrites these columns by position.
    ''' </summary>
    Private Sub AddMiscLineBtn_Click(sender As Object, e As EventArgs) Handles AddMiscLineButton.Click

        If ValidMiscEntries() Then

            ' If the count call throws, the count stays 0 and the new line is numbered 1. The
            ' count is taken over the costs without VAT in field 38, which every line has.
            Dim count As Integer = 0
            Try
                count = dms.get_Dcount("FordWarrData", 38, 0)
            Catch
            End Try
            mNo = count + 1

            dms.set_data("FordWarrData", 35, mNo, 0, dms.get_data("Misc", 1, 0, 0)) ' part Type

            dms.set_data("FordWarrData", 36, mNo, 0, dms.get_data("Misc", 2, 0, 0)) 'part code

            If IsNumeric(dms.get_data("Misc", 3, 0, 0)) Then
                Dim cost As Decimal = CDbl(dms.get_data("Misc", 3, 0, 0)) * 100
                dms.set_data("FordWarrData", 37, mNo, 0, cost.ToString)

            Else

                dms.set_data("FordWarrData", 37, mNo, 0, "")

            End If

            If IsNumeric(dms.get_data("Misc", 4, 0, 0)) Then
                Dim costNoVat As Decimal = CDbl(dms.get_data("Misc", 4, 0, 0)) * 100
                dms.set_data("FordWarrData", 38, mNo, 0, costNoVat.ToString)

            Else
                dms.set_data("FordWarrData", 38, mNo, 0, "")

            End If

            dms.set_data("FordWarrData", 39, mNo, 0, dms.get_data("Misc", 5, 0, 0))

            dms.set_data("FordWarrData", 43, mNo, 0, dms.get_data("Misc", 6, 0, 0))


            ' The type text stays empty when no type code was entered, which avoids CInt on an
            ' empty string.
            Dim Ptype As String = ""
            If dms.get_data("FordWarrData", 35, mNo, 0) <> "" Then
                Ptype = dms.get_data("ParamRec", 10, CInt(dms.get_data("FordWarrData", 35, mNo, 0)), 0)


            End If


            Dim desc As String = dms.get_data("FordWarrData", 36, mNo, 0)
            Dim cost1 As String = dms.get_datamr2("FordWarrData", 37, mNo, 0)
            Dim costNoVat1 As String = dms.get_datamr2("FordWarrData", 38, mNo, 0)


            tblMisc.AddRow({mNo, Ptype, desc, cost1, costNoVat1})


            ResetMiscDisplay()
            RecalculateCosts()
            SaveMiscLineButton.Enabled = False
            DeleteMiscLineButton.Enabled = False
            dms.NoEvents = False
            dms.RefreshControls()
            dms.NoEvents = True

        Else

            clsDmsData.DmsMsgbox("Some details are missing", MsgBoxStyle.Exclamation, "Missing details")

        End If

    End Sub

#End Region

    ''' <summary>
    ''' Requires Labour fields 2, 3 and 5 to be filled. It checks presence only, so non-numeric
    ''' hours pass and are stored as an empty string.
    ''' </summary>
    Private Function ValidLabourEntries() As Boolean

        If dms.get_data("Labour", 2, 0, 0) <> "" And dms.get_data("Labour", 3, 0, 0) <> "" And dms.get_data("Labour", 5, 0, 0) <> "" Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Requires part code, price and quantity to be present. Their numeric form is not checked
    ''' here.
    ''' </summary>
    Private Function ValidPartEntries() As Boolean

        If dms.get_data("Parts", 2, 0, 0) <> "" And dms.get_data("Parts", 3, 0, 0) <> "" And dms.get_data("Parts", 4, 0, 0) <> "" Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Only the cost without VAT is required; type, description and cost may be empty.
    ''' </summary>
    Private Function ValidMiscEntries() As Boolean

        If dms.get_data("Misc", 4, 0, 0) <> "" Then
            Return True
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Saves the current repair before the working records are deleted; deleting first would drop
    ''' unsaved edits.
    ''' </summary>
    Private Sub AddNewRepairButton_Click(sender As Object, e As EventArgs) Handles AddNewRepairButton.Click

        SaveFordRepair()

        ' After IndexRec is created for the claim, the new repair number is one past the count its
        ' field 1 returns.
        dms.createrecord("IndexRec", "FORD.WARRANTY.CLAIM", _ClaimNo, DorleVo.clsDmsData.ReadAction.Static)
        _RepairNo = dms.get_Dcount("IndexRec", 1, 0) + 1

        ' All five working records are deleted and recreated so that no value from the previous
        ' repair carries over.
        dms.DeleteRecord("FordWarrData")
        dms.DeleteRecord("Labour")
        dms.DeleteRecord("Parts")
        dms.DeleteRecord("Misc")
        dms.DeleteRecord("tmp")

        dms.CreateRecordOnly("FordWarrData")
        dms.CreateRecordOnly("Labour")
        dms.CreateRecordOnly("Parts")
        dms.CreateRecordOnly("Misc")
        dms.CreateRecordOnly("tmp")

        ' tmp carries the claim number in field 1 and the repair number in field 2 as the argument
        ' to the host program, and the returned record becomes FordWarrData.
        dms.set_data("tmp", 1, 0, 0, _ClaimNo)
        dms.set_data("tmp", 2, 0, 0, _RepairNo)

        dms.set_record("FordWarrData", dms.CallProg("WIN.WORKS.WARRANTY.CLAIM.GET.FORD", dms.get_record("tmp")))
        ' The record name is set to another value first, so the following assignment to
        ' FordWarrData is a real change before Refresh.
        RepairNoLookup.DmsRecordName = "djfnrg"

        RepairNoLookup.DmsRecordName = "FordWarrData"

        RepairNoLookup.Refresh()
        ' The grids and repair type are reloaded from the new FordWarrData before costs are
        ' recalculated.
        LoadLabourCodes()
        LoadParts()
        LoadMisc()
        CheckRepairType()
        RecalculateCosts()
        dms.NoEvents = False
        dms.RefreshControls()
        dms.NoEvents = True

    End Sub

    ''' <summary>
    ''' Runs only when the chosen repair differs from the current one, compared as numbers after
    ''' CDbl. It follows the same save, rebuild and reload order as AddNewRepairButton_Click but
    ''' creates no IndexRec.
    ''' </summary>
    Private Sub RepairNoLookup_DmsChanged() Handles RepairNoLookup.DmsChanged

        If _RepairNo <> CDbl(RepairNoLookup.SelectedItem) Then


            SaveFordRepair()

            dms.DeleteRecord("FordWarrData")
            dms.DeleteRecord("Labour")
            dms.DeleteRecord("Parts")
            dms.DeleteRecord("Misc")
            dms.DeleteRecord("tmp")

            dms.CreateRecordOnly("FordWarrData")
            dms.CreateRecordOnly("Labour")
            dms.CreateRecordOnly("Parts")
            dms.CreateRecordOnly("Misc")
            dms.CreateRecordOnly("tmp")

            ' _RepairNo changes only after SaveFordRepair has run, so anything that method reads
            ' from _RepairNo still sees the repair being left.
            _RepairNo = RepairNoLookup.SelectedItem

            dms.set_data("tmp", 1, 0, 0, _ClaimNo)
            dms.set_data("tmp", 2, 0, 0, _RepairNo)

            dms.set_record("FordWarrData", dms.CallProg("WIN.WORKS.WARRANTY.CLAIM.GET.FORD", dms.get_record("tmp")))

            LoadLabourCodes()
            LoadParts()
            LoadMisc()
            CheckRepairType()
            RecalculateCosts()
            dms.NoEvents = False
            dms.RefreshControls()
            dms.NoEvents = True

        End If

    End Sub

    ''' <summary>
    ''' Clears Parts fields 1 to 11, the same fields both part handlers copy, and is called only
    ''' after they have been copied.
    ''' </summary>
    Private Sub ResetPartsDisplay()

        dms.set_data("Parts", 1, 0, 0, "")
        dms.set_data("Parts", 2, 0, 0, "")
        dms.set_data("Parts", 3, 0, 0, "")
        dms.set_data("Parts", 4, 0, 0, "")
        dms.set_data("Parts", 5, 0, 0, "")
        dms.set_data("Parts", 6, 0, 0, "")
        dms.set_data("Parts", 7, 0, 0, "")
        dms.set_data("Parts", 8, 0, 0, "")
        dms.set_data("Parts", 9, 0, 0, "")
        dms.set_data("Parts", 10, 0, 0, "")
        dms.set_data("Parts", 11, 0, 0, "")

    End Sub

    ''' <summary>
    ''' Clears Labour fields 1 to 7, the fields AddLabourLineBtn_Click copies.
    ''' </summary>
    Private Sub ResetLabourDisplay()

        dms.set_data("Labour", 1, 0, 0, "")
        dms.set_data("Labour", 2, 0, 0, "")
        dms.set_data("Labour", 3, 0, 0, "")
        dms.set_data("Labour", 4, 0, 0, "")
        dms.set_data("Labour", 5, 0, 0, "")
        dms.set_data("Labour", 6, 0, 0, "")
        dms.set_data("Labour", 7, 0, 0, "")

    End Sub

    ''' <summary>
    ''' Clears Misc fields 1 to 6, the fields both misc handlers copy.
    ''' </summary>
    Private Sub ResetMiscDisplay()

        dms.set_data("Misc", 1, 0, 0, "")
        dms.set_data("Misc", 2, 0, 0, "")
        dms.set_data("Misc", 3, 0, 0, "")
        dms.set_data("Misc", 4, 0, 0, "")
        dms.set_data("Misc", 5, 0, 0, "")
        dms.set_data("Misc", 6, 0, 0, "")

    End Sub

End Class
