' Edits one manufacturer settings record for the current user's branch. On load the text boxes get
' the branch number and the "manSettings" record is read. On save the stored fields are checked in
' a fixed order, and the record is written back only if none is empty. Otherwise the first missing
' field is reported.
Option Strict Off
Option Explicit On

Public Class FrmManSettings

    Private Sub ReadSettings()
        ' Reads the MAN.SETTINGS record from PARAMETERS under the handle "manSettings", which the
        ' validation and write methods then use by that name.
        dms.createrecord("manSettings", "PARAMETERS", "MAN.SETTINGS", DorleVo.clsDmsData.ReadAction.[ReadOnly])
    End Sub

    Private Sub WriteSettings()
        ' Writes whatever the "manSettings" handle holds at that moment; only the save button
        ' calls this, after validation passes.
        dms.WriteRecord("manSettings")
    End Sub

    Private Function AreAllSettingFilled() As Navigator.Common.OperationResult
        ' Starts as failed so each early return only needs a message; Success becomes True only
        ' after every check passes.
        Dim operationResult = New Navigator.Common.OperationResult() With {
            .Success = False
        }

        ' Each check reads one field position for the user's branch, and the first empty one stops
        ' the check: if fields 3 and 5 are both empty, only the password message is shown.
        If dms.get_data("manSettings", 1, dmsuser.BranchNo).IsNullOrEmpty() Then

            operationResult.Message = "Partner Code can't be empty!"
            Return operationResult
        End If

        If dms.get_data("manSettings", 2, dmsuser.BranchNo).IsNullOrEmpty() Then

            operationResult.Message = "Customer Number can't be empty!"
            Return operationResult
        End If

        If dms.get_data("manSettings", 3, dmsuser.BranchNo).IsNullOrEmpty() Then

            operationResult.Message = "Password can't be empty!"
            Return operationResult
        End If

        If dms.get_data("manSettings", 4, dmsuser.BranchNo).IsNullOrEmpty() Then

            operationResult.Message = "User Id can't be empty!"
            Return operationResult
        End If

        If dms.get_data("manSettings", 5, dmsuser.BranchNo).IsNullOrEmpty() Then

            operationResult.Message = "Country Code can't be empty!"
            Return operationResult
        End If

        If dms.get_data("manSettings", 6, dmsuser.BranchNo).IsNullOrEmpty() Then

            operationResult.Message = "Supplier Account can't be empty!"
            Return operationResult
        End If
        If dms.get_data("manSettings", 7, dmsuser.BranchNo).IsNullOrEmpty() Then

            operationResult.Message = "Default Franchise can't be empty!"
            Return operationResult
        End If
        ' The checks go from position 7 straight to 9, so position 8 is not required here.
        If dms.get_data("manSettings", 9, dmsuser.BranchNo).IsNullOrEmpty() Then
            operationResult.Message = "Customer Type can't be empty!"
            Return operationResult
        End If
        If dms.get_data("manSettings", 10, dmsuser.BranchNo).IsNullOrEmpty() Then
            operationResult.Message = "Language Code can't be empty!"
            Return operationResult
        End If

        operationResult.Success = True
        Return operationResult
    End Function

    Private Sub SetBranchValueMarks()
        ' Each box gets the same branch number that AreAllSettingFilled passes to get_data.
        TxtCountryCode.Vmc = dmsuser.BranchNo
        TxtCustomerNumber.Vmc = dmsuser.BranchNo
        TxtPartnerCode.Vmc = dmsuser.BranchNo
        TxtPassword.Vmc = dmsuser.BranchNo
        TxtSupplierAccountNumber.Vmc = dmsuser.BranchNo
        TxtUserId.Vmc = dmsuser.BranchNo
        TxtDefaultFranchise.Vmc = dmsuser.BranchNo
        TxtCustomerType.Vmc = dmsuser.BranchNo
        TxtLanguageCode.Vmc = dmsuser.BranchNo
    End Sub

    Private Sub FrmManSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Runs before ReadSettings so the boxes already have the branch number when the record is
        ' loaded.
        SetBranchValueMarks()
        ReadSettings()
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim result = AreAllSettingFilled()

        If result.Success Then
            WriteSettings()
            DevExpress.XtraEditors.XtraMessageBox.Show("Man settings saved!", "Spot on!", MessageBoxButtons.OK)
            Return
        End If

        ' Shows the first missing-field message and writes nothing.
        DevExpress.XtraEditors.XtraMessageBox.Show(result.Message, "Hold on!", MessageBoxButtons.OK)

    End Sub

    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
