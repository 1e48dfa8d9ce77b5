' Loads a customer's service profile when the form is built and writes it back when the form
' closes. The constructor fills the shared "tmp" record and passes it to the GET program, whose
' reply replaces the "ServiceProfile" record. The Closing handler sends that record to the SET
' program. Calling Cancel beforehand skips the save.
Imports DevExpress.XtraEditors
Public Class frmCustomerProfileService
    Private _CustomerId As String
    Private _Cancel As Boolean

    Public Sub New(ByVal CustomerId As String)
        MyBase.New()

        InitializeComponent()

        dms.CreateRecordOnly("ServiceProfile")
        dms.CreateRecordOnly("tmp")
        ' Field 0 of the "tmp" record carries the customer id and field 2 carries the user's
        ' branch number as text.
        dms.data("tmp", 1, 0, 0) = CustomerId
        dms.data("tmp", 1, 2, 0) = CStr(dmsuser.BranchNo)

        _CustomerId = CustomerId
        ' The reply overwrites the whole "ServiceProfile" record, so RefreshControls must follow
        ' it to show the loaded values.
        dms.record("ServiceProfile") = dms.CallProg("WIN.CUSTOMER.SERVICE.PROFILE.GET", dms.record("tmp"))
        dms.RefreshControls()
    End Sub

    Private Sub frmCustomerProfileParts_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        Try
            ' The flag is checked before any record work.
            If _Cancel Then
                Exit Sub
            End If

            dms.CreateRecordOnly("Result")
            ' Saves on every close unless Cancel was called first. A failed save is logged
            ' and shown, and the form still closes.
            dms.record("Result") = dms.CallProg("WIN.CUSTOMER.SERVICE.PROFILE.SET", dms.record("ServiceProfile"))
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerProfileService.frmCustomerProfileParts_Closing - Error: " & ex.Message, Nothing)
            DorleVo.clsDmsData.DmsMsgbox("The service profile could not be saved: " & ex.Message, MsgBoxStyle.Exclamation, Me.Text)
        End Try

    End Sub

    Public Sub Cancel()
        Try
            ' The flag is never reset, so a single Cancel call covers every later close of this
            ' instance.
            _Cancel = True
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmCustomerProfileService.Cancel - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub frmCustomerProfileService_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            PopulateParts()

        Catch ex As Exception
            ' A load failure is only logged, so the form still opens.
            WriteDiagnostics("JalriTo.frmCustomerProfileService.frmCustomerProfileService_Load - Error: " & ex.Message, Nothing)
        End Try

    End Sub

    Private Sub PopulateParts()

    End Sub


    Private Sub DmsCheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles DmsCheckBox3.CheckedChanged

    End Sub
End Class
