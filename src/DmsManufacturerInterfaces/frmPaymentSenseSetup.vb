' Loads and saves the branch's payment settings, held in the dms record "paymentSenseSettings". On
' form load, that record is created and the user's branch number is stored in it. The record is
' then replaced by what WIN.GET.PAYMENTSENSE.SETTINGS returns. Save sends the same record to
' WIN.SET.PAYMENTSENSE.SETTINGS and reports the outcome in a message box.
Imports DevExpress.XtraEditors
Imports Navigator.Common

Public Class frmPaymentSenseSetup

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub LoadSettings()
        Try
            dms.CreateRecordOnly("paymentSenseSettings")

            ' The branch is written before the GET call, so the record passed to that program
            ' carries it.
            dms.set_data("paymentSenseSettings", 1, 0, 0, dmsuser.BranchNo)

            ' The returned record overwrites the local one, and Save later sends this content
            ' back.
            dms.set_record("paymentSenseSettings", dms.CallProg("WIN.GET.PAYMENTSENSE.SETTINGS",
                           dms.get_record("paymentSenseSettings")))

        Catch ex As Exception
            ' Load failures are only logged, so the form still opens.
            WriteDiagnostics("frmPaymentSenseSetup.vb_LoadSettings() - Error: " & ex.Message, Nothing)

        End Try
    End Sub

    Private Function SaveSettings() As OperationResult
        Try
            ' The result of CallProg is ignored, so only an exception marks the save as failed.
            dms.CallProg("WIN.SET.PAYMENTSENSE.SETTINGS",
                         dms.get_record("paymentSenseSettings"))
            Return New OperationResult With {.Success = True}

        Catch ex As Exception
            WriteDiagnostics("frmPaymentSenseSetup.vb_SaveSettings() - Error: " & ex.Message, Nothing)
            ' The exception message is carried in the result so the click handler can show it.
            Return New OperationResult With {.Success = False, .Message = ex.Message}
        End Try
    End Function

    Private Sub FrmPaymentSenseSetup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadSettings()
    End Sub

    Private Sub BtnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim result = SaveSettings()
        If result.Success Then
            XtraMessageBox.Show("Settings Saved!", "Spot on!", MessageBoxButtons.OK)
        Else
            XtraMessageBox.Show($"Something went wrong while saving the settings!{vbCrLf}{result.Message}",
                                "Oh no!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub BtnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Try
            Me.Close()
        Catch ex As Exception
            WriteDiagnostics("frmPaymentSenseSetup.vb_btnClose_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

End Class
