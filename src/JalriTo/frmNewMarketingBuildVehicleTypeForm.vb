' Creates a scratch "tmp" record when the form loads, then on Add raises an event carrying the
' form, so the listener reads field 1 of that record through txt.
Imports TalvoTia
Imports DorleVo

Public Class frmNewMarketingBuildVehicleTypeForm
    Inherits TalvoTia.frmDmsBase

    ''' <summary>
    ''' The event passes no value; handlers must read txt from the form.
    ''' </summary>
    Public Event add(ByVal frm As frmNewMarketingBuildVehicleTypeForm)

    Private Sub frmNewMarketingBuildVehicleTypeForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' "tmp" must match QualaVelType1.DmsRecordName from the designer. A failure here is
            ' only logged, so the form still opens.
            dms.CreateRecordOnly("tmp")
        Catch ex As Exception
            Me.WriteDiagnostics("JalriTo.frmNewMarketingBuildVehicleTypeForm.frmNewMarketingBuildVehicleTypeForm_Load - Error: " & ex.Message, Nothing)

        End Try
    End Sub
    Public ReadOnly Property txt() As String
        Get
            ' This depends on Load having created the "tmp" record.
            Return CStr(dms.data("tmp", 1))
        End Get
    End Property
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Try
            ' Handlers run synchronously here, so their exceptions are caught and only logged.
            RaiseEvent add(Me)
        Catch ex As Exception
            Me.WriteDiagnostics("JalriTo.frmMarketingBuildVehicleTypeForm.btnAdd_Click - Error: " & ex.Message, Nothing)

        End Try

    End Sub

End Class
