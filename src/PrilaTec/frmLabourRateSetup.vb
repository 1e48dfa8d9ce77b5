''' <summary>
''' Windows form for a branch's labour rates, job types and warranty rates, all held as records in
''' the shared dms store and exchanged with server programs through CallProg. On load it fetches the
''' branch's labour rates into the LabourRates record, which the bound controls edit and BtnUpdate
''' sends back. It also fills the job types table and the labour rates report. Picking a warranty
''' make loads that make's rates into the Warranty record, and SetWarrantyFields enables the cost
''' inputs that match each pricing choice. Table row clicks point the bound text boxes at a value
''' position through Vmc, then RefreshControls redraws them.
''' </summary>
Public Class frmLabourRateSetup

    ''' <summary>
    ''' LabourRates is filled before the job types and report are loaded; any error is only logged,
    ''' and the form stays open with whatever loaded.
    ''' </summary>
    Private Sub FrmLabourRateSetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("LabourRates")
            dms.CreateRecordOnly("tmp")
            ' The branch number in field 1 of tmp is the only parameter sent to the get program.
            dms.set_data("tmp", 1, 0, 0, dmsuser.BranchNo)

            ' The reply replaces the whole LabourRates record, which the bound controls read and
            ' BtnUpdate later sends back.
            dms.set_record("LabourRates", dms.CallProg("WIN.WORKS.LABOUR.RATE.GET", dms.get_record("tmp")))

            PopulateJobTypes()
            populateLabourRates()
        Catch ex As Exception
            WriteDiagnostics("frmLabourRateSetup.vb_frmLabourRateSetup_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub BtnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        Try
            ' Staff number (field 20) and branch (field 19) are stamped into the record before
            ' sending. Me.Close is reached only if CallProg does not throw, so a failed save
            ' leaves the form open.
            dms.set_data("LabourRates", 20, 0, 0, dmsuser.StaffNo)
            dms.set_data("LabourRates", 19, 0, 0, dmsuser.BranchNo)

            dms.CallProg("WIN.WORKS.LABOUR.RATE.SET", dms.get_record("LabourRates"))

            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmLabourRateSetup.vb_btnUpdate_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Fields 14 and 15 are exclusive: a value in 14 clears 15, and DmsTextBox7 does the reverse.
    ''' For example, entering "5" in 14 sets 15 to "".
    ''' </summary>
    Private Sub TxtIntPartsRetail_DmsUpdated() Handles txtIntPartsRetail.DmsUpdated
        Try
            If dms.get_data("LabourRates", 14, 0, 0) <> "" Then
                dms.set_data("LabourRates", 15, 0, 0, "")
            End If
        Catch ex As Exception
            WriteDiagnostics("frmLabourRateSetup.vb_txtIntPartsRetail_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTextBox7_DmsUpdated() Handles DmsTextBox7.DmsUpdated
        Try
            If dms.get_data("LabourRates", 15, 0, 0) <> "" Then
                dms.set_data("LabourRates", 14, 0, 0, "")
            End If
        Catch ex As Exception
            WriteDiagnostics("frmLabourRateSetup.vb_DmsTextBox7_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' Fields 18 and 17 follow the same rule, cleared by DmsTextBox9 and DmsTextBox8 in turn.
    ''' </summary>
    Private Sub DmsTextBox9_DmsUpdated() Handles DmsTextBox9.DmsUpdated
        Try
            If dms.get_data("LabourRates", 18, 0, 0) <> "" Then
                dms.set_data("LabourRates", 17, 0, 0, "")
            End If
        Catch ex As Exception
            WriteDiagnostics("frmLabourRateSetup.vb_DmsTextBox9_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsTextBox8_DmsUpdated() Handles DmsTextBox8.DmsUpdated
        Try
            If dms.get_data("LabourRates", 17, 0, 0) <> "" Then
                dms.set_data("LabourRates", 18, 0, 0, "")
            End If
        Catch ex As Exception
            WriteDiagnostics("frmLabourRateSetup.vb_DmsTextBox8_DmsUpdated - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub DmsLookup1_DmsChanged() Handles DmsLookup1.DmsChanged
        Try
            ' When btnSaveWarranty is enabled, the current Warranty record is written before the
            ' new make's rates replace it. SaveWarranty rethrows, so a failed save skips the load
            ' and keeps the old record.
            If btnSaveWarranty.Enabled = True Then
                SaveWarranty()
            End If

            dms.CreateRecordOnly("Warranty")
            dms.CreateRecordOnly("WarrantyTmp")
            ' Parameters are the chosen make from WarrantyMake field 1, then branch, then staff
            ' number.
            dms.set_data("WarrantyTmp", 1, 0, 0, dms.get_data("WarrantyMake", 1, 0, 0))
            dms.set_data("WarrantyTmp", 2, 0, 0, dmsuser.BranchNo)
            dms.set_data("WarrantyTmp", 3, 0, 0, dmsuser.StaffNo)
            dms.set_record("Warranty", dms.CallProg("WIN.WORKS.WARRANTY.RATES.GET", dms.get_record("WarrantyTmp")))

            btnSaveWarranty.Enabled = True

            SetWarrantyFields()
        Catch ex As Exception
            WriteDiagnostics("frmLabourRateSetup.vb_DmsLookup1_DmsChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' The exception is rethrown after logging. BtnSaveWarranty_Click then logs it again, and
    ''' DmsLookup1_DmsChanged stops before reloading.
    ''' </summary>
    Private Sub SaveWarranty()
        Try
            dms.CallProg("WIN.WORKS.WARRANTY.RATES.SET", dms.get_record("Warranty"))
        Catch ex As Exception
            WriteDiagnostics("frmLabourRateSetup.vb_SaveWarranty - Error: " & ex.Message, Nothing)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves three lookups: any change re-runs SetWarrantyFields so the enabled inputs
    ''' follow the current Warranty values.
    ''' </summary>
    Private Sub DmsLookup2_DmsChanged() Handles DmsLookup2.DmsChanged, DmsLookup3.DmsChanged, DmsLookup4.DmsChanged
        Try
            SetWarrantyFields()
        Catch ex As Exception
            WriteDiagnostics("frmLabourRateSetup.vb_DmsLookup2_DmsChanged - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    ''' <summary>
    ''' All twelve inputs are disabled first, then each group is enabled from Warranty fields 2, 12
    ''' and 17. "1" enables cost-plus and VOR, "2" enables actual cost, and anything else, including
    ''' empty, enables retail-less. For example, field 2 = "2" leaves only txtPartsActualCost
    ''' enabled in the parts group.
    ''' </summary>
    Private Sub SetWarrantyFields()
        Try
            txtPartsActualCost.Enabled = False
            txtPartsCostPlus.Enabled = False
            txtPartsRetailLess.Enabled = False
            txtPartsVorPlus.Enabled = False

            txtCustPartsActCost.Enabled = False
            txtCustPartsCost.Enabled = False
            txtCustPartsRetailLess.Enabled = False
            txtCustPartsVor.Enabled = False

            txtServiceCostPlus.Enabled = False
            txtServicePartsActualCost.Enabled = False
            txtServicePartsVor.Enabled = False
            txtServicePartsRetailLess.Enabled = False


            Select Case dms.get_data("Warranty", 2, 0, 0)
                Case "1"
                    txtPartsCostPlus.Enabled = True
                    txtPartsVorPlus.Enabled = True

                Case "2"
                    txtPartsActualCost.Enabled = True
                Case Else
                    txtPartsRetailLess.Enabled = True
            End Select


            Select Case dms.get_data("Warranty", 12, 0, 0)
                Case "1"
                    txtCustPartsCost.Enabled = True
                    txtCustPartsVor.Enabled = True

                Case "2"
                    txtCustPartsActCost.Enabled = True
                Case Else
                    txtCustPartsRetailLess.Enabled = True
            End Select

            Select Case dms.get_data("Warranty", 17, 0, 0)
                Case "1"
                    txtServiceCostPlus.Enabled = True
                    txtServicePartsVor.Enabled = True

                Case "2"
                    txtServicePartsActualCost.Enabled = True
                Case Else
                    txtServicePartsRetailLess.Enabled = True
            End Select

        Catch ex As Exception
            WriteDiagnostics("frmLabourRateSetup.vb_SetWarrantyFields - Error: " & ex.Message, Nothing)

        End Try

    End Sub

    Private Sub PopulateJobTypes()
        Try
            ' Reads JOB.TYPES from PROFILE.TABLES into JobTypes. Table row i shows value position
            ' i, which RowClick relies on when binding controls.
            dms.createrecord("JobTypes", "PROFILE.TABLES", "JOB.TYPES", DorleVo.clsDmsData.ReadAction.Read)
            With tableJobTypes
                .ClearTable()
                .Cols = 3
                .set_ColHeaderDesc(1, "Description")
                .set_ColWidth(1, 140)
                .set_ColHeaderDesc(2, "MOT?")
                .set_ColWidth(2, 60)
                .set_ColHeaderDesc(3, "Labour Rate")
                .set_ColWidth(3, 90)
                .set_ColJustification(3, HorizontalAlignment.Right)

                Dim mot As String
                ' One row per value in field 1. The loop runs zero times when there are no job
                ' types.
                For i As Integer = 1 To dms.get_Dcount("JobTypes", 1, 0)
                    ' Field 2 equal to "1" shows Yes; any other value shows No.
                    If dms.get_data("JobTypes", 2, i, 0) = "1" Then
                        mot = "Yes"
                    Else
                        mot = "No"
                    End If
                    .AddRow(
                        {
                        dms.get_data("JobTypes", 1, i, 0),
                        mot,
                        dms.get_datamr2("JobTypes", 3, i, 0)
                        }, False, False)
                Next

            End With
        Catch ex As Exception
            WriteDiagnostics("frmLabourRateSetup.vb_populateJobTypes - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub TableJobTypes_RowClick(rowNo As Integer) Handles tableJobTypes.RowClick
        Try
            ' Pointing all three bound controls at position rowNo and refreshing shows that job
            ' type's fields for editing.
            txtJobTypeDescription.Vmc = rowNo
            txtJobTypeLabourRate.Vmc = rowNo
            txtJobTypeMot.Vmc = rowNo

            dms.RefreshControls()

        Catch ex As Exception
            WriteDiagnostics("frmLabourRateSetup.vb_tableJobTypes_RowClick - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub BtnSaveJobTypes_Click(sender As Object, e As EventArgs) Handles btnSaveJobTypes.Click
        Try
            ' Writes the whole JobTypes record back. The table is not rebuilt here, so its rows
            ' keep the values they had when loaded.
            dms.WriteRecord("JobTypes")
        Catch ex As Exception
            WriteDiagnostics("frmLabourRateSetup.vb_btnSaveJobTypes_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub BtnAddJobType_Click(sender As Object, e As EventArgs) Handles btnAddJobType.Click
        Try
            ' The new position is one past the current count of field 1; with 4 job types, row is
            ' 5. Setting field 1 to "New" makes the count include it. It appears in the table only
            ' after PopulateJobTypes runs again.
            Dim row As Integer = dms.get_Dcount("JobTypes", 1, 0) + 1
            txtJobTypeDescription.Vmc = row
            txtJobTypeLabourRate.Vmc = row
            txtJobTypeMot.Vmc = row
            dms.set_data("JobTypes", 1, row, 0, "New")
            dms.RefreshControls()
        Catch ex As Exception
            WriteDiagnostics("frmLabourRateSetup.vb_btnAddJobType_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub BtnSaveWarranty_Click(sender As Object, e As EventArgs) Handles btnSaveWarranty.Click
        Try
            SaveWarranty()
        Catch ex As Exception
            WriteDiagnostics("frmLabourRateSetup.vb_btnSaveWarranty_Click - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub TabWarrantyRates_Click(sender As Object, e As EventArgs) Handles tabWarrantyRates.Click

    End Sub

    Private Sub populateLabourRates()
        Try

            ' Field 1 of Param carries the branch number. The report fills asynchronously, and any
            ' exception here is dropped without logging.
            dms.CreateRecordOnly("Param")
            dms.set_data("Param", 1, 0, 0, dmsuser.BranchNo)

            labourRatesReport.PopulateCallAsync("WIN.WORKS.LABOUR.RATE.GET.REPORT", dms.get_record("Param"), False)


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Opens the change form with no defaults, then reloads the report once the dialog closes.
    ''' </summary>
    Private Sub DmsButton1_Click(sender As Object, e As EventArgs)
        Try
            Dim form As New frmLabourRatesChange
            form.ShowDialog()
            populateLabourRates()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub labourRatesReport_RowSelected2(rowNo As Integer) Handles labourRatesReport.RowSelected2
        Try
            ' Columns 0 and 1 of the selected row are passed as the dialog's default rate name and
            ' value.
            Dim defaultRateName As String = labourRatesReport.Item(rowNo, 0)
            Dim defaultRateValue As String = labourRatesReport.Item(rowNo, 1)
            Using form As New frmLabourRatesChange(defaultRateName, defaultRateValue)
                form.ShowDialog()
            End Using
            ' The report is reloaded after the dialog closes, whatever the user did in it.
            populateLabourRates()
        Catch ex As Exception

        End Try
    End Sub
End Class
