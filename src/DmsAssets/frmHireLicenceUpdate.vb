' Edits one hire licence record. Picking a licence in the search dialog, or editing the field
' handled by DmsTextBox1, calls LoadLicence, which reads the record with a lock into the "Licence"
' slot, fills the hire history grid and sets field 7 from the id. Field 4 holds SVM marks when
' stored and VM marks while the form is open; closing converts it back and writes the record.
Imports DorleVo

Public Class frmHireLicenceUpdate

    Private Sub frmHireLicenceUpdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub


    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click

        ' The current id seeds the dialog, and the id is only replaced when the dialog returns OK.
        Dim f As New frmHireLicenceSearch(dms.data("LicenceId", 1, 0, 0))
        If f.ShowDialog() = DialogResult.OK Then
            dms.data("LicenceId", 1, 0, 0) = f.LicenceNo
            LoadLicence()
        End If

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        ' Reverses the mark swap done in LoadLicence, so field 4 is stored with SVM marks.
        Dim newCust As String = dms.data("Licence", 4, 0, 0).Replace(clsDmsData.VM, clsDmsData.SVM)
        dms.data("Licence", 4, 0, 0) = newCust
        dms.WriteRecord("Licence")

        Me.Close()
    End Sub

    Private Sub DmsTextBox7_DmsUpdated() Handles DmsTextBox7.DmsUpdated
        ' This only warns, so the future date is still kept and written on close.
        If dms.datanumeric("Licence", 7, 0, 0) > clsDmsData.Date() Then
            clsDmsData.DmsMsgbox("Error: Date is incorrect", MsgBoxStyle.Exclamation, "Driving Licence")
        End If
    End Sub


    Private Sub DmsTextBox1_DmsUpdated() Handles DmsTextBox1.DmsUpdated
        LoadLicence()
    End Sub

    Private Sub rptHireHistory_RowSelected(ByVal RowNo As Integer) Handles rptHireHistory.RowSelected

        ' Column 0 of the chosen row is passed to the agreement form.
        Dim f As New frmNewHireAgreement(rptHireHistory.Item(RowNo, 0))
        f.ShowDialog()

    End Sub

    Private Async Sub LoadLicence()

        ' This must run before field 4 is touched, because it fills the "Licence" slot.
        dms.createrecord("Licence", "HIRE.LICENCE", dms.data("LicenceId", 1, 0, 0), clsDmsData.ReadAction.Lock)
        Dim newCust As String = dms.data("Licence", 4, 0, 0).Replace(clsDmsData.SVM, clsDmsData.VM)
        dms.data("Licence", 4, 0, 0) = newCust
        ' The close button and tabs are enabled only after a record is loaded.
        btnClose.Enabled = True
        TabControl1.Enabled = True

        Await rptHireHistory.PopulateCallAsync("WIN.HIRE.LICENCE.HISTORY", dms.record("LicenceId"), False)

        'Set Date of Birth Correctly
        Try
            Dim Id As String = dms.data("LicenceId", 1, 0, 0)
            ' For example, if characters 5 to 10 of the id are 6,5,1,1,5,2, then day is "15",
            ' month is 51-50="01" and year is "1962".
            Dim day As String = Id.Chars(8) & Id.Chars(9)
            Dim month As String = Id.Chars(6) & Id.Chars(7)
            ' A month whose first digit is 5 or 6 has 50 taken off.
            If Id.Chars(6) = "5" Or Id.Chars(6) = "6" Then
                month = CInt(month) - 50
                If month < 10 Then month = "0" & month
            End If

            Dim year As String = "19" & Id.Chars(5) & Id.Chars(10)
            Dim DoB As String = day & "/" & month & "/" & year
            ' If this block throws, for example on an id under 11 characters, the error is ignored
            ' and field 7 keeps its value.
            dms.data("Licence", 7, 0, 0) = dms.Iconv(DoB, "d/4")
        Catch

        End Try

    End Sub

End Class
