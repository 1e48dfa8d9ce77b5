' Edits a warranty claim whose labour, part and sundry lines are held as parallel multivalued
' fields of the FordWarrData record and listed in three tables. Load fixes the table layouts.
' LoadLabourCodes, LoadParts and LoadMisc rebuild a table from FordWarrData, adding row i from
' value position i, so a clicked row number doubles as a data position. A row click copies that
' position into the Labour, Parts or Misc edit record and keeps it in lNo, pNo or mNo for the
' section's later save or delete; the save and delete buttons are enabled by the click and
' disabled again afterwards. Saving the whole claim, from the update button or on close, runs the
' claim update program and then, if it returned "1", sends FordWarrData with the current claim and
' repair numbers.
Partial Public Class frmViewFordWarrantyClaim
    Inherits TalvoTia.frmDmsBase


    Private Sub frmViewFordWarrantyClaim_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
    End Sub

    Private Sub frmViewFordWarrantyClaim_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Every close saves the claim first; SaveClaim catches its own errors and this handler
        ' never sets e.Cancel, so a failed save is only logged and the form still closes.
        SaveClaim()
    End Sub

    Private Sub frmViewFordWarrantyClaim_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The column headers, widths and alignment are set before any row is added, and they must
        ' stay in step with the value arrays the Load routines later pass to AddRow.
        SetupLabourTable()
        SetupPartsTable()
        SetupMiscTable()

        Dim t As New ToolTip()
        ' The tip waits one second before it shows and hides again after one second; ShowAlways
        ' lets it appear even when the form is not the active window.
        t.AutoPopDelay = 1000
        t.InitialDelay = 1000
        t.ReshowDelay = 500
        t.ShowAlways = True
        t.SetToolTip(PartInvoiceNoTextBox, "This is required for non Ford parts")

        t.SetToolTip(LabourCodeTextBox, "LON 6 + 3 digit derivative code + 2 digit model code")

        dms.RefreshControls()
    End Sub

    Private Sub SaveClaim()

        Try
            ' Result receives the return of the update program, and its first field then decides
            ' whether FordWarrData is sent as well.
            dms.CreateRecordOnly("Result")
            dms.set_record("Result", dms.CallProg("WIN.WORKS.WARRANTY.CLAIM.UPDATE", dms.get_record("WarrClaim")))
            ' To update Ford only data
            If dms.get_data("Result", 1, 0, 0) = "1" And dms.get_data("FordWarrData", 1, 0, 0) <> "" Then
                ' Fields 30 and 31 are written just before each send, so the record always carries
                ' this form's claim and repair numbers; FordWarrData field 1 must be non-empty,
                ' the same field LoadParts uses to find the markup.
                dms.set_data("FordWarrData", 30, 0, 0, _ClaimNo)
                dms.set_data("FordWarrData", 31, 0, 0, _RepairNo)
                dms.set_record("Result", dms.CallProg("WIN.WORKS.WARRANTY.CLAIM.SET.FORD", dms.get_record("FordWarrData")))
                ' Example: claim "A100" with repair 2 gives "Claim A100.2 saved."; this message is
                ' shown only on this path, so a claim without FordWarrData content is saved
                ' without any confirmation.
                DorleVo.clsDmsData.DmsMsgbox("Claim " & _ClaimNo & "." & Convert.ToString(_RepairNo) & " saved.", MsgBoxStyle.Information, "Claim saved.")
            End If

        Catch ex As Exception

            ' Any failure in either program call or in the data access is caught and logged here,
            ' so neither the update button nor a close ever receives an exception from this
            ' method.
            WriteDiagnostics("frmViewFordWarrantyClaim.vb_btnUpdate_Click - Error: " & ex.Message)

        End Try

    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        SaveClaim()
    End Sub

    Private Sub SaveFordClaimBtn_Click(sender As Object, e As EventArgs) _
        Handles SaveFordClaimBtn.Click
        SaveFordRepair()
    End Sub

    ''' <summary>
    ''' Unlike SaveClaim, sends FordWarrData without running the claim update first and without
    ''' checking what the program put in Result; the confirmation appears whenever no exception was
    ''' raised.
    ''' </summary>
    Private Sub SaveFordRepair()
        Try

            dms.CreateRecordOnly("Result")
            dms.set_data("FordWarrData", 30, 0, 0, _ClaimNo)
            dms.set_data("FordWarrData", 31, 0, 0, _RepairNo)

            dms.set_record("Result", dms.CallProg("WIN.WORKS.WARRANTY.CLAIM.SET.FORD", dms.get_record("FordWarrData")))
            DorleVo.clsDmsData.DmsMsgbox("Claim saved.", MsgBoxStyle.Information, "Claim saved.")

        Catch ex As Exception

            WriteDiagnostics("frmViewFordWarrantyClaim.vb_DmsButton1_Click - Error: " & ex.Message)

        End Try
    End Sub

    Private Sub tblLabourCodes_RowClick(RowNo As Integer) Handles tblLabourCodes.RowClick

        ' lrow addresses the table row for DeleteRow and lNo the value position in FordWarrData;
        ' both take the clicked row number because LoadLabourCodes adds row i from position i.
        lrow = RowNo

        lNo = RowNo

        ' The line is copied in the same field order SaveLabourLine writes it back: 16 to 1, 11 to
        ' 2, 13 and 14 to 3 and 4, 15 to 5, and 57 and 58 to 6 and 7.
        dms.set_data("Labour", 1, 0, 0, dms.get_data("FordWarrData", 16, lNo, 0))
        dms.set_data("Labour", 2, 0, 0, dms.get_data("FordWarrData", 11, lNo, 0))
        ' Hours and rate are read through get_datamr2 because SaveLabourLine stores them
        ' multiplied by 100.
        dms.set_data("Labour", 3, 0, 0, dms.get_datamr2("FordWarrData", 13, lNo, 0))
        dms.set_data("Labour", 4, 0, 0, dms.get_datamr2("FordWarrData", 14, lNo, 0))
        dms.set_data("Labour", 5, 0, 0, dms.get_data("FordWarrData", 15, lNo, 0))
        dms.set_data("Labour", 6, 0, 0, dms.get_data("FordWarrData", 57, lNo, 0))
        dms.set_data("Labour", 7, 0, 0, dms.get_data("FordWarrData", 58, lNo, 0))

        ' Field 68 is read at position 0 as a claim-level flag: when it is "1" the appeal-action
        ' controls of all three sections appear together, whichever table was clicked.
        If dms.get_data("FordWarrData", 68, 0, 0) = "1" Then
            LabourAppealActionLabel.Visible = True
            LabourAppealActionLookup.Visible = True
            PartAppealActionLookup.Visible = True
            PartAppealActionLabel.Visible = True
            MiscAppealActionLabel.Visible = True
            MiscAppealActionLookup.Visible = True
        Else
            LabourAppealActionLabel.Visible = False
            LabourAppealActionLookup.Visible = False
            PartAppealActionLookup.Visible = False
            PartAppealActionLabel.Visible = False
            MiscAppealActionLabel.Visible = False
            MiscAppealActionLookup.Visible = False
        End If

        ' Save and delete are enabled only after a row click, so lNo points at a chosen line
        ' before either of them acts on it.
        SaveLabourLineBtn.Enabled = True
        btnLabourCodeDelete.Enabled = True
        ' NoEvents is cleared only while the controls refresh and is set again afterwards, so
        ' every handler that refreshes leaves it True.
        dms.NoEvents = False
        dms.RefreshControls()
        dms.NoEvents = True
    End Sub

    Private Sub tblParts_RowClick(RowNo As Integer) Handles tblParts.RowClick

        prow = RowNo

        pNo = RowNo

        ' Field order mirrors the labour case: part no 17 to 2, qty 20 to 3, price 19 to 4, causal
        ' indicator 25 to 8, invoice 18 to 10 and appeal action 151 to 11.
        dms.set_data("Parts", 1, 0, 0, dms.get_data("FordWarrData", 24, pNo, 0))
        dms.set_data("Parts", 2, 0, 0, dms.get_data("FordWarrData", 17, pNo, 0))
        dms.set_data("Parts", 3, 0, 0, dms.get_datamr2("FordWarrData", 20, pNo, 0))
        dms.set_data("Parts", 4, 0, 0, dms.get_data("FordWarrData", 19, pNo, 0))
        dms.set_data("Parts", 5, 0, 0, dms.get_data("FordWarrData", 21, pNo, 0))
        dms.set_data("Parts", 6, 0, 0, dms.get_data("FordWarrData", 22, pNo, 0))
        dms.set_data("Parts", 7, 0, 0, dms.get_data("FordWarrData", 23, pNo, 0))
        dms.set_data("Parts", 8, 0, 0, dms.get_data("FordWarrData", 25, pNo, 0))
        dms.set_data("Parts", 9, 0, 0, dms.get_data("FordWarrData", 26, pNo, 0))
        dms.set_data("Parts", 10, 0, 0, dms.get_datamr2("FordWarrData", 18, pNo, 0))
        dms.set_data("Parts", 11, 0, 0, dms.get_data("FordWarrData", 151, pNo, 0))

        If dms.get_data("FordWarrData", 68, 0, 0) = "1" Then
            LabourAppealActionLabel.Visible = True
            LabourAppealActionLookup.Visible = True
            PartAppealActionLookup.Visible = True
            PartAppealActionLabel.Visible = True
            MiscAppealActionLabel.Visible = True
            MiscAppealActionLookup.Visible = True
        Else
            LabourAppealActionLabel.Visible = False
            LabourAppealActionLookup.Visible = False
            PartAppealActionLookup.Visible = False
            PartAppealActionLabel.Visible = False
            MiscAppealActionLabel.Visible = False
            MiscAppealActionLookup.Visible = False
        End If

        ' Condition code and description are editable only on a causal line, that is when field
        ' 25, copied into Parts field 8, is "1", the value LoadParts shows as "Yes".
        If dms.get_data("Parts", 8, 0, 0) = "1" Then
            PartsCondCodeLookup.Enabled = True
            PartsCondDescTextBox.Enabled = True
        Else
            PartsCondCodeLookup.Enabled = False
            PartsCondDescTextBox.Enabled = False
        End If

        SavePartLineButton.Enabled = True
        DeletePartLineButton.Enabled = True

        dms.NoEvents = False
        dms.RefreshControls()
        dms.NoEvents = True
    End Sub

    Private Sub tblMisc_RowClick(RowNo As Integer) Handles tblMisc.RowClick
        mrow = RowNo

        mNo = RowNo

        ' Code 35, invoice 36, hours 37 and cost 38, then fields 39 and 43, fill Misc fields 1 to
        ' 6; the delete handler removes exactly these six fields.
        dms.set_data("Misc", 1, 0, 0, dms.get_data("FordWarrData", 35, mNo, 0))
        dms.set_data("Misc", 2, 0, 0, dms.get_data("FordWarrData", 36, mNo, 0))
        dms.set_data("Misc", 3, 0, 0, dms.get_datamr2("FordWarrData", 37, mNo, 0))
        dms.set_data("Misc", 4, 0, 0, dms.get_datamr2("FordWarrData", 38, mNo, 0))
        dms.set_data("Misc", 5, 0, 0, dms.get_data("FordWarrData", 39, mNo, 0))

        dms.set_data("Misc", 6, 0, 0, dms.get_data("FordWarrData", 43, mNo, 0))

        If dms.get_data("FordWarrData", 68, 0, 0) = "1" Then
            LabourAppealActionLabel.Visible = True
            LabourAppealActionLookup.Visible = True
            PartAppealActionLookup.Visible = True
            PartAppealActionLabel.Visible = True
            MiscAppealActionLabel.Visible = True
            MiscAppealActionLookup.Visible = True
        Else
            LabourAppealActionLabel.Visible = False
            LabourAppealActionLookup.Visible = False
            PartAppealActionLookup.Visible = False
            PartAppealActionLabel.Visible = False
            MiscAppealActionLabel.Visible = False
            MiscAppealActionLookup.Visible = False
        End If

        SaveMiscLineButton.Enabled = True
        DeleteMiscLineButton.Enabled = True
        dms.NoEvents = False
        dms.RefreshControls()
        dms.NoEvents = True
    End Sub

    Private Sub btnLabourCodeDelete_Click(sender As Object, e As EventArgs) Handles btnLabourCodeDelete.Click

        ' The table row goes first, then the same position in each of the eight fields a labour
        ' line uses, which keeps those fields in step by position.
        tblLabourCodes.DeleteRow(lrow)

        dms.Delete("FordWarrData", 11, lNo, 0)      ' ford_warr_lab_line_no
        dms.Delete("FordWarrData", 12, lNo, 0)      ' ford_warr_labcode
        dms.Delete("FordWarrData", 13, lNo, 0)      ' ford_warr_lab_hours
        dms.Delete("FordWarrData", 14, lNo, 0)      ' ford_warr_lab_rate
        dms.Delete("FordWarrData", 15, lNo, 0)      ' ford_warr_operation
        dms.Delete("FordWarrData", 16, lNo, 0)      ' ford_warr_tech_code
        dms.Delete("FordWarrData", 57, lNo, 0)      ' FORD_WARR_LAB_APPEALACTION
        dms.Delete("FordWarrData", 58, lNo, 0)      ' FORD_WARR_LAB_APPEALCODE

        ResetLabourDisplay()
        ' Rebuilding from FordWarrData renumbers the Line column, so the rows after the deleted
        ' one again match their value positions.
        LoadLabourCodes()

        ' Costs are recalculated only after the line's fields have been removed from FordWarrData.
        RecalculateCosts()

        ' Disabling the buttons forces a new row click, which resets lNo, before another save or
        ' delete; otherwise a second click would act again on the stale position lNo.
        SaveLabourLineBtn.Enabled = False
        btnLabourCodeDelete.Enabled = False
        dms.NoEvents = False
        dms.RefreshControls()
        dms.NoEvents = True
    End Sub

    Private Sub DmsButton5_Click_1(sender As Object, e As EventArgs) Handles DeletePartLineButton.Click


        ' Removes the eleven fields a part line uses, the same set tblParts_RowClick reads,
        ' including field 25, the causal indicator.
        tblParts.DeleteRow(prow)

        dms.Delete("FordWarrData", 17, pNo, 0)      ' part no
        dms.Delete("FordWarrData", 18, pNo, 0)      ' invoice no
        dms.Delete("FordWarrData", 19, pNo, 0)      ' price
        dms.Delete("FordWarrData", 20, pNo, 0)      ' qty
        dms.Delete("FordWarrData", 21, pNo, 0)      ' alt_no
        dms.Delete("FordWarrData", 22, pNo, 0)      ' alt_ind
        dms.Delete("FordWarrData", 23, pNo, 0)      ' cms
        dms.Delete("FordWarrData", 24, pNo, 0)      ' line_no
        dms.Delete("FordWarrData", 25, pNo, 0)
        dms.Delete("FordWarrData", 26, pNo, 0)      ' causal_part_code

        dms.Delete("FordWarrData", 151, pNo, 0)     ' ford_warr_part_appealaction

        ResetPartsDisplay()
        LoadParts()

        RecalculateCosts()

        SavePartLineButton.Enabled = False
        DeletePartLineButton.Enabled = False
        dms.NoEvents = False
        dms.RefreshControls()
        dms.NoEvents = True
    End Sub

    Private Sub DeleteMiscLineButton_Click(sender As Object, e As EventArgs) Handles DeleteMiscLineButton.Click
        ' Removes, at position mNo, the six fields that tblMisc_RowClick reads.
        tblMisc.DeleteRow(mrow)

        dms.Delete("FordWarrData", 35, mNo, 0)
        dms.Delete("FordWarrData", 36, mNo, 0)
        dms.Delete("FordWarrData", 37, mNo, 0)
        dms.Delete("FordWarrData", 38, mNo, 0)
        dms.Delete("FordWarrData", 39, mNo, 0)
        dms.Delete("FordWarrData", 43, mNo, 0)

        ResetMiscDisplay()

        LoadMisc()

        RecalculateCosts()

        SaveMiscLineButton.Enabled = False
        DeleteMiscLineButton.Enabled = False
        dms.NoEvents = False
        dms.RefreshControls()
        dms.NoEvents = True
    End Sub

    Private Sub LoadLabourCodes()

        Try

            Dim ImaxLen As Integer = 0

            Try
                ' The labour line count comes from field 11; if get_Dcount throws, the count stays
                ' 0 and the table is only cleared.
                ImaxLen = dms.get_Dcount("FordWarrData", 11, 0)
            Catch
            End Try

            With tblLabourCodes

                .ClearTable()

                ' Row i shows value position i, which is what lets the row click and delete
                ' handlers use a row number as a data position.
                For i As Integer = 1 To ImaxLen

                    Dim LabLineNo As String = dms.get_data("FordWarrData", 11, i, 0)
                    Dim LabCode As String = dms.get_data("FordWarrData", 12, i, 0)
                    Dim Hours As String = dms.get_datamr2("FordWarrData", 13, i, 0)
                    Dim Rate As String = dms.get_datamr2("FordWarrData", 14, i, 0)

                    Dim Tech As String = ""
                    If dms.get_data("FordWarrData", 15, i, 0) <> "" Then
                        ' The Tech column shows ParamRec field 2 at the position held in field 15,
                        ' not the stored value; an empty field 15 leaves the cell blank without a
                        ' lookup.
                        Tech = dms.get_data("ParamRec", 2, dms.get_data("FordWarrData", 15, i, 0), 0)
                    End If

                    Dim AppealReason As String = ""
                    AppealReason = dms.get_data("FordWarrData", 16, i, 0)


                    ' Seven values, one per column set up in SetupLabourTable; the first is the
                    ' running line number rather than a stored value.
                    .AddRow(New String() {i, LabLineNo, LabCode, Hours, Rate, Tech, AppealReason}, False, False)
                Next
            End With
        Catch ex As Exception

            WriteDiagnostics("Error loading labour-List items: " & ex.Message)

        End Try
    End Sub

    Private Sub LoadParts()

        Try

            Dim ImaxLen As Integer = 0

            Try
                ' Field 17, the part number, sets how many part lines are loaded.
                ImaxLen = dms.get_Dcount("FordWarrData", 17, 0)
            Catch
            End Try

            With tblParts

                .ClearTable()

                For i As Integer = 1 To ImaxLen

                    Dim PartNo As String = dms.get_data("FordWarrData", 17, i, 0)
                    Dim DealerInvoiceNo As String = dms.get_datamr2("FordWarrData", 18, i, 0)
                    ' Price is shown raw while quantity goes through get_datamr2; the total below
                    ' multiplies the raw stored values of both.
                    Dim Price As String = dms.get_data("FordWarrData", 19, i, 0)
                    Dim Qty As String = dms.get_datamr2("FordWarrData", 20, i, 0)
                    Dim CausalPartInd As String = dms.get_data("FordWarrData", 25, i, 0)
                    If CausalPartInd = "1" Then
                        CausalPartInd = "Yes"
                    Else
                        CausalPartInd = "No"
                    End If

                    Dim Total As Decimal = 0.0

                    If (dms.get_data("FordWarrData", 19, i, 0) <> "") And (dms.get_data("FordWarrData", 20, i, 0) <> "") Then


                        ' A line whose values are not numeric keeps a total of 0.
                        If IsNumeric(dms.get_data("FordWarrData", 19, i, 0)) And IsNumeric(dms.get_data("FordWarrData", 20, i, 0)) Then
                            ' The total is worked in stored units; example: price 250, qty 1 and a
                            ' markup of 5 give 250 plus 12.5, that is 262.5, rounded away from
                            ' zero to 263 and shown as 2.63.
                            Dim Price1 As Decimal = dms.get_data("FordWarrData", 19, i, 0)
                            Dim Qty1 As Decimal = dms.get_data("FordWarrData", 20, i, 0)
                            Total = Price1 * Qty1

                            ' Markup applies only when field 23 is "1" and the claim-level field 1
                            ' is set; it is a percentage taken from ParamRec field 14 at the
                            ' position given by field 1.
                            If dms.get_data("FordWarrData", 23, i, 0) = "1" And dms.get_data("FordWarrData", 1, 0, 0) <> "" Then
                                If dms.get_data("ParamRec", 14, dms.get_data("FordWarrData", 1, 0, 0), 0) <> "" Then
                                    ' A non-numeric markup fails this conversion; the outer
                                    ' handler then logs it and the loop stops, leaving only the
                                    ' rows added before this one.
                                    Dim Markup As Decimal = dms.get_data("ParamRec", 14, dms.get_data("FordWarrData", 1, 0, 0), 0)
                                    Dim Adder As Decimal = Total * (Markup / 100)
                                    Total = Total + Adder
                                End If
                            End If

                            ' Rounding to a whole stored unit before dividing by 100 leaves at
                            ' most two decimals, with halves rounded away from zero.
                            Total = Math.Round(Total, MidpointRounding.AwayFromZero)
                            Total = Total / 100
                        End If
                    End If

                    .AddRow(New String() {i, PartNo, DealerInvoiceNo, Price, Qty, CausalPartInd, Total}, False, False)

                Next
            End With
        Catch ex As Exception

            WriteDiagnostics("Error loading Parts-List items: " & ex.Message)
        End Try
    End Sub

    Private Sub LoadMisc()

        Try

            Dim n As Integer = 0

            Try

                ' The sundry count is taken from field 38, the cost every line has.
                n = dms.get_Dcount("FordWarrData", 38, 0)

            Catch

            End Try

            With tblMisc

                .ClearTable()

                For i As Integer = 1 To n

                    Dim Code As String = ""

                    If dms.get_data("FordWarrData", 35, i, 0) <> "" Then
                        ' The Code column shows ParamRec field 10 at the position in field 35, not
                        ' the stored value; an empty field 35 leaves it blank.
                        Code = dms.get_data("ParamRec", 10, dms.get_data("FordWarrData", 35, i, 0), 0)
                    End If

                    Dim Invoice As String = dms.get_data("FordWarrData", 36, i, 0)
                    Dim Hrs As String = dms.get_datamr2("FordWarrData", 37, i, 0)
                    Dim Cost As String = dms.get_datamr2("FordWarrData", 38, i, 0)

                    ' Five values for the five columns of SetupMiscTable; fields 39 and 43 are
                    ' edited through the row click but are not shown in the table.
                    .AddRow(New String() {i, Code, Invoice, Hrs, Cost}, False, False)

                Next
            End With
        Catch ex As Exception

            WriteDiagnostics("Error loading misc-list items: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Headers, widths and alignment are indexed by column number from 1, in the order
    ''' LoadLabourCodes passes its values to AddRow.
    ''' </summary>
    Private Sub SetupLabourTable()
        Try
            With tblLabourCodes
                .set_ColHeaderDesc(1, "Line")
                .set_ColHeaderDesc(2, "Labour Code")
                .set_ColHeaderDesc(3, "Description")
                .set_ColHeaderDesc(4, "Hours")
                .set_ColHeaderDesc(5, "Rate")
                .set_ColHeaderDesc(6, "Tech")
                .set_ColHeaderDesc(7, "Appeal")

                .set_ColWidth(1, 40)
                .set_ColWidth(2, 120)
                .set_ColWidth(3, 200)
                .set_ColWidth(4, 60)
                .set_ColWidth(4, 60)
                .set_ColWidth(5, 80)
                .set_ColWidth(6, 80)

                .set_ColJustification(1, HorizontalAlignment.Right)
                .set_ColJustification(2, HorizontalAlignment.Left)
                .set_ColJustification(3, HorizontalAlignment.Left)
                .set_ColJustification(4, HorizontalAlignment.Right)
                .set_ColJustification(5, HorizontalAlignment.Right)
                .set_ColJustification(6, HorizontalAlignment.Left)
                .set_ColJustification(7, HorizontalAlignment.Left)

            End With

        Catch ex As Exception
            WriteDiagnostics("Error setting up labour-code table: " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Seven columns for the seven values LoadParts adds per row; the amount columns are
    ''' right-aligned.
    ''' </summary>
    Private Sub SetupPartsTable()

        Try

            With tblParts

                .set_ColHeaderDesc(1, "Line")

                .set_ColHeaderDesc(2, "Part No.")
                .set_ColHeaderDesc(3, "Core Amount")
                .set_ColHeaderDesc(4, "Qty")
                .set_ColHeaderDesc(5, "Unit Price")
                .set_ColHeaderDesc(6, "Causal")
                .set_ColHeaderDesc(7, "Total Price")

                .set_ColWidth(1, 40)
                .set_ColWidth(2, 120)
                .set_ColWidth(3, 200)
                .set_ColWidth(4, 50)
                .set_ColWidth(5, 80)
                .set_ColWidth(6, 50)
                .set_ColWidth(7, 100)

                .set_ColJustification(1, HorizontalAlignment.Right)
                .set_ColJustification(2, HorizontalAlignment.Left)
                .set_ColJustification(3, HorizontalAlignment.Left)
                .set_ColJustification(4, HorizontalAlignment.Right)
                .set_ColJustification(5, HorizontalAlignment.Right)
                .set_ColJustification(6, HorizontalAlignment.Left)
                .set_ColJustification(7, HorizontalAlignment.Right)

            End With
        Catch ex As Exception

            WriteDiagnostics("Error setting up parts-list table: " & ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Five columns for the five values LoadMisc adds per row.
    ''' </summary>
    Private Sub SetupMiscTable()
        Try
            With tblMisc

                .set_ColHeaderDesc(1, "Line")

                .set_ColHeaderDesc(2, "Code")
                .set_ColHeaderDesc(3, "Invoice")
                .set_ColHeaderDesc(4, "Hrs")
                .set_ColHeaderDesc(5, "Cost")

                .set_ColWidth(1, 40)
                .set_ColWidth(2, 250)
                .set_ColWidth(3, 100)
                .set_ColWidth(4, 80)
                .set_ColWidth(5, 80)

                .set_ColJustification(1, HorizontalAlignment.Right)
                .set_ColJustification(2, HorizontalAlignment.Left)
                .set_ColJustification(3, HorizontalAlignment.Left)
                .set_ColJustification(4, HorizontalAlignment.Right)
                .set_ColJustification(5, HorizontalAlignment.Right)

            End With
        Catch ex As Exception

            WriteDiagnostics("Error setting up misc-list table: " & ex.Message)
        End Try
    End Sub

    Private Sub SaveLabourLineBtn_Click(sender As Object, e As EventArgs) Handles SaveLabourLineBtn.Click

        ' Nothing is written to FordWarrData unless validation passes; on failure the save and
        ' delete buttons stay enabled, so the same line can be corrected and saved again.
        If ValidLabourEntries() Then
            SaveLabourLine()
        Else
            DorleVo.clsDmsData.DmsMsgbox("Enter all required fields", MsgBoxStyle.Exclamation, "Insufficient details entered")
        End If

    End Sub
    ''' <summary>
    ''' Writes the Labour edit record back to position lNo of FordWarrData, the reverse of the copy
    ''' in tblLabourCodes_RowClick; field 12 is left unchanged.
    ''' </summary>
    Private Sub SaveLabourLine()

        dms.set_data("FordWarrData", 11, lNo, 0, dms.get_data("Labour", 2, 0, 0))      ' FORD_WARR_LAB_LINE_NO
        ' Hours and rate are stored multiplied by 100: 1.5 hours becomes 150 and a rate of 42.75
        ' becomes 4275. A non-numeric entry stores an empty value instead.
        If IsNumeric(dms.get_data("Labour", 3, 0, 0)) Then
            Dim Hrs As Decimal = CDbl(dms.get_data("Labour", 3, 0, 0)) * 100
            dms.set_data("FordWarrData", 13, lNo, 0, Hrs.ToString)      ' FORD_WARR_LAB_HOURS
        Else
            dms.set_data("FordWarrData", 13, lNo, 0, "")      ' FORD_WARR_LAB_HOURS
        End If
        If IsNumeric(dms.get_data("Labour", 4, 0, 0)) Then
            Dim Rate As Decimal = CDbl(dms.get_data("Labour", 4, 0, 0)) * 100
            dms.set_data("FordWarrData", 14, lNo, 0, Rate.ToString)      ' FORD_WARR_LAB_RATE
        Else
            dms.set_data("FordWarrData", 14, lNo, 0, "")      ' FORD_WARR_LAB_RATE
        End If
        dms.set_data("FordWarrData", 15, lNo, 0, dms.get_data("Labour", 5, 0, 0))      ' FORD_WARR_OPERATION
        dms.set_data("FordWarrData", 16, lNo, 0, dms.get_data("Labour", 1, 0, 0))      ' FORD_WARR_TECH_CODE

        dms.set_data("FordWarrData", 57, lNo, 0, dms.get_data("Labour", 6, 0, 0))      ' FORD_WARR_LAB_APPEALACTION
        dms.set_data("FordWarrData", 58, lNo, 0, dms.get_data("Labour", 7, 0, 0))      ' FORD_WARR_LAB_APPEALCODE

        ResetLabourDisplay()

        RecalculateCosts()

        ' Only the changed cells of row lNo are refreshed, and they are read back from
        ' FordWarrData so they match what LoadLabourCodes would show; column 3 holds field 12,
        ' which this save does not change.
        tblLabourCodes.set_data(lNo, 2, 1, dms.get_data("FordWarrData", 11, lNo, 0))      ' FORD_WARR_LAB_LINE_NO
        tblLabourCodes.set_data(lNo, 4, 1, dms.get_datamr2("FordWarrData", 13, lNo, 0))      ' FORD_WARR_LAB_HOURS
        tblLabourCodes.set_data(lNo, 5, 1, dms.get_datamr2("FordWarrData", 14, lNo, 0))      ' FORD_WARR_LAB_RATE
        If dms.get_data("FordWarrData", 15, lNo, 0) <> "" Then
            ' Uses the same ParamRec lookup as LoadLabourCodes, so the Tech cell matches what a
            ' full reload would show.
            tblLabourCodes.set_data(lNo, 6, 1, dms.get_data("ParamRec", 2, dms.get_data("FordWarrData", 15, lNo, 0), 0))
        Else
            tblLabourCodes.set_data(lNo, 6, 1, "")
        End If
        tblLabourCodes.set_data(lNo, 7, 1, dms.get_data("FordWarrData", 16, lNo, 0))      ' FORD_WARR_TECH_CODE

        ' The buttons stay disabled until the next row click, which reloads Labour and resets lNo.
        SaveLabourLineBtn.Enabled = False
        btnLabourCodeDelete.Enabled = False

        dms.NoEvents = False
        dms.RefreshControls()
        dms.NoEvents = True
    End Sub

    Private Sub SavePartLineButton_Click(sender As Object, e As EventArgs) Handles SavePartLineButton.Click

        ' As with labour lines, an invalid entry writes nothing and leaves the save and delete
        ' buttons enabled.
        If ValidPartEntries() Then
            SavePartLine()
        Else
            DorleVo.clsDmsData.DmsMsgbox("Some details are missing", MsgBoxStyle.Exclamation, "Missing details")
        End If
    End Sub

End Class
