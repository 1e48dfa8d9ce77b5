''' <summary>
''' Loads the branch's brand setup from the server program WIN.PSA.SETUP.LOAD into the "Peugeot"
''' record, ticks the matching brands in the checked list, and on save writes the ticked brands back
''' through WIN.PSA.SETUP.SAVE. The load, populate and save steps all share the "Peugeot" record, so
''' saving depends on the load having filled it. List items 0, 1 and 2 stand for CITROEN, DS and
''' PEUGEOT.
''' </summary>
Public Class frmPeugeotSetup


    Private Sub frmPeugeotSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            dms.CreateRecordOnly("Peugeot")
            dms.CreateRecordOnly("Data")
            ' The branch number goes into field 1 of the "Data" record, which is the only argument
            ' passed to the load program.
            dms.data("Data", 1, , ) = CStr(dmsuser.BranchNo)
            dms.Record("Peugeot") = dms.CallProg("WIN.PSA.SETUP.LOAD", dms.Record("Data"))
            populate()
        Catch ex As Exception
            WriteDiagnostics("frmPeugeotSetup_frmPeugeotSetup_Load - Error: " & ex.Message, Nothing)
        End Try
    End Sub


    Private Sub populate()
        Try
            With dmsLuDealerBrand
                .DmsRecordName = "Peugeot"
                .Amc = 3
                ' A brand can sit in any of positions 1 to 3 of field 3, so each brand checks all
                ' three positions.
                If (dms.data("Peugeot", 3, 1, 1) = "PEUGEOT") Or (dms.data("Peugeot", 3, 1, 2) = "PEUGEOT") Or (dms.data("Peugeot", 3, 1, 3) = "PEUGEOT") Then
                    CheckedListBoxControl1.SetItemCheckState(2, CheckState.Checked)
                End If
                If (dms.data("Peugeot", 3, 1, 1) = "CITROEN") Or (dms.data("Peugeot", 3, 1, 2) = "CITROEN") Or (dms.data("Peugeot", 3, 1, 3) = "CITROEN") Then
                    CheckedListBoxControl1.SetItemCheckState(0, CheckState.Checked)
                End If
                If (dms.data("Peugeot", 3, 1, 1) = "DS") Or (dms.data("Peugeot", 3, 1, 2) = "DS") Or (dms.data("Peugeot", 3, 1, 3) = "DS") Then
                    CheckedListBoxControl1.SetItemCheckState(1, CheckState.Checked)
                End If
            End With
        Catch ex As Exception
            WriteDiagnostics("frmPeugeotSetup_populate - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Try
            dms.data("Peugeot", 2, , ) = CStr(dmsuser.BranchNo)

            Dim count As Integer = 1
            ' Field 3 is cleared first so that brands unticked since the load are dropped. The
            ' count variable packs the ticked brands into consecutive positions; for example,
            ' ticking DS and PEUGEOT puts DS at 1 and PEUGEOT at 2.
            dms.data("Peugeot", 3, , ) = ""
            ' Any state other than Unchecked, Indeterminate included, counts as ticked.
            If Not (CheckedListBoxControl1.GetItemCheckState(0) = CheckState.Unchecked) Then
                dms.data("Peugeot", 3, 1, count) = "CITROEN"
                count = count + 1
            End If
            If Not (CheckedListBoxControl1.GetItemCheckState(1) = CheckState.Unchecked) Then
                dms.data("Peugeot", 3, 1, count) = "DS"
                count = count + 1
            End If
            If Not (CheckedListBoxControl1.GetItemCheckState(2) = CheckState.Unchecked) Then
                dms.data("Peugeot", 3, 1, count) = "PEUGEOT"
            End If
            dms.CallProg("WIN.PSA.SETUP.SAVE", dms.Record("Peugeot"))

            ' This line is reached only when the save call did not throw; on an error the message
            ' is logged and the form stays open.
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmPeugeotSetup_btnSave_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Private Sub dmsLuDealerBrand_DmsChanged() Handles dmsLuDealerBrand.DmsChanged

    End Sub
End Class
