' Uses the same load-then-raise pattern as the text form but exposes one value. Field 1 of the
' "tmp" record is read back through txt by handlers of add.
Imports TalvoTia

Public Class frmNewMarketingBuildVehicleNewUsed
    Inherits TalvoTia.frmDmsBase

    Public Event add(ByVal frm As frmNewMarketingBuildVehicleNewUsed)

    Private Sub frmNewMarketingBuildVehicleTypeForm_Load(ByVal sender As System.Object,
                                                         ByVal e As System.EventArgs) _
                                                         Handles Me.Load
        Try
            ' Creates the record that txt later reads; reading txt before this runs has no "tmp"
            ' record behind it.
            dms.CreateRecordOnly("tmp")
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingBuildVehicleNewUsed.frmNewMarketingBuildVehicleTypeForm_Load - Error: " &
                             ex.Message, Nothing)
        End Try
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Try
            ' A subscriber's exception stops here and is sent to diagnostics, not to the caller.
            RaiseEvent add(Me)
        Catch ex As Exception
            WriteDiagnostics("JalriTo.frmNewMarketingBuildVehicleNewUsed.btnAdd_Click - Error: " & ex.Message, Nothing)
        End Try
    End Sub

    Public ReadOnly Property txt As String
        Get
            ' Reads field 1 each time the property is called.
            Return dms.Data("tmp", 1)
        End Get
    End Property
End Class
